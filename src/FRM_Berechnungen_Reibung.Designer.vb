<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Berechnungen_Reibung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Berechnungen_Reibung))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CBO_Werkstoffpaarung = New System.Windows.Forms.ComboBox()
        Me.Haftreibungszahl = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXT_H_Wasser = New System.Windows.Forms.TextBox()
        Me.TXT_H_geschmiert = New System.Windows.Forms.TextBox()
        Me.TXT_H_Fett = New System.Windows.Forms.TextBox()
        Me.TXT_H_trocken = New System.Windows.Forms.TextBox()
        Me.Gleit = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXT_G_trocken = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TXT_G_Fett = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TXT_G_geschmiert = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TXT_G_Wasser = New System.Windows.Forms.TextBox()
        Me.Roll = New System.Windows.Forms.GroupBox()
        Me.TXT_Roll = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LB_Torlalin = New System.Windows.Forms.Label()
        Me.TXT_Fr = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TXT_Mü = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TXT_Fn = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TXT_ID_Werkstoffpaarung = New System.Windows.Forms.TextBox()
        Me.BTM_Neu = New System.Windows.Forms.Button()
        Me.BTM_Cancel = New System.Windows.Forms.Button()
        Me.BTM_Save = New System.Windows.Forms.Button()
        Me.TXT_Werkstoffpaarung = New System.Windows.Forms.TextBox()
        Me.Haftreibungszahl.SuspendLayout()
        Me.Gleit.SuspendLayout()
        Me.Roll.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 19)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Reibunskraft"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(290, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Werkstoffpaarung"
        '
        'CBO_Werkstoffpaarung
        '
        Me.CBO_Werkstoffpaarung.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBO_Werkstoffpaarung.FormattingEnabled = True
        Me.CBO_Werkstoffpaarung.Location = New System.Drawing.Point(294, 50)
        Me.CBO_Werkstoffpaarung.Name = "CBO_Werkstoffpaarung"
        Me.CBO_Werkstoffpaarung.Size = New System.Drawing.Size(297, 26)
        Me.CBO_Werkstoffpaarung.Sorted = True
        Me.CBO_Werkstoffpaarung.TabIndex = 3
        '
        'Haftreibungszahl
        '
        Me.Haftreibungszahl.Controls.Add(Me.Label6)
        Me.Haftreibungszahl.Controls.Add(Me.Label5)
        Me.Haftreibungszahl.Controls.Add(Me.Label4)
        Me.Haftreibungszahl.Controls.Add(Me.Label3)
        Me.Haftreibungszahl.Controls.Add(Me.TXT_H_Wasser)
        Me.Haftreibungszahl.Controls.Add(Me.TXT_H_geschmiert)
        Me.Haftreibungszahl.Controls.Add(Me.TXT_H_Fett)
        Me.Haftreibungszahl.Controls.Add(Me.TXT_H_trocken)
        Me.Haftreibungszahl.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Haftreibungszahl.Location = New System.Drawing.Point(294, 124)
        Me.Haftreibungszahl.Name = "Haftreibungszahl"
        Me.Haftreibungszahl.Size = New System.Drawing.Size(189, 166)
        Me.Haftreibungszahl.TabIndex = 4
        Me.Haftreibungszahl.TabStop = False
        Me.Haftreibungszahl.Text = "Haftreibungszahl µH"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 126)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 18)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Wasser"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 18)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "geschmiert"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 18)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "wenig Fett"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 18)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "trocken"
        '
        'TXT_H_Wasser
        '
        Me.TXT_H_Wasser.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_H_Wasser.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_H_Wasser.Location = New System.Drawing.Point(93, 126)
        Me.TXT_H_Wasser.MaxLength = 15
        Me.TXT_H_Wasser.Name = "TXT_H_Wasser"
        Me.TXT_H_Wasser.ReadOnly = True
        Me.TXT_H_Wasser.Size = New System.Drawing.Size(65, 25)
        Me.TXT_H_Wasser.TabIndex = 0
        Me.TXT_H_Wasser.TabStop = False
        '
        'TXT_H_geschmiert
        '
        Me.TXT_H_geschmiert.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_H_geschmiert.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_H_geschmiert.Location = New System.Drawing.Point(93, 95)
        Me.TXT_H_geschmiert.MaxLength = 15
        Me.TXT_H_geschmiert.Name = "TXT_H_geschmiert"
        Me.TXT_H_geschmiert.ReadOnly = True
        Me.TXT_H_geschmiert.Size = New System.Drawing.Size(65, 25)
        Me.TXT_H_geschmiert.TabIndex = 0
        Me.TXT_H_geschmiert.TabStop = False
        '
        'TXT_H_Fett
        '
        Me.TXT_H_Fett.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_H_Fett.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_H_Fett.Location = New System.Drawing.Point(93, 64)
        Me.TXT_H_Fett.MaxLength = 15
        Me.TXT_H_Fett.Name = "TXT_H_Fett"
        Me.TXT_H_Fett.ReadOnly = True
        Me.TXT_H_Fett.Size = New System.Drawing.Size(65, 25)
        Me.TXT_H_Fett.TabIndex = 0
        Me.TXT_H_Fett.TabStop = False
        '
        'TXT_H_trocken
        '
        Me.TXT_H_trocken.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_H_trocken.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_H_trocken.Location = New System.Drawing.Point(93, 33)
        Me.TXT_H_trocken.MaxLength = 15
        Me.TXT_H_trocken.Name = "TXT_H_trocken"
        Me.TXT_H_trocken.ReadOnly = True
        Me.TXT_H_trocken.Size = New System.Drawing.Size(65, 25)
        Me.TXT_H_trocken.TabIndex = 0
        Me.TXT_H_trocken.TabStop = False
        '
        'Gleit
        '
        Me.Gleit.Controls.Add(Me.Label10)
        Me.Gleit.Controls.Add(Me.TXT_G_trocken)
        Me.Gleit.Controls.Add(Me.Label9)
        Me.Gleit.Controls.Add(Me.TXT_G_Fett)
        Me.Gleit.Controls.Add(Me.Label8)
        Me.Gleit.Controls.Add(Me.TXT_G_geschmiert)
        Me.Gleit.Controls.Add(Me.Label7)
        Me.Gleit.Controls.Add(Me.TXT_G_Wasser)
        Me.Gleit.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gleit.Location = New System.Drawing.Point(510, 124)
        Me.Gleit.Name = "Gleit"
        Me.Gleit.Size = New System.Drawing.Size(190, 166)
        Me.Gleit.TabIndex = 4
        Me.Gleit.TabStop = False
        Me.Gleit.Text = "Gleitreibungszahl µG"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(9, 126)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 18)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Wasser"
        '
        'TXT_G_trocken
        '
        Me.TXT_G_trocken.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_G_trocken.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_G_trocken.Location = New System.Drawing.Point(96, 33)
        Me.TXT_G_trocken.MaxLength = 15
        Me.TXT_G_trocken.Name = "TXT_G_trocken"
        Me.TXT_G_trocken.ReadOnly = True
        Me.TXT_G_trocken.Size = New System.Drawing.Size(65, 25)
        Me.TXT_G_trocken.TabIndex = 0
        Me.TXT_G_trocken.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 95)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 18)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "geschmiert"
        '
        'TXT_G_Fett
        '
        Me.TXT_G_Fett.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_G_Fett.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_G_Fett.Location = New System.Drawing.Point(96, 64)
        Me.TXT_G_Fett.MaxLength = 15
        Me.TXT_G_Fett.Name = "TXT_G_Fett"
        Me.TXT_G_Fett.ReadOnly = True
        Me.TXT_G_Fett.Size = New System.Drawing.Size(65, 25)
        Me.TXT_G_Fett.TabIndex = 0
        Me.TXT_G_Fett.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 18)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "wenig Fett"
        '
        'TXT_G_geschmiert
        '
        Me.TXT_G_geschmiert.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_G_geschmiert.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_G_geschmiert.Location = New System.Drawing.Point(96, 95)
        Me.TXT_G_geschmiert.MaxLength = 15
        Me.TXT_G_geschmiert.Name = "TXT_G_geschmiert"
        Me.TXT_G_geschmiert.ReadOnly = True
        Me.TXT_G_geschmiert.Size = New System.Drawing.Size(65, 25)
        Me.TXT_G_geschmiert.TabIndex = 0
        Me.TXT_G_geschmiert.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 18)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "trocken"
        '
        'TXT_G_Wasser
        '
        Me.TXT_G_Wasser.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_G_Wasser.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_G_Wasser.Location = New System.Drawing.Point(96, 126)
        Me.TXT_G_Wasser.MaxLength = 15
        Me.TXT_G_Wasser.Name = "TXT_G_Wasser"
        Me.TXT_G_Wasser.ReadOnly = True
        Me.TXT_G_Wasser.Size = New System.Drawing.Size(65, 25)
        Me.TXT_G_Wasser.TabIndex = 0
        Me.TXT_G_Wasser.TabStop = False
        '
        'Roll
        '
        Me.Roll.Controls.Add(Me.TXT_Roll)
        Me.Roll.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Roll.Location = New System.Drawing.Point(727, 124)
        Me.Roll.Name = "Roll"
        Me.Roll.Size = New System.Drawing.Size(147, 86)
        Me.Roll.TabIndex = 4
        Me.Roll.TabStop = False
        Me.Roll.Text = "Rollreibungszahl  µR"
        '
        'TXT_Roll
        '
        Me.TXT_Roll.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Roll.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Roll.Location = New System.Drawing.Point(33, 33)
        Me.TXT_Roll.MaxLength = 15
        Me.TXT_Roll.Name = "TXT_Roll"
        Me.TXT_Roll.ReadOnly = True
        Me.TXT_Roll.Size = New System.Drawing.Size(65, 25)
        Me.TXT_Roll.TabIndex = 0
        Me.TXT_Roll.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.Reibung
        Me.PictureBox1.Location = New System.Drawing.Point(25, 49)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'LB_Torlalin
        '
        Me.LB_Torlalin.AutoSize = True
        Me.LB_Torlalin.Font = New System.Drawing.Font("Chiller", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Torlalin.Location = New System.Drawing.Point(748, 404)
        Me.LB_Torlalin.Name = "LB_Torlalin"
        Me.LB_Torlalin.Size = New System.Drawing.Size(139, 31)
        Me.LB_Torlalin.TabIndex = 5
        Me.LB_Torlalin.Text = "© J.Torlalin"
        '
        'TXT_Fr
        '
        Me.TXT_Fr.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Fr.Location = New System.Drawing.Point(55, 131)
        Me.TXT_Fr.MaxLength = 5
        Me.TXT_Fr.Name = "TXT_Fr"
        Me.TXT_Fr.ReadOnly = True
        Me.TXT_Fr.Size = New System.Drawing.Size(61, 25)
        Me.TXT_Fr.TabIndex = 0
        Me.TXT_Fr.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(26, 134)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(15, 18)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "F"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(122, 134)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(18, 18)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "N"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(23, 165)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(19, 18)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = " µ"
        '
        'TXT_Mü
        '
        Me.TXT_Mü.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_Mü.Location = New System.Drawing.Point(55, 162)
        Me.TXT_Mü.MaxLength = 5
        Me.TXT_Mü.Name = "TXT_Mü"
        Me.TXT_Mü.Size = New System.Drawing.Size(61, 25)
        Me.TXT_Mü.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(26, 196)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 18)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "F"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(122, 196)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(18, 18)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "N"
        '
        'TXT_Fn
        '
        Me.TXT_Fn.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Fn.Location = New System.Drawing.Point(55, 193)
        Me.TXT_Fn.MaxLength = 5
        Me.TXT_Fn.Name = "TXT_Fn"
        Me.TXT_Fn.Size = New System.Drawing.Size(61, 25)
        Me.TXT_Fn.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(36, 140)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 14)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "R"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(36, 202)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 14)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "N"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(27, 241)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(125, 18)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "F     = Reibungskraft"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(37, 247)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 14)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "R"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(24, 272)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(166, 18)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = " µ     = Reibungskoeffizient"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(27, 303)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(114, 18)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "F     = Normalkraft"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(37, 309)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(15, 14)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "N"
        '
        'TXT_ID_Werkstoffpaarung
        '
        Me.TXT_ID_Werkstoffpaarung.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_ID_Werkstoffpaarung.Location = New System.Drawing.Point(606, 50)
        Me.TXT_ID_Werkstoffpaarung.MaxLength = 5
        Me.TXT_ID_Werkstoffpaarung.Name = "TXT_ID_Werkstoffpaarung"
        Me.TXT_ID_Werkstoffpaarung.ReadOnly = True
        Me.TXT_ID_Werkstoffpaarung.Size = New System.Drawing.Size(41, 25)
        Me.TXT_ID_Werkstoffpaarung.TabIndex = 0
        Me.TXT_ID_Werkstoffpaarung.TabStop = False
        '
        'BTM_Neu
        '
        Me.BTM_Neu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTM_Neu.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTM_Neu.Location = New System.Drawing.Point(294, 296)
        Me.BTM_Neu.Name = "BTM_Neu"
        Me.BTM_Neu.Size = New System.Drawing.Size(120, 44)
        Me.BTM_Neu.TabIndex = 4
        Me.BTM_Neu.Text = "neu anlegen"
        Me.BTM_Neu.UseVisualStyleBackColor = True
        '
        'BTM_Cancel
        '
        Me.BTM_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTM_Cancel.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTM_Cancel.Location = New System.Drawing.Point(420, 295)
        Me.BTM_Cancel.Name = "BTM_Cancel"
        Me.BTM_Cancel.Size = New System.Drawing.Size(120, 44)
        Me.BTM_Cancel.TabIndex = 5
        Me.BTM_Cancel.Text = "verwerfen"
        Me.BTM_Cancel.UseVisualStyleBackColor = True
        Me.BTM_Cancel.Visible = False
        '
        'BTM_Save
        '
        Me.BTM_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTM_Save.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTM_Save.Location = New System.Drawing.Point(294, 346)
        Me.BTM_Save.Name = "BTM_Save"
        Me.BTM_Save.Size = New System.Drawing.Size(120, 44)
        Me.BTM_Save.TabIndex = 6
        Me.BTM_Save.Text = "speichern"
        Me.BTM_Save.UseVisualStyleBackColor = True
        Me.BTM_Save.Visible = False
        '
        'TXT_Werkstoffpaarung
        '
        Me.TXT_Werkstoffpaarung.Location = New System.Drawing.Point(294, 84)
        Me.TXT_Werkstoffpaarung.Name = "TXT_Werkstoffpaarung"
        Me.TXT_Werkstoffpaarung.Size = New System.Drawing.Size(297, 25)
        Me.TXT_Werkstoffpaarung.TabIndex = 0
        Me.TXT_Werkstoffpaarung.TabStop = False
        Me.TXT_Werkstoffpaarung.Visible = False
        '
        'FRM_Berechnungen_Reibung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(899, 444)
        Me.Controls.Add(Me.TXT_Werkstoffpaarung)
        Me.Controls.Add(Me.BTM_Save)
        Me.Controls.Add(Me.BTM_Cancel)
        Me.Controls.Add(Me.BTM_Neu)
        Me.Controls.Add(Me.TXT_ID_Werkstoffpaarung)
        Me.Controls.Add(Me.TXT_Fn)
        Me.Controls.Add(Me.TXT_Mü)
        Me.Controls.Add(Me.TXT_Fr)
        Me.Controls.Add(Me.LB_Torlalin)
        Me.Controls.Add(Me.Roll)
        Me.Controls.Add(Me.Gleit)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Haftreibungszahl)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.CBO_Werkstoffpaarung)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FRM_Berechnungen_Reibung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Berechnungen Reibungskraft"
        Me.Haftreibungszahl.ResumeLayout(False)
        Me.Haftreibungszahl.PerformLayout()
        Me.Gleit.ResumeLayout(False)
        Me.Gleit.PerformLayout()
        Me.Roll.ResumeLayout(False)
        Me.Roll.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents CBO_Werkstoffpaarung As ComboBox
    Friend WithEvents Haftreibungszahl As GroupBox
    Friend WithEvents Gleit As GroupBox
    Friend WithEvents Roll As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TXT_H_Wasser As TextBox
    Friend WithEvents TXT_H_geschmiert As TextBox
    Friend WithEvents TXT_H_Fett As TextBox
    Friend WithEvents TXT_H_trocken As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents TXT_G_trocken As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TXT_G_Fett As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TXT_G_geschmiert As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TXT_G_Wasser As TextBox
    Friend WithEvents TXT_Roll As TextBox
    Friend WithEvents LB_Torlalin As Label
    Friend WithEvents TXT_Fr As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents TXT_Mü As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents TXT_Fn As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents TXT_ID_Werkstoffpaarung As TextBox
    Friend WithEvents BTM_Neu As Button
    Friend WithEvents BTM_Cancel As Button
    Friend WithEvents BTM_Save As Button
    Friend WithEvents TXT_Werkstoffpaarung As TextBox
End Class
