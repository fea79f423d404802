<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Schrauben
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
        Dim SchraubenartLabel1 As System.Windows.Forms.Label
        Dim NormLabel As System.Windows.Forms.Label
        Dim GewindedurchmesserLabel1 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Schrauben))
        Me.CBO_Schraubenart = New System.Windows.Forms.ComboBox()
        Me.CBO_Gewinde = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LB_Torlalin = New System.Windows.Forms.Label()
        Me.TXT_Norm = New System.Windows.Forms.TextBox()
        Me.TXT_ID_Schraube = New System.Windows.Forms.TextBox()
        Me.CBO_Länge = New System.Windows.Forms.ComboBox()
        Me.TXT_ID_Gewinde = New System.Windows.Forms.TextBox()
        Me.TXT_ID_Länge = New System.Windows.Forms.TextBox()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.BTM_anlegen = New System.Windows.Forms.Button()
        Me.CBO_Schraube = New System.Windows.Forms.ComboBox()
        Me.CBO_GewindeNeu = New System.Windows.Forms.ComboBox()
        Me.CBO_LängeNeu = New System.Windows.Forms.ComboBox()
        Me.TXT_Gewicht = New System.Windows.Forms.TextBox()
        Me.LBL_Schraube = New System.Windows.Forms.Label()
        Me.LBL_Gewinde = New System.Windows.Forms.Label()
        Me.LBL_Länge = New System.Windows.Forms.Label()
        Me.LBL_Gewicht = New System.Windows.Forms.Label()
        Me.BTM_Save = New System.Windows.Forms.Button()
        Me.BTM_Cancel = New System.Windows.Forms.Button()
        Me.TXT_NormNeu = New System.Windows.Forms.TextBox()
        Me.LBL_Norm = New System.Windows.Forms.Label()
        Me.TXT_ID_SchraubeNeu = New System.Windows.Forms.TextBox()
        Me.LBL_kg = New System.Windows.Forms.Label()
        Me.TXT_ID_GewindeNeu = New System.Windows.Forms.TextBox()
        Me.TXT_dk = New System.Windows.Forms.TextBox()
        Me.LBL_dk = New System.Windows.Forms.Label()
        Me.TXT_k = New System.Windows.Forms.TextBox()
        Me.LBL_k = New System.Windows.Forms.Label()
        Me.TXT_s = New System.Windows.Forms.TextBox()
        Me.LBL_s = New System.Windows.Forms.Label()
        Me.TXT_b_a = New System.Windows.Forms.TextBox()
        Me.LBL_b_a = New System.Windows.Forms.Label()
        Me.TXT_d1_Senk = New System.Windows.Forms.TextBox()
        Me.TXT_t_Senk = New System.Windows.Forms.TextBox()
        Me.TXT_dh_Senk = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CBO_Reihe_Senk = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CBO_Reihe_DB = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXT_dh_DB = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TXT_TK_DB = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LBL_Senkungen = New System.Windows.Forms.Label()
        Me.LBL_DIN_Senkung = New System.Windows.Forms.Label()
        Me.PB = New System.Windows.Forms.PictureBox()
        Me.PB_Senkung = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PB_Reihen = New System.Windows.Forms.PictureBox()
        Me.LBL_Ausgabe = New System.Windows.Forms.Label()
        SchraubenartLabel1 = New System.Windows.Forms.Label()
        NormLabel = New System.Windows.Forms.Label()
        GewindedurchmesserLabel1 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Senkung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Reihen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SchraubenartLabel1
        '
        SchraubenartLabel1.AutoSize = True
        SchraubenartLabel1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SchraubenartLabel1.Location = New System.Drawing.Point(10, 15)
        SchraubenartLabel1.Name = "SchraubenartLabel1"
        SchraubenartLabel1.Size = New System.Drawing.Size(106, 19)
        SchraubenartLabel1.TabIndex = 0
        SchraubenartLabel1.Text = "Schraubenart:"
        '
        'NormLabel
        '
        NormLabel.AutoSize = True
        NormLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NormLabel.Location = New System.Drawing.Point(441, 15)
        NormLabel.Name = "NormLabel"
        NormLabel.Size = New System.Drawing.Size(52, 19)
        NormLabel.TabIndex = 0
        NormLabel.Text = "Norm:"
        '
        'GewindedurchmesserLabel1
        '
        GewindedurchmesserLabel1.AutoSize = True
        GewindedurchmesserLabel1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GewindedurchmesserLabel1.Location = New System.Drawing.Point(610, 15)
        GewindedurchmesserLabel1.Name = "GewindedurchmesserLabel1"
        GewindedurchmesserLabel1.Size = New System.Drawing.Size(73, 19)
        GewindedurchmesserLabel1.TabIndex = 0
        GewindedurchmesserLabel1.Text = "Gewinde:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(696, 15)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(53, 19)
        Label1.TabIndex = 0
        Label1.Text = "Länge:"
        '
        'CBO_Schraubenart
        '
        Me.CBO_Schraubenart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBO_Schraubenart.DropDownHeight = 200
        Me.CBO_Schraubenart.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBO_Schraubenart.IntegralHeight = False
        Me.CBO_Schraubenart.Location = New System.Drawing.Point(15, 40)
        Me.CBO_Schraubenart.MaxDropDownItems = 15
        Me.CBO_Schraubenart.MaxLength = 55
        Me.CBO_Schraubenart.Name = "CBO_Schraubenart"
        Me.CBO_Schraubenart.Size = New System.Drawing.Size(400, 27)
        Me.CBO_Schraubenart.Sorted = True
        Me.CBO_Schraubenart.TabIndex = 0
        Me.CBO_Schraubenart.TabStop = False
        '
        'CBO_Gewinde
        '
        Me.CBO_Gewinde.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBO_Gewinde.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBO_Gewinde.FormattingEnabled = True
        Me.CBO_Gewinde.Location = New System.Drawing.Point(614, 40)
        Me.CBO_Gewinde.MaxDropDownItems = 15
        Me.CBO_Gewinde.MaxLength = 3
        Me.CBO_Gewinde.Name = "CBO_Gewinde"
        Me.CBO_Gewinde.Size = New System.Drawing.Size(70, 27)
        Me.CBO_Gewinde.TabIndex = 0
        Me.CBO_Gewinde.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 448)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 19)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Senkung"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 690)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 38)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Durchgangsbohrung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DIN ISO 273 :1979-06" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LB_Torlalin
        '
        Me.LB_Torlalin.AutoSize = True
        Me.LB_Torlalin.Font = New System.Drawing.Font("Chiller", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Torlalin.Location = New System.Drawing.Point(835, 921)
        Me.LB_Torlalin.Name = "LB_Torlalin"
        Me.LB_Torlalin.Size = New System.Drawing.Size(139, 31)
        Me.LB_Torlalin.TabIndex = 3
        Me.LB_Torlalin.Text = "© M.Muster"
        '
        'TXT_Norm
        '
        Me.TXT_Norm.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Norm.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Norm.Location = New System.Drawing.Point(441, 40)
        Me.TXT_Norm.Name = "TXT_Norm"
        Me.TXT_Norm.ReadOnly = True
        Me.TXT_Norm.Size = New System.Drawing.Size(85, 27)
        Me.TXT_Norm.TabIndex = 14
        Me.TXT_Norm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_ID_Schraube
        '
        Me.TXT_ID_Schraube.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_ID_Schraube.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_ID_Schraube.Location = New System.Drawing.Point(355, 73)
        Me.TXT_ID_Schraube.MaxLength = 3
        Me.TXT_ID_Schraube.Name = "TXT_ID_Schraube"
        Me.TXT_ID_Schraube.ReadOnly = True
        Me.TXT_ID_Schraube.Size = New System.Drawing.Size(60, 27)
        Me.TXT_ID_Schraube.TabIndex = 16
        Me.TXT_ID_Schraube.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBO_Länge
        '
        Me.CBO_Länge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBO_Länge.DropDownHeight = 190
        Me.CBO_Länge.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBO_Länge.FormattingEnabled = True
        Me.CBO_Länge.IntegralHeight = False
        Me.CBO_Länge.ItemHeight = 19
        Me.CBO_Länge.Location = New System.Drawing.Point(700, 40)
        Me.CBO_Länge.MaxDropDownItems = 15
        Me.CBO_Länge.MaxLength = 3
        Me.CBO_Länge.Name = "CBO_Länge"
        Me.CBO_Länge.Size = New System.Drawing.Size(85, 27)
        Me.CBO_Länge.TabIndex = 0
        Me.CBO_Länge.TabStop = False
        '
        'TXT_ID_Gewinde
        '
        Me.TXT_ID_Gewinde.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_ID_Gewinde.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_ID_Gewinde.Location = New System.Drawing.Point(624, 73)
        Me.TXT_ID_Gewinde.MaxLength = 3
        Me.TXT_ID_Gewinde.Name = "TXT_ID_Gewinde"
        Me.TXT_ID_Gewinde.ReadOnly = True
        Me.TXT_ID_Gewinde.Size = New System.Drawing.Size(60, 27)
        Me.TXT_ID_Gewinde.TabIndex = 16
        Me.TXT_ID_Gewinde.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_ID_Länge
        '
        Me.TXT_ID_Länge.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_ID_Länge.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_ID_Länge.Location = New System.Drawing.Point(725, 73)
        Me.TXT_ID_Länge.MaxLength = 3
        Me.TXT_ID_Länge.Name = "TXT_ID_Länge"
        Me.TXT_ID_Länge.ReadOnly = True
        Me.TXT_ID_Länge.Size = New System.Drawing.Size(60, 27)
        Me.TXT_ID_Länge.TabIndex = 16
        Me.TXT_ID_Länge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.AllowUserToResizeColumns = False
        Me.DGV.AllowUserToResizeRows = False
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DGV.Location = New System.Drawing.Point(15, 141)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersVisible = False
        Me.DGV.Size = New System.Drawing.Size(511, 260)
        Me.DGV.TabIndex = 0
        Me.DGV.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel1.Font = New System.Drawing.Font("Chiller", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(15, 921)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(107, 31)
        Me.LinkLabel1.TabIndex = 17
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "webdesign.example"
        '
        'BTM_anlegen
        '
        Me.BTM_anlegen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTM_anlegen.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTM_anlegen.Location = New System.Drawing.Point(827, 40)
        Me.BTM_anlegen.Name = "BTM_anlegen"
        Me.BTM_anlegen.Size = New System.Drawing.Size(90, 30)
        Me.BTM_anlegen.TabIndex = 18
        Me.BTM_anlegen.Text = "anlegen"
        Me.BTM_anlegen.UseVisualStyleBackColor = True
        '
        'CBO_Schraube
        '
        Me.CBO_Schraube.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBO_Schraube.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBO_Schraube.FormattingEnabled = True
        Me.CBO_Schraube.Location = New System.Drawing.Point(549, 147)
        Me.CBO_Schraube.Name = "CBO_Schraube"
        Me.CBO_Schraube.Size = New System.Drawing.Size(400, 26)
        Me.CBO_Schraube.Sorted = True
        Me.CBO_Schraube.TabIndex = 19
        Me.CBO_Schraube.Visible = False
        '
        'CBO_GewindeNeu
        '
        Me.CBO_GewindeNeu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBO_GewindeNeu.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBO_GewindeNeu.FormattingEnabled = True
        Me.CBO_GewindeNeu.Location = New System.Drawing.Point(549, 262)
        Me.CBO_GewindeNeu.MaxLength = 3
        Me.CBO_GewindeNeu.Name = "CBO_GewindeNeu"
        Me.CBO_GewindeNeu.Size = New System.Drawing.Size(80, 26)
        Me.CBO_GewindeNeu.TabIndex = 0
        Me.CBO_GewindeNeu.TabStop = False
        Me.CBO_GewindeNeu.Visible = False
        '
        'CBO_LängeNeu
        '
        Me.CBO_LängeNeu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBO_LängeNeu.DropDownHeight = 180
        Me.CBO_LängeNeu.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBO_LängeNeu.FormattingEnabled = True
        Me.CBO_LängeNeu.IntegralHeight = False
        Me.CBO_LängeNeu.ItemHeight = 18
        Me.CBO_LängeNeu.Location = New System.Drawing.Point(549, 317)
        Me.CBO_LängeNeu.MaxDropDownItems = 15
        Me.CBO_LängeNeu.Name = "CBO_LängeNeu"
        Me.CBO_LängeNeu.Size = New System.Drawing.Size(80, 26)
        Me.CBO_LängeNeu.TabIndex = 0
        Me.CBO_LängeNeu.TabStop = False
        Me.CBO_LängeNeu.Visible = False
        '
        'TXT_Gewicht
        '
        Me.TXT_Gewicht.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Gewicht.Location = New System.Drawing.Point(549, 376)
        Me.TXT_Gewicht.Name = "TXT_Gewicht"
        Me.TXT_Gewicht.Size = New System.Drawing.Size(80, 25)
        Me.TXT_Gewicht.TabIndex = 1
        Me.TXT_Gewicht.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXT_Gewicht.Visible = False
        '
        'LBL_Schraube
        '
        Me.LBL_Schraube.AutoSize = True
        Me.LBL_Schraube.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Schraube.Location = New System.Drawing.Point(546, 126)
        Me.LBL_Schraube.Name = "LBL_Schraube"
        Me.LBL_Schraube.Size = New System.Drawing.Size(65, 18)
        Me.LBL_Schraube.TabIndex = 21
        Me.LBL_Schraube.Text = "Schraube"
        Me.LBL_Schraube.Visible = False
        '
        'LBL_Gewinde
        '
        Me.LBL_Gewinde.AutoSize = True
        Me.LBL_Gewinde.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Gewinde.Location = New System.Drawing.Point(546, 241)
        Me.LBL_Gewinde.Name = "LBL_Gewinde"
        Me.LBL_Gewinde.Size = New System.Drawing.Size(64, 18)
        Me.LBL_Gewinde.TabIndex = 21
        Me.LBL_Gewinde.Text = "Gewinde"
        Me.LBL_Gewinde.Visible = False
        '
        'LBL_Länge
        '
        Me.LBL_Länge.AutoSize = True
        Me.LBL_Länge.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Länge.Location = New System.Drawing.Point(546, 296)
        Me.LBL_Länge.Name = "LBL_Länge"
        Me.LBL_Länge.Size = New System.Drawing.Size(44, 18)
        Me.LBL_Länge.TabIndex = 21
        Me.LBL_Länge.Text = "Länge"
        Me.LBL_Länge.Visible = False
        '
        'LBL_Gewicht
        '
        Me.LBL_Gewicht.AutoSize = True
        Me.LBL_Gewicht.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Gewicht.Location = New System.Drawing.Point(546, 355)
        Me.LBL_Gewicht.Name = "LBL_Gewicht"
        Me.LBL_Gewicht.Size = New System.Drawing.Size(59, 18)
        Me.LBL_Gewicht.TabIndex = 21
        Me.LBL_Gewicht.Text = "Gewicht"
        Me.LBL_Gewicht.Visible = False
        '
        'BTM_Save
        '
        Me.BTM_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTM_Save.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTM_Save.Location = New System.Drawing.Point(827, 317)
        Me.BTM_Save.Name = "BTM_Save"
        Me.BTM_Save.Size = New System.Drawing.Size(90, 30)
        Me.BTM_Save.TabIndex = 6
        Me.BTM_Save.Text = "speichern"
        Me.BTM_Save.UseVisualStyleBackColor = True
        Me.BTM_Save.Visible = False
        '
        'BTM_Cancel
        '
        Me.BTM_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTM_Cancel.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTM_Cancel.Location = New System.Drawing.Point(827, 353)
        Me.BTM_Cancel.Name = "BTM_Cancel"
        Me.BTM_Cancel.Size = New System.Drawing.Size(90, 30)
        Me.BTM_Cancel.TabIndex = 7
        Me.BTM_Cancel.Text = "verwerfen"
        Me.BTM_Cancel.UseVisualStyleBackColor = True
        Me.BTM_Cancel.Visible = False
        '
        'TXT_NormNeu
        '
        Me.TXT_NormNeu.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_NormNeu.Location = New System.Drawing.Point(549, 204)
        Me.TXT_NormNeu.Name = "TXT_NormNeu"
        Me.TXT_NormNeu.ReadOnly = True
        Me.TXT_NormNeu.Size = New System.Drawing.Size(90, 26)
        Me.TXT_NormNeu.TabIndex = 20
        Me.TXT_NormNeu.Visible = False
        '
        'LBL_Norm
        '
        Me.LBL_Norm.AutoSize = True
        Me.LBL_Norm.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Norm.Location = New System.Drawing.Point(546, 183)
        Me.LBL_Norm.Name = "LBL_Norm"
        Me.LBL_Norm.Size = New System.Drawing.Size(43, 18)
        Me.LBL_Norm.TabIndex = 0
        Me.LBL_Norm.Text = "Norm"
        Me.LBL_Norm.Visible = False
        '
        'TXT_ID_SchraubeNeu
        '
        Me.TXT_ID_SchraubeNeu.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_ID_SchraubeNeu.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_ID_SchraubeNeu.Location = New System.Drawing.Point(889, 204)
        Me.TXT_ID_SchraubeNeu.MaxLength = 3
        Me.TXT_ID_SchraubeNeu.Name = "TXT_ID_SchraubeNeu"
        Me.TXT_ID_SchraubeNeu.ReadOnly = True
        Me.TXT_ID_SchraubeNeu.Size = New System.Drawing.Size(60, 27)
        Me.TXT_ID_SchraubeNeu.TabIndex = 0
        Me.TXT_ID_SchraubeNeu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXT_ID_SchraubeNeu.Visible = False
        '
        'LBL_kg
        '
        Me.LBL_kg.AutoSize = True
        Me.LBL_kg.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_kg.Location = New System.Drawing.Point(635, 379)
        Me.LBL_kg.Name = "LBL_kg"
        Me.LBL_kg.Size = New System.Drawing.Size(22, 18)
        Me.LBL_kg.TabIndex = 21
        Me.LBL_kg.Text = "kg"
        Me.LBL_kg.Visible = False
        '
        'TXT_ID_GewindeNeu
        '
        Me.TXT_ID_GewindeNeu.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_ID_GewindeNeu.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_ID_GewindeNeu.Location = New System.Drawing.Point(638, 262)
        Me.TXT_ID_GewindeNeu.MaxLength = 3
        Me.TXT_ID_GewindeNeu.Name = "TXT_ID_GewindeNeu"
        Me.TXT_ID_GewindeNeu.ReadOnly = True
        Me.TXT_ID_GewindeNeu.Size = New System.Drawing.Size(46, 27)
        Me.TXT_ID_GewindeNeu.TabIndex = 0
        Me.TXT_ID_GewindeNeu.Visible = False
        '
        'TXT_dk
        '
        Me.TXT_dk.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_dk.Location = New System.Drawing.Point(744, 262)
        Me.TXT_dk.Name = "TXT_dk"
        Me.TXT_dk.Size = New System.Drawing.Size(60, 25)
        Me.TXT_dk.TabIndex = 2
        Me.TXT_dk.Visible = False
        '
        'LBL_dk
        '
        Me.LBL_dk.AutoSize = True
        Me.LBL_dk.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_dk.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LBL_dk.Location = New System.Drawing.Point(716, 262)
        Me.LBL_dk.Name = "LBL_dk"
        Me.LBL_dk.Size = New System.Drawing.Size(23, 18)
        Me.LBL_dk.TabIndex = 21
        Me.LBL_dk.Text = "dk"
        Me.LBL_dk.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LBL_dk.Visible = False
        '
        'TXT_k
        '
        Me.TXT_k.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_k.Location = New System.Drawing.Point(744, 292)
        Me.TXT_k.Name = "TXT_k"
        Me.TXT_k.Size = New System.Drawing.Size(60, 25)
        Me.TXT_k.TabIndex = 3
        Me.TXT_k.Visible = False
        '
        'LBL_k
        '
        Me.LBL_k.AutoSize = True
        Me.LBL_k.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_k.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LBL_k.Location = New System.Drawing.Point(720, 292)
        Me.LBL_k.Name = "LBL_k"
        Me.LBL_k.Size = New System.Drawing.Size(15, 18)
        Me.LBL_k.TabIndex = 21
        Me.LBL_k.Text = "k"
        Me.LBL_k.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LBL_k.Visible = False
        '
        'TXT_s
        '
        Me.TXT_s.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_s.Location = New System.Drawing.Point(744, 324)
        Me.TXT_s.Name = "TXT_s"
        Me.TXT_s.Size = New System.Drawing.Size(60, 25)
        Me.TXT_s.TabIndex = 4
        Me.TXT_s.Visible = False
        '
        'LBL_s
        '
        Me.LBL_s.AutoSize = True
        Me.LBL_s.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_s.Location = New System.Drawing.Point(720, 324)
        Me.LBL_s.Name = "LBL_s"
        Me.LBL_s.Size = New System.Drawing.Size(14, 18)
        Me.LBL_s.TabIndex = 21
        Me.LBL_s.Text = "s"
        Me.LBL_s.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LBL_s.Visible = False
        '
        'TXT_b_a
        '
        Me.TXT_b_a.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_b_a.Location = New System.Drawing.Point(744, 356)
        Me.TXT_b_a.Name = "TXT_b_a"
        Me.TXT_b_a.Size = New System.Drawing.Size(60, 25)
        Me.TXT_b_a.TabIndex = 5
        Me.TXT_b_a.Visible = False
        '
        'LBL_b_a
        '
        Me.LBL_b_a.AutoSize = True
        Me.LBL_b_a.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_b_a.Location = New System.Drawing.Point(720, 356)
        Me.LBL_b_a.Name = "LBL_b_a"
        Me.LBL_b_a.Size = New System.Drawing.Size(16, 18)
        Me.LBL_b_a.TabIndex = 21
        Me.LBL_b_a.Text = "b"
        Me.LBL_b_a.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LBL_b_a.Visible = False
        '
        'TXT_d1_Senk
        '
        Me.TXT_d1_Senk.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_d1_Senk.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_d1_Senk.Location = New System.Drawing.Point(292, 521)
        Me.TXT_d1_Senk.MaxLength = 5
        Me.TXT_d1_Senk.Name = "TXT_d1_Senk"
        Me.TXT_d1_Senk.ReadOnly = True
        Me.TXT_d1_Senk.Size = New System.Drawing.Size(57, 25)
        Me.TXT_d1_Senk.TabIndex = 0
        Me.TXT_d1_Senk.TabStop = False
        Me.TXT_d1_Senk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_t_Senk
        '
        Me.TXT_t_Senk.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_t_Senk.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_t_Senk.Location = New System.Drawing.Point(292, 553)
        Me.TXT_t_Senk.MaxLength = 5
        Me.TXT_t_Senk.Name = "TXT_t_Senk"
        Me.TXT_t_Senk.ReadOnly = True
        Me.TXT_t_Senk.Size = New System.Drawing.Size(57, 25)
        Me.TXT_t_Senk.TabIndex = 0
        Me.TXT_t_Senk.TabStop = False
        Me.TXT_t_Senk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_dh_Senk
        '
        Me.TXT_dh_Senk.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_dh_Senk.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_dh_Senk.Location = New System.Drawing.Point(292, 584)
        Me.TXT_dh_Senk.MaxLength = 5
        Me.TXT_dh_Senk.Name = "TXT_dh_Senk"
        Me.TXT_dh_Senk.ReadOnly = True
        Me.TXT_dh_Senk.Size = New System.Drawing.Size(57, 25)
        Me.TXT_dh_Senk.TabIndex = 0
        Me.TXT_dh_Senk.TabStop = False
        Me.TXT_dh_Senk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(263, 521)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 18)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "d1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(270, 553)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 18)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "t"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(259, 584)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 18)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "dh"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(355, 526)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 18)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "mm"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(355, 556)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 18)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "mm"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(355, 587)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 18)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "mm"
        '
        'CBO_Reihe_Senk
        '
        Me.CBO_Reihe_Senk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBO_Reihe_Senk.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBO_Reihe_Senk.FormattingEnabled = True
        Me.CBO_Reihe_Senk.Items.AddRange(New Object() {"Reihe 1", "Reihe 2", "Reihe 3", "Reihe 4", "Reihe 5", "Reihe 6"})
        Me.CBO_Reihe_Senk.Location = New System.Drawing.Point(292, 487)
        Me.CBO_Reihe_Senk.Name = "CBO_Reihe_Senk"
        Me.CBO_Reihe_Senk.Size = New System.Drawing.Size(88, 26)
        Me.CBO_Reihe_Senk.TabIndex = 26
        Me.CBO_Reihe_Senk.Text = "Reihe 3"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(242, 490)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 18)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Reihe"
        '
        'CBO_Reihe_DB
        '
        Me.CBO_Reihe_DB.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBO_Reihe_DB.FormattingEnabled = True
        Me.CBO_Reihe_DB.Items.AddRange(New Object() {"fein", "mittel", "grob"})
        Me.CBO_Reihe_DB.Location = New System.Drawing.Point(292, 731)
        Me.CBO_Reihe_DB.Name = "CBO_Reihe_DB"
        Me.CBO_Reihe_DB.Size = New System.Drawing.Size(90, 26)
        Me.CBO_Reihe_DB.TabIndex = 0
        Me.CBO_Reihe_DB.TabStop = False
        Me.CBO_Reihe_DB.Text = "mittel"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(239, 731)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 18)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Reihe"
        '
        'TXT_dh_DB
        '
        Me.TXT_dh_DB.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_dh_DB.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_dh_DB.Location = New System.Drawing.Point(292, 762)
        Me.TXT_dh_DB.MaxLength = 5
        Me.TXT_dh_DB.Name = "TXT_dh_DB"
        Me.TXT_dh_DB.ReadOnly = True
        Me.TXT_dh_DB.Size = New System.Drawing.Size(57, 25)
        Me.TXT_dh_DB.TabIndex = 0
        Me.TXT_dh_DB.TabStop = False
        Me.TXT_dh_DB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(355, 765)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 18)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "mm"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(258, 765)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 18)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "dh"
        '
        'TXT_TK_DB
        '
        Me.TXT_TK_DB.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_TK_DB.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_TK_DB.Location = New System.Drawing.Point(292, 793)
        Me.TXT_TK_DB.MaxLength = 5
        Me.TXT_TK_DB.Name = "TXT_TK_DB"
        Me.TXT_TK_DB.ReadOnly = True
        Me.TXT_TK_DB.Size = New System.Drawing.Size(57, 25)
        Me.TXT_TK_DB.TabIndex = 0
        Me.TXT_TK_DB.TabStop = False
        Me.TXT_TK_DB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(185, 796)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 18)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Toleranzklasse"
        '
        'LBL_Senkungen
        '
        Me.LBL_Senkungen.AutoSize = True
        Me.LBL_Senkungen.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Senkungen.Location = New System.Drawing.Point(83, 451)
        Me.LBL_Senkungen.Name = "LBL_Senkungen"
        Me.LBL_Senkungen.Size = New System.Drawing.Size(101, 17)
        Me.LBL_Senkungen.TabIndex = 0
        Me.LBL_Senkungen.Text = "Verwendungsfall"
        Me.LBL_Senkungen.Visible = False
        '
        'LBL_DIN_Senkung
        '
        Me.LBL_DIN_Senkung.AutoSize = True
        Me.LBL_DIN_Senkung.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_DIN_Senkung.Location = New System.Drawing.Point(15, 468)
        Me.LBL_DIN_Senkung.Name = "LBL_DIN_Senkung"
        Me.LBL_DIN_Senkung.Size = New System.Drawing.Size(34, 19)
        Me.LBL_DIN_Senkung.TabIndex = 0
        Me.LBL_DIN_Senkung.Text = "DIN"
        Me.LBL_DIN_Senkung.Visible = False
        '
        'PB
        '
        Me.PB.Location = New System.Drawing.Point(549, 407)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(368, 139)
        Me.PB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB.TabIndex = 22
        Me.PB.TabStop = False
        Me.PB.Visible = False
        '
        'PB_Senkung
        '
        Me.PB_Senkung.BackColor = System.Drawing.Color.White
        Me.PB_Senkung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_Senkung.Location = New System.Drawing.Point(15, 490)
        Me.PB_Senkung.Name = "PB_Senkung"
        Me.PB_Senkung.Size = New System.Drawing.Size(133, 181)
        Me.PB_Senkung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Senkung.TabIndex = 23
        Me.PB_Senkung.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = My.Resources.Resources.Durchgangsloch
        Me.PictureBox2.Location = New System.Drawing.Point(15, 731)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(133, 180)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'PB_Reihen
        '
        Me.PB_Reihen.Image = My.Resources.Resources.Reihen
        Me.PB_Reihen.Location = New System.Drawing.Point(419, 451)
        Me.PB_Reihen.Name = "PB_Reihen"
        Me.PB_Reihen.Size = New System.Drawing.Size(530, 229)
        Me.PB_Reihen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Reihen.TabIndex = 27
        Me.PB_Reihen.TabStop = False
        Me.PB_Reihen.Visible = False
        '
        'LBL_Ausgabe
        '
        Me.LBL_Ausgabe.AutoSize = True
        Me.LBL_Ausgabe.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Ausgabe.Location = New System.Drawing.Point(528, 44)
        Me.LBL_Ausgabe.Name = "LBL_Ausgabe"
        Me.LBL_Ausgabe.Size = New System.Drawing.Size(0, 19)
        Me.LBL_Ausgabe.TabIndex = 0
        '
        'FRM_Schrauben
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(989, 961)
        Me.Controls.Add(Me.PB_Reihen)
        Me.Controls.Add(Me.LBL_Senkungen)
        Me.Controls.Add(Me.CBO_Reihe_DB)
        Me.Controls.Add(Me.CBO_Reihe_Senk)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TXT_dh_Senk)
        Me.Controls.Add(Me.TXT_TK_DB)
        Me.Controls.Add(Me.TXT_dh_DB)
        Me.Controls.Add(Me.TXT_t_Senk)
        Me.Controls.Add(Me.TXT_d1_Senk)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PB_Senkung)
        Me.Controls.Add(Me.PB)
        Me.Controls.Add(Me.LBL_Ausgabe)
        Me.Controls.Add(Me.LBL_Norm)
        Me.Controls.Add(Me.LBL_b_a)
        Me.Controls.Add(Me.LBL_s)
        Me.Controls.Add(Me.LBL_k)
        Me.Controls.Add(Me.LBL_dk)
        Me.Controls.Add(Me.LBL_kg)
        Me.Controls.Add(Me.LBL_Gewicht)
        Me.Controls.Add(Me.LBL_Länge)
        Me.Controls.Add(Me.LBL_Gewinde)
        Me.Controls.Add(Me.TXT_NormNeu)
        Me.Controls.Add(Me.LBL_Schraube)
        Me.Controls.Add(Me.TXT_b_a)
        Me.Controls.Add(Me.TXT_s)
        Me.Controls.Add(Me.TXT_k)
        Me.Controls.Add(Me.TXT_dk)
        Me.Controls.Add(Me.TXT_Gewicht)
        Me.Controls.Add(Me.CBO_LängeNeu)
        Me.Controls.Add(Me.CBO_GewindeNeu)
        Me.Controls.Add(Me.CBO_Schraube)
        Me.Controls.Add(Me.BTM_Cancel)
        Me.Controls.Add(Me.BTM_Save)
        Me.Controls.Add(Me.BTM_anlegen)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.TXT_ID_Länge)
        Me.Controls.Add(Me.TXT_ID_Gewinde)
        Me.Controls.Add(Me.TXT_ID_GewindeNeu)
        Me.Controls.Add(Me.TXT_ID_SchraubeNeu)
        Me.Controls.Add(Me.TXT_ID_Schraube)
        Me.Controls.Add(Label1)
        Me.Controls.Add(GewindedurchmesserLabel1)
        Me.Controls.Add(Me.CBO_Länge)
        Me.Controls.Add(Me.CBO_Gewinde)
        Me.Controls.Add(NormLabel)
        Me.Controls.Add(Me.TXT_Norm)
        Me.Controls.Add(SchraubenartLabel1)
        Me.Controls.Add(Me.CBO_Schraubenart)
        Me.Controls.Add(Me.LB_Torlalin)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LBL_DIN_Senkung)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_Schrauben"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Schrauben"
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Senkung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Reihen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents LB_Torlalin As Label
    Friend WithEvents TXT_Norm As TextBox
    Friend WithEvents CBO_Schraubenart As ComboBox
    Friend WithEvents CBO_Gewinde As ComboBox
    Friend WithEvents TXT_ID_Schraube As TextBox
    Friend WithEvents CBO_Länge As ComboBox
    Friend WithEvents TXT_ID_Gewinde As TextBox
    Friend WithEvents TXT_ID_Länge As TextBox
    Friend WithEvents DGV As DataGridView
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents BTM_anlegen As Button
    Friend WithEvents CBO_Schraube As ComboBox
    Friend WithEvents CBO_GewindeNeu As ComboBox
    Friend WithEvents CBO_LängeNeu As ComboBox
    Friend WithEvents TXT_Gewicht As TextBox
    Friend WithEvents LBL_Schraube As Label
    Friend WithEvents LBL_Gewinde As Label
    Friend WithEvents LBL_Länge As Label
    Friend WithEvents LBL_Gewicht As Label
    Friend WithEvents BTM_Save As Button
    Friend WithEvents BTM_Cancel As Button
    Friend WithEvents TXT_NormNeu As TextBox
    Friend WithEvents LBL_Norm As Label
    Friend WithEvents TXT_ID_SchraubeNeu As TextBox
    Friend WithEvents LBL_kg As Label
    Friend WithEvents TXT_ID_GewindeNeu As TextBox
    Friend WithEvents TXT_ID_LängeNeu As TextBox
    Friend WithEvents TXT_dk As TextBox
    Friend WithEvents LBL_dk As Label
    Friend WithEvents TXT_k As TextBox
    Friend WithEvents LBL_k As Label
    Friend WithEvents TXT_s As TextBox
    Friend WithEvents LBL_s As Label
    Friend WithEvents TXT_b_a As TextBox
    Friend WithEvents LBL_b_a As Label
    Friend WithEvents TXT_d1_Senk As TextBox
    Friend WithEvents TXT_t_Senk As TextBox
    Friend WithEvents TXT_dh_Senk As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents CBO_Reihe_Senk As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents CBO_Reihe_DB As ComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents TXT_dh_DB As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents TXT_TK_DB As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents LBL_Senkungen As Label
    Friend WithEvents LBL_DIN_Senkung As Label
    Friend WithEvents PB As PictureBox
    Friend WithEvents PB_Senkung As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PB_Reihen As PictureBox
    Friend WithEvents LBL_Ausgabe As Label
End Class
