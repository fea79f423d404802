<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Motoren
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Motoren))
        Me.LB_Torlalin = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CBO_Begriffe_Motor = New System.Windows.Forms.ComboBox()
        Me.TXT_Motoren_Begriffe = New System.Windows.Forms.TextBox()
        Me.BTM_Cancel = New System.Windows.Forms.Button()
        Me.BTM_Save = New System.Windows.Forms.Button()
        Me.BTM_anlegen = New System.Windows.Forms.Button()
        Me.TXT_Begriff = New System.Windows.Forms.TextBox()
        Me.BTM_Change = New System.Windows.Forms.Button()
        Me.BTM_SaveChange = New System.Windows.Forms.Button()
        Me.TXT_ID_Begriff = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BTM_Motor_Berechnung = New System.Windows.Forms.Button()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LB_Torlalin
        '
        Me.LB_Torlalin.AutoSize = True
        Me.LB_Torlalin.Font = New System.Drawing.Font("Chiller", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Torlalin.Location = New System.Drawing.Point(1007, 679)
        Me.LB_Torlalin.Name = "LB_Torlalin"
        Me.LB_Torlalin.Size = New System.Drawing.Size(139, 31)
        Me.LB_Torlalin.TabIndex = 5
        Me.LB_Torlalin.Text = "© J.Torlalin"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(27, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 23)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Bauform:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(756, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 23)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Isolation:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(420, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 23)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Baugröße:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(27, 441)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 23)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Begriffe:"
        '
        'CBO_Begriffe_Motor
        '
        Me.CBO_Begriffe_Motor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBO_Begriffe_Motor.FormattingEnabled = True
        Me.CBO_Begriffe_Motor.Location = New System.Drawing.Point(31, 467)
        Me.CBO_Begriffe_Motor.Name = "CBO_Begriffe_Motor"
        Me.CBO_Begriffe_Motor.Size = New System.Drawing.Size(314, 26)
        Me.CBO_Begriffe_Motor.Sorted = True
        Me.CBO_Begriffe_Motor.TabIndex = 1
        '
        'TXT_Motoren_Begriffe
        '
        Me.TXT_Motoren_Begriffe.Location = New System.Drawing.Point(366, 467)
        Me.TXT_Motoren_Begriffe.Multiline = True
        Me.TXT_Motoren_Begriffe.Name = "TXT_Motoren_Begriffe"
        Me.TXT_Motoren_Begriffe.ReadOnly = True
        Me.TXT_Motoren_Begriffe.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TXT_Motoren_Begriffe.Size = New System.Drawing.Size(545, 144)
        Me.TXT_Motoren_Begriffe.TabIndex = 8
        '
        'BTM_Cancel
        '
        Me.BTM_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTM_Cancel.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTM_Cancel.Location = New System.Drawing.Point(558, 617)
        Me.BTM_Cancel.Name = "BTM_Cancel"
        Me.BTM_Cancel.Size = New System.Drawing.Size(90, 30)
        Me.BTM_Cancel.TabIndex = 5
        Me.BTM_Cancel.Text = "verwerfen"
        Me.BTM_Cancel.UseVisualStyleBackColor = True
        Me.BTM_Cancel.Visible = False
        '
        'BTM_Save
        '
        Me.BTM_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTM_Save.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTM_Save.Location = New System.Drawing.Point(462, 617)
        Me.BTM_Save.Name = "BTM_Save"
        Me.BTM_Save.Size = New System.Drawing.Size(90, 30)
        Me.BTM_Save.TabIndex = 4
        Me.BTM_Save.Text = "speichern"
        Me.BTM_Save.UseVisualStyleBackColor = True
        Me.BTM_Save.Visible = False
        '
        'BTM_anlegen
        '
        Me.BTM_anlegen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTM_anlegen.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTM_anlegen.Location = New System.Drawing.Point(366, 617)
        Me.BTM_anlegen.Name = "BTM_anlegen"
        Me.BTM_anlegen.Size = New System.Drawing.Size(90, 30)
        Me.BTM_anlegen.TabIndex = 2
        Me.BTM_anlegen.Text = "anlegen"
        Me.BTM_anlegen.UseVisualStyleBackColor = True
        '
        'TXT_Begriff
        '
        Me.TXT_Begriff.Location = New System.Drawing.Point(31, 499)
        Me.TXT_Begriff.MaxLength = 100
        Me.TXT_Begriff.Name = "TXT_Begriff"
        Me.TXT_Begriff.Size = New System.Drawing.Size(314, 25)
        Me.TXT_Begriff.TabIndex = 0
        Me.TXT_Begriff.TabStop = False
        Me.TXT_Begriff.Visible = False
        '
        'BTM_Change
        '
        Me.BTM_Change.Location = New System.Drawing.Point(366, 653)
        Me.BTM_Change.Name = "BTM_Change"
        Me.BTM_Change.Size = New System.Drawing.Size(90, 30)
        Me.BTM_Change.TabIndex = 3
        Me.BTM_Change.Text = "ändern"
        Me.BTM_Change.UseVisualStyleBackColor = True
        '
        'BTM_SaveChange
        '
        Me.BTM_SaveChange.Location = New System.Drawing.Point(462, 653)
        Me.BTM_SaveChange.Name = "BTM_SaveChange"
        Me.BTM_SaveChange.Size = New System.Drawing.Size(186, 30)
        Me.BTM_SaveChange.TabIndex = 6
        Me.BTM_SaveChange.TabStop = False
        Me.BTM_SaveChange.Text = "Änderung speichern"
        Me.BTM_SaveChange.UseVisualStyleBackColor = True
        Me.BTM_SaveChange.Visible = False
        '
        'TXT_ID_Begriff
        '
        Me.TXT_ID_Begriff.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_ID_Begriff.Location = New System.Drawing.Point(31, 530)
        Me.TXT_ID_Begriff.MaxLength = 5
        Me.TXT_ID_Begriff.Name = "TXT_ID_Begriff"
        Me.TXT_ID_Begriff.ReadOnly = True
        Me.TXT_ID_Begriff.Size = New System.Drawing.Size(40, 25)
        Me.TXT_ID_Begriff.TabIndex = 0
        Me.TXT_ID_Begriff.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(27, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 19)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "DIN IEC 60034"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(756, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 19)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "DIN EN 60085"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(420, 61)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(291, 18)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Die Baugröße gibt die Wellenhöhe h in mm an"
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = My.Resources.Resources.Baugröße
        Me.PictureBox3.Location = New System.Drawing.Point(423, 89)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(254, 321)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 12
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Isolation
        Me.PictureBox2.Location = New System.Drawing.Point(760, 89)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(368, 321)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.Bauform2
        Me.PictureBox4.Location = New System.Drawing.Point(31, 214)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(182, 125)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 12
        Me.PictureBox4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Bauform1
        Me.PictureBox1.Location = New System.Drawing.Point(31, 89)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(347, 119)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'BTM_Motor_Berechnung
        '
        Me.BTM_Motor_Berechnung.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTM_Motor_Berechnung.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTM_Motor_Berechnung.Location = New System.Drawing.Point(30, 366)
        Me.BTM_Motor_Berechnung.Name = "BTM_Motor_Berechnung"
        Me.BTM_Motor_Berechnung.Size = New System.Drawing.Size(120, 35)
        Me.BTM_Motor_Berechnung.TabIndex = 13
        Me.BTM_Motor_Berechnung.Text = "Berechnungen"
        Me.BTM_Motor_Berechnung.UseVisualStyleBackColor = True
        '
        'FRM_Motoren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1158, 719)
        Me.Controls.Add(Me.BTM_Motor_Berechnung)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TXT_ID_Begriff)
        Me.Controls.Add(Me.BTM_SaveChange)
        Me.Controls.Add(Me.BTM_Change)
        Me.Controls.Add(Me.TXT_Begriff)
        Me.Controls.Add(Me.BTM_Cancel)
        Me.Controls.Add(Me.BTM_Save)
        Me.Controls.Add(Me.BTM_anlegen)
        Me.Controls.Add(Me.TXT_Motoren_Begriffe)
        Me.Controls.Add(Me.CBO_Begriffe_Motor)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LB_Torlalin)
        Me.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FRM_Motoren"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Motoren"
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LB_Torlalin As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents CBO_Begriffe_Motor As ComboBox
    Friend WithEvents TXT_Motoren_Begriffe As TextBox
    Friend WithEvents BTM_Cancel As Button
    Friend WithEvents BTM_Save As Button
    Friend WithEvents BTM_anlegen As Button
    Friend WithEvents TXT_Begriff As TextBox
    Friend WithEvents BTM_Change As Button
    Friend WithEvents BTM_SaveChange As Button
    Friend WithEvents TXT_ID_Begriff As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Label7 As Label
    Friend WithEvents BTM_Motor_Berechnung As Button
End Class
