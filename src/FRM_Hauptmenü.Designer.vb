Partial Class FRM_Hauptmenü
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Hauptmenü))
Me.BTM_Schrauben = New System.Windows.Forms.Button()
Me.BTM_Muttern = New System.Windows.Forms.Button()
Me.BTM_Passfedern = New System.Windows.Forms.Button()
Me.LB_Torlalin = New System.Windows.Forms.Label()
Me.TabControl1 = New System.Windows.Forms.TabControl()
Me.TP_Maschinenelemente = New System.Windows.Forms.TabPage()
Me.BTM_Scheiben = New System.Windows.Forms.Button()
Me.BTM_Wälzlager = New System.Windows.Forms.Button()
Me.BTM_Sicherungsringe = New System.Windows.Forms.Button()
Me.BTM_ORinge = New System.Windows.Forms.Button()
Me.TP_Werkstoffe = New System.Windows.Forms.TabPage()
Me.RB_Steine = New System.Windows.Forms.RadioButton()
Me.RB_Fluid = New System.Windows.Forms.RadioButton()
Me.RB_Gase = New System.Windows.Forms.RadioButton()
Me.RB_Kunststoffe = New System.Windows.Forms.RadioButton()
Me.RB_Metall = New System.Windows.Forms.RadioButton()
Me.CBO_Typ = New System.Windows.Forms.ComboBox()
Me.CBO_Prefix_Rm = New System.Windows.Forms.ComboBox()
Me.CBO_Prefix_Re = New System.Windows.Forms.ComboBox()
Me.LBL_Passwort = New System.Windows.Forms.Label()
Me.TXT_Passwort = New System.Windows.Forms.TextBox()
Me.TXT_Typ = New System.Windows.Forms.TextBox()
Me.TXT_ID = New System.Windows.Forms.TextBox()
Me.BTM_Cancel = New System.Windows.Forms.Button()
Me.BTM_SaveChange = New System.Windows.Forms.Button()
Me.BTM_Save = New System.Windows.Forms.Button()
Me.BTM_Change = New System.Windows.Forms.Button()
Me.BTM_Neu = New System.Windows.Forms.Button()
Me.Label6 = New System.Windows.Forms.Label()
Me.Label4 = New System.Windows.Forms.Label()
Me.Label23 = New System.Windows.Forms.Label()
Me.Label20 = New System.Windows.Forms.Label()
Me.Label22 = New System.Windows.Forms.Label()
Me.Label19 = New System.Windows.Forms.Label()
Me.Label8 = New System.Windows.Forms.Label()
Me.Label12 = New System.Windows.Forms.Label()
Me.Label13 = New System.Windows.Forms.Label()
Me.Label11 = New System.Windows.Forms.Label()
Me.Label7 = New System.Windows.Forms.Label()
Me.Label5 = New System.Windows.Forms.Label()
Me.Label14 = New System.Windows.Forms.Label()
Me.Label3 = New System.Windows.Forms.Label()
Me.Label10 = New System.Windows.Forms.Label()
Me.Label2 = New System.Windows.Forms.Label()
Me.Label9 = New System.Windows.Forms.Label()
Me.LBL_Suche = New System.Windows.Forms.Label()
Me.Label21 = New System.Windows.Forms.Label()
Me.LBL_Werkstoff = New System.Windows.Forms.Label()
Me.Label1 = New System.Windows.Forms.Label()
Me.LBL_Werkstoff1 = New System.Windows.Forms.Label()
Me.TXT_Verwendung = New System.Windows.Forms.TextBox()
Me.TXT_E = New System.Windows.Forms.TextBox()
Me.TXT_A = New System.Windows.Forms.TextBox()
Me.TXT_Eigenschaft = New System.Windows.Forms.TextBox()
Me.TXT_Rm = New System.Windows.Forms.TextBox()
Me.TXT_Re = New System.Windows.Forms.TextBox()
Me.TXT_Grad = New System.Windows.Forms.TextBox()
Me.TXT_Gruppe2 = New System.Windows.Forms.TextBox()
Me.TXT_Gruppe = New System.Windows.Forms.TextBox()
Me.TXT_Dichte = New System.Windows.Forms.TextBox()
Me.TXT_Suche_Werkstoff = New System.Windows.Forms.TextBox()
Me.TXT_Suche_Werk_Nr = New System.Windows.Forms.TextBox()
Me.TXT_Norm = New System.Windows.Forms.TextBox()
Me.TXT_Werkstoff = New System.Windows.Forms.TextBox()
Me.TXT_WerkstoffNr = New System.Windows.Forms.TextBox()
Me.BTM_WerkNr = New System.Windows.Forms.Button()
Me.BTM_Info1 = New System.Windows.Forms.Button()
Me.BTM_Info2 = New System.Windows.Forms.Button()
Me.TP_Bleche = New System.Windows.Forms.TabPage()
Me.BTM_Biegen = New System.Windows.Forms.Button()
Me.TXT_Blechdicke = New System.Windows.Forms.TextBox()
Me.TXT_Info_Blechart = New System.Windows.Forms.TextBox()
Me.CBO_Blechart = New System.Windows.Forms.ComboBox()
Me.Label16 = New System.Windows.Forms.Label()
Me.Label18 = New System.Windows.Forms.Label()
Me.Label17 = New System.Windows.Forms.Label()
Me.Label15 = New System.Windows.Forms.Label()
Me.TP_Profile = New System.Windows.Forms.TabPage()
Me.Button19 = New System.Windows.Forms.Button()
Me.Button13 = New System.Windows.Forms.Button()
Me.Button7 = New System.Windows.Forms.Button()
Me.Button18 = New System.Windows.Forms.Button()
Me.Button12 = New System.Windows.Forms.Button()
Me.Button6 = New System.Windows.Forms.Button()
Me.Button17 = New System.Windows.Forms.Button()
Me.Button11 = New System.Windows.Forms.Button()
Me.Button5 = New System.Windows.Forms.Button()
Me.Button16 = New System.Windows.Forms.Button()
Me.Button10 = New System.Windows.Forms.Button()
Me.Button4 = New System.Windows.Forms.Button()
Me.Button15 = New System.Windows.Forms.Button()
Me.Button9 = New System.Windows.Forms.Button()
Me.Button2 = New System.Windows.Forms.Button()
Me.Button14 = New System.Windows.Forms.Button()
Me.Button8 = New System.Windows.Forms.Button()
Me.Button1 = New System.Windows.Forms.Button()
Me.TP_Elektrotechnik = New System.Windows.Forms.TabPage()
Me.BTM_Motoren = New System.Windows.Forms.Button()
Me.TP_Berechnungen = New System.Windows.Forms.TabPage()
Me.BTM_Berechnung_Biegen = New System.Windows.Forms.Button()
Me.BTM_Berechnung_Gewichtskraft = New System.Windows.Forms.Button()
Me.BTM_Berechnung_Dichte = New System.Windows.Forms.Button()
Me.BTM_Berechnung_Reibung = New System.Windows.Forms.Button()
Me.BTM_Berechnung_Motor = New System.Windows.Forms.Button()
Me.TP_Normen = New System.Windows.Forms.TabPage()
Me.CBO_Ausgabe = New System.Windows.Forms.ComboBox()
Me.TXT_Norm_KZ = New System.Windows.Forms.TextBox()
Me.RB_ISO = New System.Windows.Forms.RadioButton()
Me.RB_EN = New System.Windows.Forms.RadioButton()
Me.RB_DIN = New System.Windows.Forms.RadioButton()
Me.TXT_NormDateiName = New System.Windows.Forms.TextBox()
Me.BTM_PDF_Anhang = New System.Windows.Forms.Button()
Me.Label41 = New System.Windows.Forms.Label()
Me.WB1 = New System.Windows.Forms.WebBrowser()
Me.BTM_Normen_Save2 = New System.Windows.Forms.Button()
Me.BTM_Normen_Save1 = New System.Windows.Forms.Button()
Me.BTM_Neue_Norm = New System.Windows.Forms.Button()
Me.BTM_Vollansicht = New System.Windows.Forms.Button()
Me.BTM_Normen_Cancel2 = New System.Windows.Forms.Button()
Me.BTM_Normen_Cancel1 = New System.Windows.Forms.Button()
Me.BTM_Normen_Change = New System.Windows.Forms.Button()
Me.TXT_PDF_Pfad = New System.Windows.Forms.TextBox()
Me.TXT_ID_Normen = New System.Windows.Forms.TextBox()
Me.Label27 = New System.Windows.Forms.Label()
Me.Label26 = New System.Windows.Forms.Label()
Me.Label25 = New System.Windows.Forms.Label()
Me.TXT_Ersatz = New System.Windows.Forms.TextBox()
Me.Label29 = New System.Windows.Forms.Label()
Me.Label28 = New System.Windows.Forms.Label()
Me.Label24 = New System.Windows.Forms.Label()
Me.TXT_Ersetzt = New System.Windows.Forms.TextBox()
Me.TXT_Ausgabe = New System.Windows.Forms.TextBox()
Me.TXT_Status = New System.Windows.Forms.TextBox()
Me.TXT_Thema = New System.Windows.Forms.TextBox()
Me.TXT_Suche_Norm_ISO = New System.Windows.Forms.TextBox()
Me.TXT_Suche_Norm_EN = New System.Windows.Forms.TextBox()
Me.TXT_Suche_Norm = New System.Windows.Forms.TextBox()
Me.TP_Sdb = New System.Windows.Forms.TabPage()
Me.TextBox9 = New System.Windows.Forms.TextBox()
Me.Button20 = New System.Windows.Forms.Button()
Me.Button21 = New System.Windows.Forms.Button()
Me.Button22 = New System.Windows.Forms.Button()
Me.Button23 = New System.Windows.Forms.Button()
Me.Button24 = New System.Windows.Forms.Button()
Me.Button25 = New System.Windows.Forms.Button()
Me.Button26 = New System.Windows.Forms.Button()
Me.TextBox10 = New System.Windows.Forms.TextBox()
Me.TextBox11 = New System.Windows.Forms.TextBox()
Me.BTM_Vollansicht_Sdb = New System.Windows.Forms.Button()
Me.GroupBox1 = New System.Windows.Forms.GroupBox()
Me.RadioButton2 = New System.Windows.Forms.RadioButton()
Me.RadioButton1 = New System.Windows.Forms.RadioButton()
Me.TXT_Suche_Sdb = New System.Windows.Forms.TextBox()
Me.Label51 = New System.Windows.Forms.Label()
Me.Label50 = New System.Windows.Forms.Label()
Me.Label49 = New System.Windows.Forms.Label()
Me.WB_Sdb = New System.Windows.Forms.WebBrowser()
Me.Label48 = New System.Windows.Forms.Label()
Me.Label47 = New System.Windows.Forms.Label()
Me.Label46 = New System.Windows.Forms.Label()
Me.Label45 = New System.Windows.Forms.Label()
Me.Label44 = New System.Windows.Forms.Label()
Me.Label43 = New System.Windows.Forms.Label()
Me.Label42 = New System.Windows.Forms.Label()
Me.TextBox7 = New System.Windows.Forms.TextBox()
Me.TextBox6 = New System.Windows.Forms.TextBox()
Me.TextBox5 = New System.Windows.Forms.TextBox()
Me.TextBox4 = New System.Windows.Forms.TextBox()
Me.TextBox3 = New System.Windows.Forms.TextBox()
Me.TextBox2 = New System.Windows.Forms.TextBox()
Me.TextBox1 = New System.Windows.Forms.TextBox()
Me.TP_Englisch = New System.Windows.Forms.TabPage()
Me.BTM_Refresh = New System.Windows.Forms.Button()
Me.BTM_Verb_Neu = New System.Windows.Forms.Button()
Me.BTM_Vokabel_Neu = New System.Windows.Forms.Button()
Me.Label34 = New System.Windows.Forms.Label()
Me.Label32 = New System.Windows.Forms.Label()
Me.Label38 = New System.Windows.Forms.Label()
Me.Label37 = New System.Windows.Forms.Label()
Me.Label36 = New System.Windows.Forms.Label()
Me.Label33 = New System.Windows.Forms.Label()
Me.Label40 = New System.Windows.Forms.Label()
Me.Label39 = New System.Windows.Forms.Label()
Me.Label31 = New System.Windows.Forms.Label()
Me.TXT_Englisch = New System.Windows.Forms.TextBox()
Me.TXT_Verb3 = New System.Windows.Forms.TextBox()
Me.TXT_Verb2 = New System.Windows.Forms.TextBox()
Me.TXT_Verb1 = New System.Windows.Forms.TextBox()
Me.TXT_Verben = New System.Windows.Forms.TextBox()
Me.TXT_Suche_Deutsch = New System.Windows.Forms.TextBox()
Me.TXT_Deutsch = New System.Windows.Forms.TextBox()
Me.TXT_Suche_Englisch = New System.Windows.Forms.TextBox()
Me.TP_Admin = New System.Windows.Forms.TabPage()
Me.ChB_Aendern = New System.Windows.Forms.CheckBox()
Me.ChB_Erstellen = New System.Windows.Forms.CheckBox()
Me.ChB_Lesen = New System.Windows.Forms.CheckBox()
Me.Label35 = New System.Windows.Forms.Label()
Me.TXT_Passwort_Admin = New System.Windows.Forms.TextBox()
Me.RB_Anlegen = New System.Windows.Forms.RadioButton()
Me.RB_Suchen_Admin = New System.Windows.Forms.RadioButton()
Me.TXT_Firma = New System.Windows.Forms.TextBox()
Me.TXT_PW = New System.Windows.Forms.TextBox()
Me.TXT_App = New System.Windows.Forms.TextBox()
Me.TXT_User = New System.Windows.Forms.TextBox()
Me.TXT_ID_Login = New System.Windows.Forms.TextBox()
Me.LBL_Firma = New System.Windows.Forms.Label()
Me.BTM_Verwerfen_Admin = New System.Windows.Forms.Button()
Me.BTM_Anlegen_Admin = New System.Windows.Forms.Button()
Me.BTM_speichern_Admin = New System.Windows.Forms.Button()
Me.BTM_Delete_Admin = New System.Windows.Forms.Button()
Me.LBL_PW = New System.Windows.Forms.Label()
Me.BTM_Change_Admin = New System.Windows.Forms.Button()
Me.LBL_Berechtigungen = New System.Windows.Forms.Label()
Me.LBL_App = New System.Windows.Forms.Label()
Me.LBL_User = New System.Windows.Forms.Label()
Me.Label30 = New System.Windows.Forms.Label()
Me.CBO_User = New System.Windows.Forms.ComboBox()
Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
Me.TabControl1.SuspendLayout()
Me.TP_Maschinenelemente.SuspendLayout()
Me.TP_Werkstoffe.SuspendLayout()
Me.TP_Bleche.SuspendLayout()
Me.TP_Profile.SuspendLayout()
Me.TP_Elektrotechnik.SuspendLayout()
Me.TP_Berechnungen.SuspendLayout()
Me.TP_Normen.SuspendLayout()
Me.TP_Sdb.SuspendLayout()
Me.GroupBox1.SuspendLayout()
Me.TP_Englisch.SuspendLayout()
Me.TP_Admin.SuspendLayout()
Me.SuspendLayout()
'BTM_Schrauben
Me.BTM_Schrauben.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_Schrauben.Location = New System.Drawing.Point(21, 21)
Me.BTM_Schrauben.Name = "BTM_Schrauben"
Me.BTM_Schrauben.Size = New System.Drawing.Size(85, 40)
Me.BTM_Schrauben.TabIndex = 1
Me.BTM_Schrauben.Text = "Schrauben"
Me.BTM_Schrauben.UseVisualStyleBackColor = True
'BTM_Muttern
Me.BTM_Muttern.Enabled = False
Me.BTM_Muttern.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_Muttern.Location = New System.Drawing.Point(21, 67)
Me.BTM_Muttern.Name = "BTM_Muttern"
Me.BTM_Muttern.Size = New System.Drawing.Size(85, 40)
Me.BTM_Muttern.TabIndex = 0
Me.BTM_Muttern.TabStop = False
Me.BTM_Muttern.Text = "Muttern"
Me.BTM_Muttern.UseVisualStyleBackColor = True
'BTM_Passfedern
Me.BTM_Passfedern.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_Passfedern.Location = New System.Drawing.Point(112, 21)
Me.BTM_Passfedern.Name = "BTM_Passfedern"
Me.BTM_Passfedern.Size = New System.Drawing.Size(85, 40)
Me.BTM_Passfedern.TabIndex = 0
Me.BTM_Passfedern.TabStop = False
Me.BTM_Passfedern.Text = "Passfedern"
Me.BTM_Passfedern.UseVisualStyleBackColor = True
'LB_Torlalin
Me.LB_Torlalin.AutoSize = True
Me.LB_Torlalin.Font = New System.Drawing.Font("Chiller", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.LB_Torlalin.Location = New System.Drawing.Point(959, 676)
Me.LB_Torlalin.Name = "LB_Torlalin"
Me.LB_Torlalin.Size = New System.Drawing.Size(139, 31)
Me.LB_Torlalin.TabIndex = 4
Me.LB_Torlalin.Text = "© J.Torlalin"
'TabControl1
Me.TabControl1.Controls.Add(Me.TP_Maschinenelemente)
Me.TabControl1.Controls.Add(Me.TP_Werkstoffe)
Me.TabControl1.Controls.Add(Me.TP_Bleche)
Me.TabControl1.Controls.Add(Me.TP_Profile)
Me.TabControl1.Controls.Add(Me.TP_Elektrotechnik)
Me.TabControl1.Controls.Add(Me.TP_Berechnungen)
Me.TabControl1.Controls.Add(Me.TP_Normen)
Me.TabControl1.Controls.Add(Me.TP_Sdb)
Me.TabControl1.Controls.Add(Me.TP_Englisch)
Me.TabControl1.Controls.Add(Me.TP_Admin)
Me.TabControl1.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TabControl1.Location = New System.Drawing.Point(12, 12)
Me.TabControl1.Name = "TabControl1"
Me.TabControl1.SelectedIndex = 0
Me.TabControl1.Size = New System.Drawing.Size(1090, 653)
Me.TabControl1.TabIndex = 3
'TP_Maschinenelemente
Me.TP_Maschinenelemente.Controls.Add(Me.BTM_Schrauben)
Me.TP_Maschinenelemente.Controls.Add(Me.BTM_Muttern)
Me.TP_Maschinenelemente.Controls.Add(Me.BTM_Scheiben)
Me.TP_Maschinenelemente.Controls.Add(Me.BTM_Wälzlager)
Me.TP_Maschinenelemente.Controls.Add(Me.BTM_Sicherungsringe)
Me.TP_Maschinenelemente.Controls.Add(Me.BTM_ORinge)
Me.TP_Maschinenelemente.Controls.Add(Me.BTM_Passfedern)
Me.TP_Maschinenelemente.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TP_Maschinenelemente.Location = New System.Drawing.Point(4, 27)
Me.TP_Maschinenelemente.Name = "TP_Maschinenelemente"
Me.TP_Maschinenelemente.Padding = New System.Windows.Forms.Padding(3)
Me.TP_Maschinenelemente.Size = New System.Drawing.Size(1082, 622)
Me.TP_Maschinenelemente.TabIndex = 0
Me.TP_Maschinenelemente.Text = "Maschinenelemente"
Me.TP_Maschinenelemente.UseVisualStyleBackColor = True
'BTM_Scheiben
Me.BTM_Scheiben.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_Scheiben.Location = New System.Drawing.Point(21, 113)
Me.BTM_Scheiben.Name = "BTM_Scheiben"
Me.BTM_Scheiben.Size = New System.Drawing.Size(85, 40)
Me.BTM_Scheiben.TabIndex = 0
Me.BTM_Scheiben.TabStop = False
Me.BTM_Scheiben.Text = "Scheiben"
Me.BTM_Scheiben.UseVisualStyleBackColor = True
'BTM_Wälzlager
Me.BTM_Wälzlager.Enabled = False
Me.BTM_Wälzlager.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_Wälzlager.Location = New System.Drawing.Point(428, 21)
Me.BTM_Wälzlager.Name = "BTM_Wälzlager"
Me.BTM_Wälzlager.Size = New System.Drawing.Size(85, 40)
Me.BTM_Wälzlager.TabIndex = 0
Me.BTM_Wälzlager.TabStop = False
Me.BTM_Wälzlager.Text = "Wälzlager"
Me.BTM_Wälzlager.UseVisualStyleBackColor = True
'BTM_Sicherungsringe
Me.BTM_Sicherungsringe.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_Sicherungsringe.Location = New System.Drawing.Point(203, 21)
Me.BTM_Sicherungsringe.Name = "BTM_Sicherungsringe"
Me.BTM_Sicherungsringe.Size = New System.Drawing.Size(128, 40)
Me.BTM_Sicherungsringe.TabIndex = 0
Me.BTM_Sicherungsringe.TabStop = False
Me.BTM_Sicherungsringe.Text = "Sicherungsringe"
Me.BTM_Sicherungsringe.UseVisualStyleBackColor = True
'BTM_ORinge
Me.BTM_ORinge.Enabled = False
Me.BTM_ORinge.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_ORinge.Location = New System.Drawing.Point(337, 21)
Me.BTM_ORinge.Name = "BTM_ORinge"
Me.BTM_ORinge.Size = New System.Drawing.Size(85, 40)
Me.BTM_ORinge.TabIndex = 0
Me.BTM_ORinge.TabStop = False
Me.BTM_ORinge.Text = "O-Ringe"
Me.BTM_ORinge.UseVisualStyleBackColor = True
'TP_Werkstoffe
Me.TP_Werkstoffe.Controls.Add(Me.RB_Steine)
Me.TP_Werkstoffe.Controls.Add(Me.RB_Fluid)
Me.TP_Werkstoffe.Controls.Add(Me.RB_Gase)
Me.TP_Werkstoffe.Controls.Add(Me.RB_Kunststoffe)
Me.TP_Werkstoffe.Controls.Add(Me.RB_Metall)
Me.TP_Werkstoffe.Controls.Add(Me.CBO_Typ)
Me.TP_Werkstoffe.Controls.Add(Me.CBO_Prefix_Rm)
Me.TP_Werkstoffe.Controls.Add(Me.CBO_Prefix_Re)
Me.TP_Werkstoffe.Controls.Add(Me.LBL_Passwort)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_Passwort)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_Typ)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_ID)
Me.TP_Werkstoffe.Controls.Add(Me.BTM_Cancel)
Me.TP_Werkstoffe.Controls.Add(Me.BTM_SaveChange)
Me.TP_Werkstoffe.Controls.Add(Me.BTM_Save)
Me.TP_Werkstoffe.Controls.Add(Me.BTM_Change)
Me.TP_Werkstoffe.Controls.Add(Me.BTM_Neu)
Me.TP_Werkstoffe.Controls.Add(Me.Label6)
Me.TP_Werkstoffe.Controls.Add(Me.Label4)
Me.TP_Werkstoffe.Controls.Add(Me.Label23)
Me.TP_Werkstoffe.Controls.Add(Me.Label20)
Me.TP_Werkstoffe.Controls.Add(Me.Label22)
Me.TP_Werkstoffe.Controls.Add(Me.Label19)
Me.TP_Werkstoffe.Controls.Add(Me.Label8)
Me.TP_Werkstoffe.Controls.Add(Me.Label12)
Me.TP_Werkstoffe.Controls.Add(Me.Label13)
Me.TP_Werkstoffe.Controls.Add(Me.Label11)
Me.TP_Werkstoffe.Controls.Add(Me.Label7)
Me.TP_Werkstoffe.Controls.Add(Me.Label5)
Me.TP_Werkstoffe.Controls.Add(Me.Label14)
Me.TP_Werkstoffe.Controls.Add(Me.Label3)
Me.TP_Werkstoffe.Controls.Add(Me.Label10)
Me.TP_Werkstoffe.Controls.Add(Me.Label2)
Me.TP_Werkstoffe.Controls.Add(Me.Label9)
Me.TP_Werkstoffe.Controls.Add(Me.LBL_Suche)
Me.TP_Werkstoffe.Controls.Add(Me.Label21)
Me.TP_Werkstoffe.Controls.Add(Me.LBL_Werkstoff)
Me.TP_Werkstoffe.Controls.Add(Me.Label1)
Me.TP_Werkstoffe.Controls.Add(Me.LBL_Werkstoff1)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_Verwendung)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_E)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_A)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_Eigenschaft)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_Rm)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_Re)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_Grad)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_Gruppe2)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_Gruppe)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_Dichte)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_Suche_Werkstoff)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_Suche_Werk_Nr)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_Norm)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_Werkstoff)
Me.TP_Werkstoffe.Controls.Add(Me.TXT_WerkstoffNr)
Me.TP_Werkstoffe.Controls.Add(Me.BTM_WerkNr)
Me.TP_Werkstoffe.Controls.Add(Me.BTM_Info1)
Me.TP_Werkstoffe.Controls.Add(Me.BTM_Info2)
Me.TP_Werkstoffe.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TP_Werkstoffe.Location = New System.Drawing.Point(4, 27)
Me.TP_Werkstoffe.Name = "TP_Werkstoffe"
Me.TP_Werkstoffe.Padding = New System.Windows.Forms.Padding(3)
Me.TP_Werkstoffe.Size = New System.Drawing.Size(1082, 622)
Me.TP_Werkstoffe.TabIndex = 1
Me.TP_Werkstoffe.Text = "Werkstofftechnik"
Me.TP_Werkstoffe.UseVisualStyleBackColor = True
'RB_Steine
Me.RB_Steine.AutoSize = True
Me.RB_Steine.Cursor = System.Windows.Forms.Cursors.Hand
Me.RB_Steine.Location = New System.Drawing.Point(519, 20)
Me.RB_Steine.Name = "RB_Steine"
Me.RB_Steine.Size = New System.Drawing.Size(86, 22)
Me.RB_Steine.TabIndex = 13
Me.RB_Steine.Text = "Steine (S)"
Me.RB_Steine.UseVisualStyleBackColor = True
'RB_Fluid
Me.RB_Fluid.AutoSize = True
Me.RB_Fluid.Cursor = System.Windows.Forms.Cursors.Hand
Me.RB_Fluid.Location = New System.Drawing.Point(377, 20)
Me.RB_Fluid.Name = "RB_Fluid"
Me.RB_Fluid.Size = New System.Drawing.Size(128, 22)
Me.RB_Fluid.TabIndex = 13
Me.RB_Fluid.Text = "Flüssigkeiten (F)"
Me.RB_Fluid.UseVisualStyleBackColor = True
'RB_Gase
Me.RB_Gase.AutoSize = True
Me.RB_Gase.Cursor = System.Windows.Forms.Cursors.Hand
Me.RB_Gase.Location = New System.Drawing.Point(276, 20)
Me.RB_Gase.Name = "RB_Gase"
Me.RB_Gase.Size = New System.Drawing.Size(78, 22)
Me.RB_Gase.TabIndex = 13
Me.RB_Gase.Text = "Gase (G)"
Me.RB_Gase.UseVisualStyleBackColor = True
'RB_Kunststoffe
Me.RB_Kunststoffe.AutoSize = True
Me.RB_Kunststoffe.Cursor = System.Windows.Forms.Cursors.Hand
Me.RB_Kunststoffe.Location = New System.Drawing.Point(142, 20)
Me.RB_Kunststoffe.Name = "RB_Kunststoffe"
Me.RB_Kunststoffe.Size = New System.Drawing.Size(118, 22)
Me.RB_Kunststoffe.TabIndex = 13
Me.RB_Kunststoffe.Text = "Kunststoffe (K)"
Me.RB_Kunststoffe.UseVisualStyleBackColor = True
'RB_Metall
Me.RB_Metall.AutoSize = True
Me.RB_Metall.Checked = True
Me.RB_Metall.Cursor = System.Windows.Forms.Cursors.Hand
Me.RB_Metall.Location = New System.Drawing.Point(25, 20)
Me.RB_Metall.Name = "RB_Metall"
Me.RB_Metall.Size = New System.Drawing.Size(99, 22)
Me.RB_Metall.TabIndex = 13
Me.RB_Metall.TabStop = True
Me.RB_Metall.Text = "Metalle (M)"
Me.RB_Metall.UseVisualStyleBackColor = True
'CBO_Typ
Me.CBO_Typ.Cursor = System.Windows.Forms.Cursors.Hand
Me.CBO_Typ.Enabled = False
Me.CBO_Typ.FormattingEnabled = True
Me.CBO_Typ.Items.AddRange(New Object() {"M", "K", "G", "F", "S"})
Me.CBO_Typ.Location = New System.Drawing.Point(363, 131)
Me.CBO_Typ.Name = "CBO_Typ"
Me.CBO_Typ.Size = New System.Drawing.Size(50, 26)
Me.CBO_Typ.TabIndex = 0
Me.CBO_Typ.TabStop = False
'CBO_Prefix_Rm
Me.CBO_Prefix_Rm.Cursor = System.Windows.Forms.Cursors.Hand
Me.CBO_Prefix_Rm.FormattingEnabled = True
Me.CBO_Prefix_Rm.Items.AddRange(New Object() {"<=", ">=", "≈"})
Me.CBO_Prefix_Rm.Location = New System.Drawing.Point(314, 380)
Me.CBO_Prefix_Rm.MaxLength = 2
Me.CBO_Prefix_Rm.Name = "CBO_Prefix_Rm"
Me.CBO_Prefix_Rm.Size = New System.Drawing.Size(45, 26)
Me.CBO_Prefix_Rm.TabIndex = 0
Me.CBO_Prefix_Rm.TabStop = False
Me.CBO_Prefix_Rm.Visible = False
'CBO_Prefix_Re
Me.CBO_Prefix_Re.Cursor = System.Windows.Forms.Cursors.Hand
Me.CBO_Prefix_Re.FormattingEnabled = True
Me.CBO_Prefix_Re.Items.AddRange(New Object() {"<=", ">=", "≈"})
Me.CBO_Prefix_Re.Location = New System.Drawing.Point(314, 348)
Me.CBO_Prefix_Re.MaxLength = 2
Me.CBO_Prefix_Re.Name = "CBO_Prefix_Re"
Me.CBO_Prefix_Re.Size = New System.Drawing.Size(45, 26)
Me.CBO_Prefix_Re.TabIndex = 0
Me.CBO_Prefix_Re.TabStop = False
Me.CBO_Prefix_Re.Visible = False
'LBL_Passwort
Me.LBL_Passwort.AutoSize = True
Me.LBL_Passwort.Location = New System.Drawing.Point(158, 477)
Me.LBL_Passwort.Name = "LBL_Passwort"
Me.LBL_Passwort.Size = New System.Drawing.Size(68, 18)
Me.LBL_Passwort.TabIndex = 11
Me.LBL_Passwort.Text = "Passwort:"
Me.LBL_Passwort.Visible = False
'TXT_Passwort
Me.TXT_Passwort.Location = New System.Drawing.Point(232, 477)
Me.TXT_Passwort.MaxLength = 10
Me.TXT_Passwort.Name = "TXT_Passwort"
Me.TXT_Passwort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
Me.TXT_Passwort.Size = New System.Drawing.Size(97, 25)
Me.TXT_Passwort.TabIndex = 0
Me.TXT_Passwort.TabStop = False
Me.TXT_Passwort.Visible = False
'TXT_Typ
Me.TXT_Typ.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Typ.Enabled = False
Me.TXT_Typ.Location = New System.Drawing.Point(611, 20)
Me.TXT_Typ.MaxLength = 1
Me.TXT_Typ.Name = "TXT_Typ"
Me.TXT_Typ.ReadOnly = True
Me.TXT_Typ.Size = New System.Drawing.Size(30, 25)
Me.TXT_Typ.TabIndex = 0
Me.TXT_Typ.TabStop = False
Me.TXT_Typ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'TXT_ID
Me.TXT_ID.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_ID.Enabled = False
Me.TXT_ID.Location = New System.Drawing.Point(377, 100)
Me.TXT_ID.MaxLength = 4
Me.TXT_ID.Name = "TXT_ID"
Me.TXT_ID.ReadOnly = True
Me.TXT_ID.Size = New System.Drawing.Size(36, 25)
Me.TXT_ID.TabIndex = 0
Me.TXT_ID.TabStop = False
'BTM_Cancel
Me.BTM_Cancel.Location = New System.Drawing.Point(142, 542)
Me.BTM_Cancel.Name = "BTM_Cancel"
Me.BTM_Cancel.Size = New System.Drawing.Size(84, 30)
Me.BTM_Cancel.TabIndex = 10
Me.BTM_Cancel.Text = "verwerfen"
Me.BTM_Cancel.UseVisualStyleBackColor = True
'BTM_SaveChange
Me.BTM_SaveChange.Location = New System.Drawing.Point(232, 508)
Me.BTM_SaveChange.Name = "BTM_SaveChange"
Me.BTM_SaveChange.Size = New System.Drawing.Size(97, 64)
Me.BTM_SaveChange.TabIndex = 10
Me.BTM_SaveChange.TabStop = False
Me.BTM_SaveChange.Text = "Änderung speichern"
Me.BTM_SaveChange.UseVisualStyleBackColor = True
Me.BTM_SaveChange.Visible = False
'BTM_Save
Me.BTM_Save.Location = New System.Drawing.Point(19, 542)
Me.BTM_Save.Name = "BTM_Save"
Me.BTM_Save.Size = New System.Drawing.Size(105, 30)
Me.BTM_Save.TabIndex = 10
Me.BTM_Save.Text = "speichern"
Me.BTM_Save.UseVisualStyleBackColor = True
'BTM_Change
Me.BTM_Change.Location = New System.Drawing.Point(142, 508)
Me.BTM_Change.Name = "BTM_Change"
Me.BTM_Change.Size = New System.Drawing.Size(84, 30)
Me.BTM_Change.TabIndex = 10
Me.BTM_Change.Text = "ändern"
Me.BTM_Change.UseVisualStyleBackColor = True
'BTM_Neu
Me.BTM_Neu.Location = New System.Drawing.Point(19, 508)
Me.BTM_Neu.Name = "BTM_Neu"
Me.BTM_Neu.Size = New System.Drawing.Size(105, 30)
Me.BTM_Neu.TabIndex = 10
Me.BTM_Neu.Text = "Neu anlegen"
Me.BTM_Neu.UseVisualStyleBackColor = True
'Label6
Me.Label6.AutoSize = True
Me.Label6.Location = New System.Drawing.Point(472, 355)
Me.Label6.Name = "Label6"
Me.Label6.Size = New System.Drawing.Size(87, 18)
Me.Label6.TabIndex = 2
Me.Label6.Text = "Verwendung"
'Label4
Me.Label4.AutoSize = True
Me.Label4.Location = New System.Drawing.Point(472, 67)
Me.Label4.Name = "Label4"
Me.Label4.Size = New System.Drawing.Size(94, 18)
Me.Label4.TabIndex = 2
Me.Label4.Text = "Eigenschaften"
'Label23
Me.Label23.AutoSize = True
Me.Label23.Location = New System.Drawing.Point(27, 441)
Me.Label23.Name = "Label23"
Me.Label23.Size = New System.Drawing.Size(133, 18)
Me.Label23.TabIndex = 0
Me.Label23.Text = "Elastizitätsmodul [E]"
'Label20
Me.Label20.AutoSize = True
Me.Label20.Location = New System.Drawing.Point(27, 410)
Me.Label20.Name = "Label20"
Me.Label20.Size = New System.Drawing.Size(120, 18)
Me.Label20.TabIndex = 0
Me.Label20.Text = "Bruchdehnung [A]"
'Label22
Me.Label22.AutoSize = True
Me.Label22.Location = New System.Drawing.Point(255, 443)
Me.Label22.Name = "Label22"
Me.Label22.Size = New System.Drawing.Size(53, 18)
Me.Label22.TabIndex = 2
Me.Label22.Text = "N/mm²"
'Label19
Me.Label19.AutoSize = True
Me.Label19.Location = New System.Drawing.Point(255, 412)
Me.Label19.Name = "Label19"
Me.Label19.Size = New System.Drawing.Size(19, 18)
Me.Label19.TabIndex = 2
Me.Label19.Text = "%"
'Label8
Me.Label8.AutoSize = True
Me.Label8.Location = New System.Drawing.Point(27, 379)
Me.Label8.Name = "Label8"
Me.Label8.Size = New System.Drawing.Size(121, 18)
Me.Label8.TabIndex = 2
Me.Label8.Text = "Zugfestigkeit [Rm]"
'Label12
Me.Label12.AutoSize = True
Me.Label12.Location = New System.Drawing.Point(255, 380)
Me.Label12.Name = "Label12"
Me.Label12.Size = New System.Drawing.Size(53, 18)
Me.Label12.TabIndex = 2
Me.Label12.Text = "N/mm²"
'Label13
Me.Label13.AutoSize = True
Me.Label13.Location = New System.Drawing.Point(254, 318)
Me.Label13.Name = "Label13"
Me.Label13.Size = New System.Drawing.Size(21, 18)
Me.Label13.TabIndex = 2
Me.Label13.Text = "°C"
'Label11
Me.Label11.AutoSize = True
Me.Label11.Location = New System.Drawing.Point(255, 349)
Me.Label11.Name = "Label11"
Me.Label11.Size = New System.Drawing.Size(53, 18)
Me.Label11.TabIndex = 2
Me.Label11.Text = "N/mm²"
'Label7
Me.Label7.AutoSize = True
Me.Label7.Location = New System.Drawing.Point(27, 348)
Me.Label7.Name = "Label7"
Me.Label7.Size = New System.Drawing.Size(117, 18)
Me.Label7.TabIndex = 2
Me.Label7.Text = "Streckgrenze [Re]"
'Label5
Me.Label5.AutoSize = True
Me.Label5.Location = New System.Drawing.Point(27, 317)
Me.Label5.Name = "Label5"
Me.Label5.Size = New System.Drawing.Size(95, 18)
Me.Label5.TabIndex = 2
Me.Label5.Text = "Schmelzpunkt"
'Label14
Me.Label14.AutoSize = True
Me.Label14.Location = New System.Drawing.Point(27, 286)
Me.Label14.Name = "Label14"
Me.Label14.Size = New System.Drawing.Size(87, 18)
Me.Label14.TabIndex = 2
Me.Label14.Text = "Untergruppe"
'Label3
Me.Label3.AutoSize = True
Me.Label3.Location = New System.Drawing.Point(27, 255)
Me.Label3.Name = "Label3"
Me.Label3.Size = New System.Drawing.Size(54, 18)
Me.Label3.TabIndex = 2
Me.Label3.Text = "Gruppe"
'Label10
Me.Label10.AutoSize = True
Me.Label10.Location = New System.Drawing.Point(254, 227)
Me.Label10.Name = "Label10"
Me.Label10.Size = New System.Drawing.Size(54, 18)
Me.Label10.TabIndex = 2
Me.Label10.Text = "kg/dm³"
'Label2
Me.Label2.AutoSize = True
Me.Label2.Location = New System.Drawing.Point(27, 224)
Me.Label2.Name = "Label2"
Me.Label2.Size = New System.Drawing.Size(48, 18)
Me.Label2.TabIndex = 2
Me.Label2.Text = "Dichte"
'Label9
Me.Label9.AutoSize = True
Me.Label9.Location = New System.Drawing.Point(27, 193)
Me.Label9.Name = "Label9"
Me.Label9.Size = New System.Drawing.Size(43, 18)
Me.Label9.TabIndex = 2
Me.Label9.Text = "Norm"
'LBL_Suche
Me.LBL_Suche.AutoSize = True
Me.LBL_Suche.Location = New System.Drawing.Point(27, 68)
Me.LBL_Suche.Name = "LBL_Suche"
Me.LBL_Suche.Size = New System.Drawing.Size(112, 18)
Me.LBL_Suche.TabIndex = 0
Me.LBL_Suche.Text = "Suche Werkst.Nr."
'Label21
Me.Label21.AutoSize = True
Me.Label21.Location = New System.Drawing.Point(333, 134)
Me.Label21.Name = "Label21"
Me.Label21.Size = New System.Drawing.Size(29, 18)
Me.Label21.TabIndex = 0
Me.Label21.Text = "Typ"
'LBL_Werkstoff
Me.LBL_Werkstoff.AutoSize = True
Me.LBL_Werkstoff.Location = New System.Drawing.Point(27, 131)
Me.LBL_Werkstoff.Name = "LBL_Werkstoff"
Me.LBL_Werkstoff.Size = New System.Drawing.Size(68, 18)
Me.LBL_Werkstoff.TabIndex = 0
Me.LBL_Werkstoff.Text = "Werkstoff"
'Label1
Me.Label1.AutoSize = True
Me.Label1.Location = New System.Drawing.Point(27, 162)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(88, 18)
Me.Label1.TabIndex = 2
Me.Label1.Text = "Werkstoff Nr."
'LBL_Werkstoff1
Me.LBL_Werkstoff1.AutoSize = True
Me.LBL_Werkstoff1.Location = New System.Drawing.Point(27, 99)
Me.LBL_Werkstoff1.Name = "LBL_Werkstoff1"
Me.LBL_Werkstoff1.Size = New System.Drawing.Size(108, 18)
Me.LBL_Werkstoff1.TabIndex = 2
Me.LBL_Werkstoff1.Text = "Suche Werkstoff"
'TXT_Verwendung
Me.TXT_Verwendung.Location = New System.Drawing.Point(570, 352)
Me.TXT_Verwendung.Multiline = True
Me.TXT_Verwendung.Name = "TXT_Verwendung"
Me.TXT_Verwendung.ReadOnly = True
Me.TXT_Verwendung.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
Me.TXT_Verwendung.Size = New System.Drawing.Size(378, 131)
Me.TXT_Verwendung.TabIndex = 11
'TXT_E
Me.TXT_E.Location = New System.Drawing.Point(161, 441)
Me.TXT_E.MaxLength = 10
Me.TXT_E.Name = "TXT_E"
Me.TXT_E.ReadOnly = True
Me.TXT_E.Size = New System.Drawing.Size(87, 25)
Me.TXT_E.TabIndex = 9
Me.TXT_E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'TXT_A
Me.TXT_A.Location = New System.Drawing.Point(161, 410)
Me.TXT_A.MaxLength = 20
Me.TXT_A.Name = "TXT_A"
Me.TXT_A.ReadOnly = True
Me.TXT_A.Size = New System.Drawing.Size(87, 25)
Me.TXT_A.TabIndex = 8
Me.TXT_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'TXT_Eigenschaft
Me.TXT_Eigenschaft.Location = New System.Drawing.Point(570, 68)
Me.TXT_Eigenschaft.Multiline = True
Me.TXT_Eigenschaft.Name = "TXT_Eigenschaft"
Me.TXT_Eigenschaft.ReadOnly = True
Me.TXT_Eigenschaft.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
Me.TXT_Eigenschaft.Size = New System.Drawing.Size(378, 248)
Me.TXT_Eigenschaft.TabIndex = 10
'TXT_Rm
Me.TXT_Rm.Location = New System.Drawing.Point(161, 379)
Me.TXT_Rm.MaxLength = 20
Me.TXT_Rm.Name = "TXT_Rm"
Me.TXT_Rm.ReadOnly = True
Me.TXT_Rm.Size = New System.Drawing.Size(87, 25)
Me.TXT_Rm.TabIndex = 7
Me.TXT_Rm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'TXT_Re
Me.TXT_Re.Location = New System.Drawing.Point(161, 348)
Me.TXT_Re.MaxLength = 20
Me.TXT_Re.Name = "TXT_Re"
Me.TXT_Re.ReadOnly = True
Me.TXT_Re.Size = New System.Drawing.Size(87, 25)
Me.TXT_Re.TabIndex = 6
Me.TXT_Re.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'TXT_Grad
Me.TXT_Grad.Location = New System.Drawing.Point(161, 317)
Me.TXT_Grad.MaxLength = 10
Me.TXT_Grad.Name = "TXT_Grad"
Me.TXT_Grad.ReadOnly = True
Me.TXT_Grad.Size = New System.Drawing.Size(87, 25)
Me.TXT_Grad.TabIndex = 5
Me.TXT_Grad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'TXT_Gruppe2
Me.TXT_Gruppe2.Location = New System.Drawing.Point(161, 286)
Me.TXT_Gruppe2.Name = "TXT_Gruppe2"
Me.TXT_Gruppe2.ReadOnly = True
Me.TXT_Gruppe2.Size = New System.Drawing.Size(210, 25)
Me.TXT_Gruppe2.TabIndex = 4
'TXT_Gruppe
Me.TXT_Gruppe.Location = New System.Drawing.Point(161, 255)
Me.TXT_Gruppe.Name = "TXT_Gruppe"
Me.TXT_Gruppe.ReadOnly = True
Me.TXT_Gruppe.Size = New System.Drawing.Size(210, 25)
Me.TXT_Gruppe.TabIndex = 4
'TXT_Dichte
Me.TXT_Dichte.Location = New System.Drawing.Point(161, 224)
Me.TXT_Dichte.MaxLength = 6
Me.TXT_Dichte.Name = "TXT_Dichte"
Me.TXT_Dichte.ReadOnly = True
Me.TXT_Dichte.Size = New System.Drawing.Size(87, 25)
Me.TXT_Dichte.TabIndex = 3
Me.TXT_Dichte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'TXT_Suche_Werkstoff
Me.TXT_Suche_Werkstoff.Location = New System.Drawing.Point(161, 100)
Me.TXT_Suche_Werkstoff.MaxLength = 100
Me.TXT_Suche_Werkstoff.Name = "TXT_Suche_Werkstoff"
Me.TXT_Suche_Werkstoff.Size = New System.Drawing.Size(210, 25)
Me.TXT_Suche_Werkstoff.TabIndex = 1
Me.TXT_Suche_Werkstoff.TabStop = False
'TXT_Suche_Werk_Nr
Me.TXT_Suche_Werk_Nr.Location = New System.Drawing.Point(161, 68)
Me.TXT_Suche_Werk_Nr.MaxLength = 100
Me.TXT_Suche_Werk_Nr.Name = "TXT_Suche_Werk_Nr"
Me.TXT_Suche_Werk_Nr.Size = New System.Drawing.Size(210, 25)
Me.TXT_Suche_Werk_Nr.TabIndex = 1
Me.TXT_Suche_Werk_Nr.TabStop = False
'TXT_Norm
Me.TXT_Norm.Location = New System.Drawing.Point(161, 193)
Me.TXT_Norm.MaxLength = 20
Me.TXT_Norm.Name = "TXT_Norm"
Me.TXT_Norm.ReadOnly = True
Me.TXT_Norm.Size = New System.Drawing.Size(147, 25)
Me.TXT_Norm.TabIndex = 2
'TXT_Werkstoff
Me.TXT_Werkstoff.Location = New System.Drawing.Point(161, 131)
Me.TXT_Werkstoff.MaxLength = 100
Me.TXT_Werkstoff.Name = "TXT_Werkstoff"
Me.TXT_Werkstoff.ReadOnly = True
Me.TXT_Werkstoff.Size = New System.Drawing.Size(147, 25)
Me.TXT_Werkstoff.TabIndex = 1
Me.TXT_Werkstoff.TabStop = False
'TXT_WerkstoffNr
Me.TXT_WerkstoffNr.Location = New System.Drawing.Point(161, 162)
Me.TXT_WerkstoffNr.MaxLength = 15
Me.TXT_WerkstoffNr.Name = "TXT_WerkstoffNr"
Me.TXT_WerkstoffNr.ReadOnly = True
Me.TXT_WerkstoffNr.Size = New System.Drawing.Size(147, 25)
Me.TXT_WerkstoffNr.TabIndex = 1
'BTM_WerkNr
Me.BTM_WerkNr.BackgroundImage = My.Resources.Resources.info
Me.BTM_WerkNr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
Me.BTM_WerkNr.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_WerkNr.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_WerkNr.Location = New System.Drawing.Point(377, 67)
Me.BTM_WerkNr.Name = "BTM_WerkNr"
Me.BTM_WerkNr.Size = New System.Drawing.Size(25, 25)
Me.BTM_WerkNr.TabIndex = 0
Me.BTM_WerkNr.TabStop = False
Me.BTM_WerkNr.UseVisualStyleBackColor = True
'BTM_Info1
Me.BTM_Info1.BackgroundImage = My.Resources.Resources.info
Me.BTM_Info1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
Me.BTM_Info1.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Info1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_Info1.Location = New System.Drawing.Point(377, 255)
Me.BTM_Info1.Name = "BTM_Info1"
Me.BTM_Info1.Size = New System.Drawing.Size(25, 25)
Me.BTM_Info1.TabIndex = 0
Me.BTM_Info1.TabStop = False
Me.BTM_Info1.UseVisualStyleBackColor = True
'BTM_Info2
Me.BTM_Info2.BackgroundImage = My.Resources.Resources.info
Me.BTM_Info2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
Me.BTM_Info2.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Info2.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_Info2.Location = New System.Drawing.Point(377, 286)
Me.BTM_Info2.Name = "BTM_Info2"
Me.BTM_Info2.Size = New System.Drawing.Size(25, 25)
Me.BTM_Info2.TabIndex = 0
Me.BTM_Info2.TabStop = False
Me.BTM_Info2.UseVisualStyleBackColor = True
'TP_Bleche
Me.TP_Bleche.Controls.Add(Me.BTM_Biegen)
Me.TP_Bleche.Controls.Add(Me.TXT_Blechdicke)
Me.TP_Bleche.Controls.Add(Me.TXT_Info_Blechart)
Me.TP_Bleche.Controls.Add(Me.CBO_Blechart)
Me.TP_Bleche.Controls.Add(Me.Label16)
Me.TP_Bleche.Controls.Add(Me.Label18)
Me.TP_Bleche.Controls.Add(Me.Label17)
Me.TP_Bleche.Controls.Add(Me.Label15)
Me.TP_Bleche.Location = New System.Drawing.Point(4, 27)
Me.TP_Bleche.Name = "TP_Bleche"
Me.TP_Bleche.Padding = New System.Windows.Forms.Padding(3)
Me.TP_Bleche.Size = New System.Drawing.Size(1082, 622)
Me.TP_Bleche.TabIndex = 2
Me.TP_Bleche.Text = "Bleche"
Me.TP_Bleche.UseVisualStyleBackColor = True
'BTM_Biegen
Me.BTM_Biegen.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_Biegen.Location = New System.Drawing.Point(14, 456)
Me.BTM_Biegen.Name = "BTM_Biegen"
Me.BTM_Biegen.Size = New System.Drawing.Size(117, 42)
Me.BTM_Biegen.TabIndex = 2
Me.BTM_Biegen.Text = "Biegeumformen"
Me.BTM_Biegen.UseVisualStyleBackColor = True
'TXT_Blechdicke
Me.TXT_Blechdicke.Location = New System.Drawing.Point(14, 330)
Me.TXT_Blechdicke.Multiline = True
Me.TXT_Blechdicke.Name = "TXT_Blechdicke"
Me.TXT_Blechdicke.ReadOnly = True
Me.TXT_Blechdicke.Size = New System.Drawing.Size(217, 29)
Me.TXT_Blechdicke.TabIndex = 0
Me.TXT_Blechdicke.TabStop = False
'TXT_Info_Blechart
Me.TXT_Info_Blechart.Location = New System.Drawing.Point(268, 265)
Me.TXT_Info_Blechart.Multiline = True
Me.TXT_Info_Blechart.Name = "TXT_Info_Blechart"
Me.TXT_Info_Blechart.ReadOnly = True
Me.TXT_Info_Blechart.Size = New System.Drawing.Size(585, 170)
Me.TXT_Info_Blechart.TabIndex = 0
Me.TXT_Info_Blechart.TabStop = False
'CBO_Blechart
Me.CBO_Blechart.FormattingEnabled = True
Me.CBO_Blechart.Location = New System.Drawing.Point(14, 265)
Me.CBO_Blechart.Name = "CBO_Blechart"
Me.CBO_Blechart.Size = New System.Drawing.Size(217, 26)
Me.CBO_Blechart.TabIndex = 1
'Label16
Me.Label16.AutoSize = True
Me.Label16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label16.Location = New System.Drawing.Point(15, 65)
Me.Label16.Name = "Label16"
Me.Label16.Size = New System.Drawing.Size(614, 133)
Me.Label16.TabIndex = 0
Me.Label16.Text = resources.GetString("Label16.Text")
'Label18
Me.Label18.AutoSize = True
Me.Label18.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label18.Location = New System.Drawing.Point(14, 243)
Me.Label18.Name = "Label18"
Me.Label18.Size = New System.Drawing.Size(63, 19)
Me.Label18.TabIndex = 0
Me.Label18.Text = "Blechart"
'Label17
Me.Label17.AutoSize = True
Me.Label17.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label17.Location = New System.Drawing.Point(14, 308)
Me.Label17.Name = "Label17"
Me.Label17.Size = New System.Drawing.Size(78, 19)
Me.Label17.TabIndex = 0
Me.Label17.Text = "Blechdicke"
'Label15
Me.Label15.AutoSize = True
Me.Label15.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label15.Location = New System.Drawing.Point(14, 30)
Me.Label15.Name = "Label15"
Me.Label15.Size = New System.Drawing.Size(89, 19)
Me.Label15.TabIndex = 0
Me.Label15.Text = "Stahlbleche"
'TP_Profile
Me.TP_Profile.Controls.Add(Me.Button19)
Me.TP_Profile.Controls.Add(Me.Button13)
Me.TP_Profile.Controls.Add(Me.Button7)
Me.TP_Profile.Controls.Add(Me.Button18)
Me.TP_Profile.Controls.Add(Me.Button12)
Me.TP_Profile.Controls.Add(Me.Button6)
Me.TP_Profile.Controls.Add(Me.Button17)
Me.TP_Profile.Controls.Add(Me.Button11)
Me.TP_Profile.Controls.Add(Me.Button5)
Me.TP_Profile.Controls.Add(Me.Button16)
Me.TP_Profile.Controls.Add(Me.Button10)
Me.TP_Profile.Controls.Add(Me.Button4)
Me.TP_Profile.Controls.Add(Me.Button15)
Me.TP_Profile.Controls.Add(Me.Button9)
Me.TP_Profile.Controls.Add(Me.Button2)
Me.TP_Profile.Controls.Add(Me.Button14)
Me.TP_Profile.Controls.Add(Me.Button8)
Me.TP_Profile.Controls.Add(Me.Button1)
Me.TP_Profile.Location = New System.Drawing.Point(4, 27)
Me.TP_Profile.Name = "TP_Profile"
Me.TP_Profile.Padding = New System.Windows.Forms.Padding(3)
Me.TP_Profile.Size = New System.Drawing.Size(1082, 622)
Me.TP_Profile.TabIndex = 5
Me.TP_Profile.Text = "Stahlprofile"
Me.TP_Profile.UseVisualStyleBackColor = True
'Button19
Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button19.Enabled = False
Me.Button19.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button19.Location = New System.Drawing.Point(496, 277)
Me.Button19.Name = "Button19"
Me.Button19.Size = New System.Drawing.Size(90, 100)
Me.Button19.TabIndex = 0
Me.Button19.Text = "Rundstahl"
Me.Button19.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button19.UseVisualStyleBackColor = True
'Button13
Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button13.Enabled = False
Me.Button13.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button13.Location = New System.Drawing.Point(496, 147)
Me.Button13.Name = "Button13"
Me.Button13.Size = New System.Drawing.Size(90, 100)
Me.Button13.TabIndex = 0
Me.Button13.Text = "Rundstahl"
Me.Button13.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button13.UseVisualStyleBackColor = True
'Button7
Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button7.Enabled = False
Me.Button7.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button7.Location = New System.Drawing.Point(496, 18)
Me.Button7.Name = "Button7"
Me.Button7.Size = New System.Drawing.Size(90, 100)
Me.Button7.TabIndex = 0
Me.Button7.Text = "Hohlprofil"
Me.Button7.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button7.UseVisualStyleBackColor = True
'Button18
Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button18.Enabled = False
Me.Button18.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button18.Location = New System.Drawing.Point(400, 277)
Me.Button18.Name = "Button18"
Me.Button18.Size = New System.Drawing.Size(90, 100)
Me.Button18.TabIndex = 0
Me.Button18.Text = "Rundstahl"
Me.Button18.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button18.UseVisualStyleBackColor = True
'Button12
Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button12.Enabled = False
Me.Button12.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button12.Location = New System.Drawing.Point(400, 147)
Me.Button12.Name = "Button12"
Me.Button12.Size = New System.Drawing.Size(90, 100)
Me.Button12.TabIndex = 0
Me.Button12.Text = "Rundstahl"
Me.Button12.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button12.UseVisualStyleBackColor = True
'Button6
Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button6.Enabled = False
Me.Button6.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button6.Location = New System.Drawing.Point(400, 18)
Me.Button6.Name = "Button6"
Me.Button6.Size = New System.Drawing.Size(90, 100)
Me.Button6.TabIndex = 0
Me.Button6.Text = "Hohlprofil"
Me.Button6.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button6.UseVisualStyleBackColor = True
'Button17
Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button17.Enabled = False
Me.Button17.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button17.Location = New System.Drawing.Point(304, 277)
Me.Button17.Name = "Button17"
Me.Button17.Size = New System.Drawing.Size(90, 100)
Me.Button17.TabIndex = 0
Me.Button17.Text = "Rundstahl"
Me.Button17.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button17.UseVisualStyleBackColor = True
'Button11
Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button11.Enabled = False
Me.Button11.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button11.Location = New System.Drawing.Point(304, 147)
Me.Button11.Name = "Button11"
Me.Button11.Size = New System.Drawing.Size(90, 100)
Me.Button11.TabIndex = 0
Me.Button11.Text = "Rundstahl"
Me.Button11.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button11.UseVisualStyleBackColor = True
'Button5
Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button5.Enabled = False
Me.Button5.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button5.Location = New System.Drawing.Point(304, 18)
Me.Button5.Name = "Button5"
Me.Button5.Size = New System.Drawing.Size(90, 100)
Me.Button5.TabIndex = 0
Me.Button5.Text = "Flachstahl"
Me.Button5.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button5.UseVisualStyleBackColor = True
'Button16
Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button16.Enabled = False
Me.Button16.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button16.Location = New System.Drawing.Point(208, 277)
Me.Button16.Name = "Button16"
Me.Button16.Size = New System.Drawing.Size(90, 100)
Me.Button16.TabIndex = 0
Me.Button16.Text = "Rundstahl"
Me.Button16.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button16.UseVisualStyleBackColor = True
'Button10
Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button10.Enabled = False
Me.Button10.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button10.Location = New System.Drawing.Point(208, 147)
Me.Button10.Name = "Button10"
Me.Button10.Size = New System.Drawing.Size(90, 100)
Me.Button10.TabIndex = 0
Me.Button10.Text = "Rundstahl"
Me.Button10.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button10.UseVisualStyleBackColor = True
'Button4
Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button4.Enabled = False
Me.Button4.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button4.Location = New System.Drawing.Point(208, 18)
Me.Button4.Name = "Button4"
Me.Button4.Size = New System.Drawing.Size(90, 100)
Me.Button4.TabIndex = 0
Me.Button4.Text = "Sechskantstahl"
Me.Button4.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button4.UseVisualStyleBackColor = True
'Button15
Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button15.Enabled = False
Me.Button15.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button15.Location = New System.Drawing.Point(112, 277)
Me.Button15.Name = "Button15"
Me.Button15.Size = New System.Drawing.Size(90, 100)
Me.Button15.TabIndex = 0
Me.Button15.Text = "Rundstahl"
Me.Button15.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button15.UseVisualStyleBackColor = True
'Button9
Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button9.Enabled = False
Me.Button9.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button9.Location = New System.Drawing.Point(112, 147)
Me.Button9.Name = "Button9"
Me.Button9.Size = New System.Drawing.Size(90, 100)
Me.Button9.TabIndex = 0
Me.Button9.Text = "Rundstahl"
Me.Button9.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button9.UseVisualStyleBackColor = True
'Button2
Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button2.Enabled = False
Me.Button2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button2.Location = New System.Drawing.Point(112, 18)
Me.Button2.Name = "Button2"
Me.Button2.Size = New System.Drawing.Size(90, 100)
Me.Button2.TabIndex = 0
Me.Button2.Text = "Vierkantstahl"
Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button2.UseVisualStyleBackColor = True
'Button14
Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button14.Enabled = False
Me.Button14.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button14.Location = New System.Drawing.Point(16, 277)
Me.Button14.Name = "Button14"
Me.Button14.Size = New System.Drawing.Size(90, 100)
Me.Button14.TabIndex = 0
Me.Button14.Text = "Rundstahl"
Me.Button14.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button14.UseVisualStyleBackColor = True
'Button8
Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button8.Enabled = False
Me.Button8.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button8.Location = New System.Drawing.Point(16, 147)
Me.Button8.Name = "Button8"
Me.Button8.Size = New System.Drawing.Size(90, 100)
Me.Button8.TabIndex = 0
Me.Button8.Text = "Rundstahl"
Me.Button8.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button8.UseVisualStyleBackColor = True
'Button1
Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button1.Enabled = False
Me.Button1.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button1.Location = New System.Drawing.Point(16, 18)
Me.Button1.Name = "Button1"
Me.Button1.Size = New System.Drawing.Size(90, 100)
Me.Button1.TabIndex = 0
Me.Button1.Text = "Rundstahl"
Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.Button1.UseVisualStyleBackColor = True
'TP_Elektrotechnik
Me.TP_Elektrotechnik.Controls.Add(Me.BTM_Motoren)
Me.TP_Elektrotechnik.Location = New System.Drawing.Point(4, 27)
Me.TP_Elektrotechnik.Name = "TP_Elektrotechnik"
Me.TP_Elektrotechnik.Padding = New System.Windows.Forms.Padding(3)
Me.TP_Elektrotechnik.Size = New System.Drawing.Size(1082, 622)
Me.TP_Elektrotechnik.TabIndex = 3
Me.TP_Elektrotechnik.Text = "Elektrotechnik"
Me.TP_Elektrotechnik.UseVisualStyleBackColor = True
'BTM_Motoren
Me.BTM_Motoren.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Motoren.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_Motoren.Location = New System.Drawing.Point(18, 23)
Me.BTM_Motoren.Name = "BTM_Motoren"
Me.BTM_Motoren.Size = New System.Drawing.Size(85, 40)
Me.BTM_Motoren.TabIndex = 1
Me.BTM_Motoren.Text = "Motoren"
Me.BTM_Motoren.UseVisualStyleBackColor = True
'TP_Berechnungen
Me.TP_Berechnungen.Controls.Add(Me.BTM_Berechnung_Biegen)
Me.TP_Berechnungen.Controls.Add(Me.BTM_Berechnung_Gewichtskraft)
Me.TP_Berechnungen.Controls.Add(Me.BTM_Berechnung_Dichte)
Me.TP_Berechnungen.Controls.Add(Me.BTM_Berechnung_Reibung)
Me.TP_Berechnungen.Controls.Add(Me.BTM_Berechnung_Motor)
Me.TP_Berechnungen.Location = New System.Drawing.Point(4, 27)
Me.TP_Berechnungen.Name = "TP_Berechnungen"
Me.TP_Berechnungen.Padding = New System.Windows.Forms.Padding(3)
Me.TP_Berechnungen.Size = New System.Drawing.Size(1082, 622)
Me.TP_Berechnungen.TabIndex = 4
Me.TP_Berechnungen.Text = "Berechnungen"
Me.TP_Berechnungen.UseVisualStyleBackColor = True
'BTM_Berechnung_Biegen
Me.BTM_Berechnung_Biegen.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Berechnung_Biegen.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_Berechnung_Biegen.Location = New System.Drawing.Point(240, 23)
Me.BTM_Berechnung_Biegen.Name = "BTM_Berechnung_Biegen"
Me.BTM_Berechnung_Biegen.Size = New System.Drawing.Size(120, 40)
Me.BTM_Berechnung_Biegen.TabIndex = 3
Me.BTM_Berechnung_Biegen.Text = "Biegeumformen"
Me.BTM_Berechnung_Biegen.UseVisualStyleBackColor = True
'BTM_Berechnung_Gewichtskraft
Me.BTM_Berechnung_Gewichtskraft.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Berechnung_Gewichtskraft.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_Berechnung_Gewichtskraft.Location = New System.Drawing.Point(129, 115)
Me.BTM_Berechnung_Gewichtskraft.Name = "BTM_Berechnung_Gewichtskraft"
Me.BTM_Berechnung_Gewichtskraft.Size = New System.Drawing.Size(105, 40)
Me.BTM_Berechnung_Gewichtskraft.TabIndex = 0
Me.BTM_Berechnung_Gewichtskraft.TabStop = False
Me.BTM_Berechnung_Gewichtskraft.Text = "Gewichtskraft"
Me.BTM_Berechnung_Gewichtskraft.UseVisualStyleBackColor = True
'BTM_Berechnung_Dichte
Me.BTM_Berechnung_Dichte.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Berechnung_Dichte.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_Berechnung_Dichte.Location = New System.Drawing.Point(129, 69)
Me.BTM_Berechnung_Dichte.Name = "BTM_Berechnung_Dichte"
Me.BTM_Berechnung_Dichte.Size = New System.Drawing.Size(105, 40)
Me.BTM_Berechnung_Dichte.TabIndex = 0
Me.BTM_Berechnung_Dichte.TabStop = False
Me.BTM_Berechnung_Dichte.Text = "Dichte"
Me.BTM_Berechnung_Dichte.UseVisualStyleBackColor = True
'BTM_Berechnung_Reibung
Me.BTM_Berechnung_Reibung.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Berechnung_Reibung.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_Berechnung_Reibung.Location = New System.Drawing.Point(129, 23)
Me.BTM_Berechnung_Reibung.Name = "BTM_Berechnung_Reibung"
Me.BTM_Berechnung_Reibung.Size = New System.Drawing.Size(105, 40)
Me.BTM_Berechnung_Reibung.TabIndex = 2
Me.BTM_Berechnung_Reibung.Text = "Reibung"
Me.BTM_Berechnung_Reibung.UseVisualStyleBackColor = True
'BTM_Berechnung_Motor
Me.BTM_Berechnung_Motor.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Berechnung_Motor.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BTM_Berechnung_Motor.Location = New System.Drawing.Point(18, 23)
Me.BTM_Berechnung_Motor.Name = "BTM_Berechnung_Motor"
Me.BTM_Berechnung_Motor.Size = New System.Drawing.Size(105, 40)
Me.BTM_Berechnung_Motor.TabIndex = 1
Me.BTM_Berechnung_Motor.Text = "Motoren"
Me.BTM_Berechnung_Motor.UseVisualStyleBackColor = True
'TP_Normen
Me.TP_Normen.Controls.Add(Me.CBO_Ausgabe)
Me.TP_Normen.Controls.Add(Me.TXT_Norm_KZ)
Me.TP_Normen.Controls.Add(Me.RB_ISO)
Me.TP_Normen.Controls.Add(Me.RB_EN)
Me.TP_Normen.Controls.Add(Me.RB_DIN)
Me.TP_Normen.Controls.Add(Me.TXT_NormDateiName)
Me.TP_Normen.Controls.Add(Me.BTM_PDF_Anhang)
Me.TP_Normen.Controls.Add(Me.Label41)
Me.TP_Normen.Controls.Add(Me.WB1)
Me.TP_Normen.Controls.Add(Me.BTM_Normen_Save2)
Me.TP_Normen.Controls.Add(Me.BTM_Normen_Save1)
Me.TP_Normen.Controls.Add(Me.BTM_Neue_Norm)
Me.TP_Normen.Controls.Add(Me.BTM_Vollansicht)
Me.TP_Normen.Controls.Add(Me.BTM_Normen_Cancel2)
Me.TP_Normen.Controls.Add(Me.BTM_Normen_Cancel1)
Me.TP_Normen.Controls.Add(Me.BTM_Normen_Change)
Me.TP_Normen.Controls.Add(Me.TXT_PDF_Pfad)
Me.TP_Normen.Controls.Add(Me.TXT_ID_Normen)
Me.TP_Normen.Controls.Add(Me.Label27)
Me.TP_Normen.Controls.Add(Me.Label26)
Me.TP_Normen.Controls.Add(Me.Label25)
Me.TP_Normen.Controls.Add(Me.TXT_Ersatz)
Me.TP_Normen.Controls.Add(Me.Label29)
Me.TP_Normen.Controls.Add(Me.Label28)
Me.TP_Normen.Controls.Add(Me.Label24)
Me.TP_Normen.Controls.Add(Me.TXT_Ersetzt)
Me.TP_Normen.Controls.Add(Me.TXT_Ausgabe)
Me.TP_Normen.Controls.Add(Me.TXT_Status)
Me.TP_Normen.Controls.Add(Me.TXT_Thema)
Me.TP_Normen.Controls.Add(Me.TXT_Suche_Norm_ISO)
Me.TP_Normen.Controls.Add(Me.TXT_Suche_Norm_EN)
Me.TP_Normen.Controls.Add(Me.TXT_Suche_Norm)
Me.TP_Normen.Location = New System.Drawing.Point(4, 27)
Me.TP_Normen.Name = "TP_Normen"
Me.TP_Normen.Padding = New System.Windows.Forms.Padding(3)
Me.TP_Normen.Size = New System.Drawing.Size(1082, 622)
Me.TP_Normen.TabIndex = 6
Me.TP_Normen.Text = "Normen"
Me.TP_Normen.UseVisualStyleBackColor = True
'CBO_Ausgabe
Me.CBO_Ausgabe.Cursor = System.Windows.Forms.Cursors.Hand
Me.CBO_Ausgabe.Enabled = False
Me.CBO_Ausgabe.FormattingEnabled = True
Me.CBO_Ausgabe.Location = New System.Drawing.Point(782, 40)
Me.CBO_Ausgabe.Name = "CBO_Ausgabe"
Me.CBO_Ausgabe.Size = New System.Drawing.Size(124, 26)
Me.CBO_Ausgabe.Sorted = True
Me.CBO_Ausgabe.TabIndex = 10
'TXT_Norm_KZ
Me.TXT_Norm_KZ.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Norm_KZ.Location = New System.Drawing.Point(17, 125)
Me.TXT_Norm_KZ.Name = "TXT_Norm_KZ"
Me.TXT_Norm_KZ.ReadOnly = True
Me.TXT_Norm_KZ.Size = New System.Drawing.Size(78, 25)
Me.TXT_Norm_KZ.TabIndex = 0
Me.TXT_Norm_KZ.TabStop = False
Me.TXT_Norm_KZ.Visible = False
'RB_ISO
Me.RB_ISO.AutoSize = True
Me.RB_ISO.Cursor = System.Windows.Forms.Cursors.Hand
Me.RB_ISO.Location = New System.Drawing.Point(17, 97)
Me.RB_ISO.Name = "RB_ISO"
Me.RB_ISO.Size = New System.Drawing.Size(93, 22)
Me.RB_ISO.TabIndex = 0
Me.RB_ISO.Text = "DIN EN ISO"
Me.RB_ISO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
Me.RB_ISO.UseVisualStyleBackColor = True
'RB_EN
Me.RB_EN.AutoSize = True
Me.RB_EN.Cursor = System.Windows.Forms.Cursors.Hand
Me.RB_EN.Location = New System.Drawing.Point(17, 69)
Me.RB_EN.Name = "RB_EN"
Me.RB_EN.Size = New System.Drawing.Size(93, 22)
Me.RB_EN.TabIndex = 0
Me.RB_EN.Text = "        DIN EN"
Me.RB_EN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
Me.RB_EN.UseVisualStyleBackColor = True
'RB_DIN
Me.RB_DIN.AutoSize = True
Me.RB_DIN.Checked = True
Me.RB_DIN.Cursor = System.Windows.Forms.Cursors.Hand
Me.RB_DIN.Location = New System.Drawing.Point(17, 41)
Me.RB_DIN.Name = "RB_DIN"
Me.RB_DIN.Size = New System.Drawing.Size(91, 22)
Me.RB_DIN.TabIndex = 0
Me.RB_DIN.TabStop = True
Me.RB_DIN.Text = "              DIN"
Me.RB_DIN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
Me.RB_DIN.UseVisualStyleBackColor = True
'TXT_NormDateiName
Me.TXT_NormDateiName.Location = New System.Drawing.Point(293, 380)
Me.TXT_NormDateiName.Name = "TXT_NormDateiName"
Me.TXT_NormDateiName.ReadOnly = True
Me.TXT_NormDateiName.Size = New System.Drawing.Size(296, 25)
Me.TXT_NormDateiName.TabIndex = 0
Me.TXT_NormDateiName.TabStop = False
Me.TXT_NormDateiName.Visible = False
'BTM_PDF_Anhang
Me.BTM_PDF_Anhang.Location = New System.Drawing.Point(607, 349)
Me.BTM_PDF_Anhang.Name = "BTM_PDF_Anhang"
Me.BTM_PDF_Anhang.Size = New System.Drawing.Size(88, 56)
Me.BTM_PDF_Anhang.TabIndex = 9
Me.BTM_PDF_Anhang.Text = "PDF anhängen"
Me.BTM_PDF_Anhang.UseVisualStyleBackColor = True
Me.BTM_PDF_Anhang.Visible = False
'Label41
Me.Label41.AutoSize = True
Me.Label41.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label41.Location = New System.Drawing.Point(754, 178)
Me.Label41.Name = "Label41"
Me.Label41.Size = New System.Drawing.Size(64, 18)
Me.Label41.TabIndex = 5
Me.Label41.Text = "Vorschau"
'WB1
Me.WB1.AllowWebBrowserDrop = False
Me.WB1.Location = New System.Drawing.Point(757, 203)
Me.WB1.MinimumSize = New System.Drawing.Size(20, 20)
Me.WB1.Name = "WB1"
Me.WB1.Size = New System.Drawing.Size(306, 402)
Me.WB1.TabIndex = 0
'BTM_Normen_Save2
Me.BTM_Normen_Save2.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Normen_Save2.Location = New System.Drawing.Point(417, 284)
Me.BTM_Normen_Save2.Name = "BTM_Normen_Save2"
Me.BTM_Normen_Save2.Size = New System.Drawing.Size(83, 50)
Me.BTM_Normen_Save2.TabIndex = 7
Me.BTM_Normen_Save2.Text = "speichern"
Me.BTM_Normen_Save2.UseVisualStyleBackColor = True
Me.BTM_Normen_Save2.Visible = False
'BTM_Normen_Save1
Me.BTM_Normen_Save1.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Normen_Save1.Location = New System.Drawing.Point(114, 284)
Me.BTM_Normen_Save1.Name = "BTM_Normen_Save1"
Me.BTM_Normen_Save1.Size = New System.Drawing.Size(83, 50)
Me.BTM_Normen_Save1.TabIndex = 4
Me.BTM_Normen_Save1.Text = "Änderung speichern"
Me.BTM_Normen_Save1.UseVisualStyleBackColor = True
Me.BTM_Normen_Save1.Visible = False
'BTM_Neue_Norm
Me.BTM_Neue_Norm.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Neue_Norm.Location = New System.Drawing.Point(417, 244)
Me.BTM_Neue_Norm.Name = "BTM_Neue_Norm"
Me.BTM_Neue_Norm.Size = New System.Drawing.Size(172, 34)
Me.BTM_Neue_Norm.TabIndex = 8
Me.BTM_Neue_Norm.Text = "neue Norm anlegen"
Me.BTM_Neue_Norm.UseVisualStyleBackColor = True
'BTM_Vollansicht
Me.BTM_Vollansicht.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Vollansicht.Enabled = False
Me.BTM_Vollansicht.Location = New System.Drawing.Point(841, 163)
Me.BTM_Vollansicht.Name = "BTM_Vollansicht"
Me.BTM_Vollansicht.Size = New System.Drawing.Size(103, 34)
Me.BTM_Vollansicht.TabIndex = 0
Me.BTM_Vollansicht.TabStop = False
Me.BTM_Vollansicht.Text = "Vollansicht"
Me.BTM_Vollansicht.UseVisualStyleBackColor = True
'BTM_Normen_Cancel2
Me.BTM_Normen_Cancel2.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Normen_Cancel2.Location = New System.Drawing.Point(506, 284)
Me.BTM_Normen_Cancel2.Name = "BTM_Normen_Cancel2"
Me.BTM_Normen_Cancel2.Size = New System.Drawing.Size(83, 50)
Me.BTM_Normen_Cancel2.TabIndex = 8
Me.BTM_Normen_Cancel2.Text = "verwerfen"
Me.BTM_Normen_Cancel2.UseVisualStyleBackColor = True
Me.BTM_Normen_Cancel2.Visible = False
'BTM_Normen_Cancel1
Me.BTM_Normen_Cancel1.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Normen_Cancel1.Location = New System.Drawing.Point(203, 284)
Me.BTM_Normen_Cancel1.Name = "BTM_Normen_Cancel1"
Me.BTM_Normen_Cancel1.Size = New System.Drawing.Size(83, 50)
Me.BTM_Normen_Cancel1.TabIndex = 4
Me.BTM_Normen_Cancel1.Text = "verwerfen"
Me.BTM_Normen_Cancel1.UseVisualStyleBackColor = True
Me.BTM_Normen_Cancel1.Visible = False
'BTM_Normen_Change
Me.BTM_Normen_Change.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Normen_Change.Enabled = False
Me.BTM_Normen_Change.Location = New System.Drawing.Point(114, 244)
Me.BTM_Normen_Change.Name = "BTM_Normen_Change"
Me.BTM_Normen_Change.Size = New System.Drawing.Size(172, 34)
Me.BTM_Normen_Change.TabIndex = 7
Me.BTM_Normen_Change.Text = "ändern"
Me.BTM_Normen_Change.UseVisualStyleBackColor = True
'TXT_PDF_Pfad
Me.TXT_PDF_Pfad.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_PDF_Pfad.Location = New System.Drawing.Point(114, 349)
Me.TXT_PDF_Pfad.MaxLength = 5
Me.TXT_PDF_Pfad.Name = "TXT_PDF_Pfad"
Me.TXT_PDF_Pfad.ReadOnly = True
Me.TXT_PDF_Pfad.Size = New System.Drawing.Size(475, 25)
Me.TXT_PDF_Pfad.TabIndex = 0
Me.TXT_PDF_Pfad.TabStop = False
'TXT_ID_Normen
Me.TXT_ID_Normen.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_ID_Normen.Location = New System.Drawing.Point(114, 380)
Me.TXT_ID_Normen.MaxLength = 5
Me.TXT_ID_Normen.Name = "TXT_ID_Normen"
Me.TXT_ID_Normen.ReadOnly = True
Me.TXT_ID_Normen.Size = New System.Drawing.Size(48, 25)
Me.TXT_ID_Normen.TabIndex = 0
Me.TXT_ID_Normen.TabStop = False
Me.TXT_ID_Normen.Visible = False
'Label27
Me.Label27.AutoSize = True
Me.Label27.Location = New System.Drawing.Point(913, 21)
Me.Label27.Name = "Label27"
Me.Label27.Size = New System.Drawing.Size(65, 18)
Me.Label27.TabIndex = 1
Me.Label27.Text = "Ersatz für"
'Label26
Me.Label26.AutoSize = True
Me.Label26.Location = New System.Drawing.Point(782, 21)
Me.Label26.Name = "Label26"
Me.Label26.Size = New System.Drawing.Size(61, 18)
Me.Label26.TabIndex = 1
Me.Label26.Text = "Ausgabe"
'Label25
Me.Label25.AutoSize = True
Me.Label25.Location = New System.Drawing.Point(253, 21)
Me.Label25.Name = "Label25"
Me.Label25.Size = New System.Drawing.Size(50, 18)
Me.Label25.TabIndex = 1
Me.Label25.Text = "Thema"
'TXT_Ersatz
Me.TXT_Ersatz.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Ersatz.Location = New System.Drawing.Point(913, 40)
Me.TXT_Ersatz.MaxLength = 25
Me.TXT_Ersatz.Name = "TXT_Ersatz"
Me.TXT_Ersatz.ReadOnly = True
Me.TXT_Ersatz.Size = New System.Drawing.Size(125, 25)
Me.TXT_Ersatz.TabIndex = 4
'Label29
Me.Label29.AutoSize = True
Me.Label29.Location = New System.Drawing.Point(325, 144)
Me.Label29.Name = "Label29"
Me.Label29.Size = New System.Drawing.Size(88, 18)
Me.Label29.TabIndex = 1
Me.Label29.Text = "Ersetzt durch"
'Label28
Me.Label28.AutoSize = True
Me.Label28.Location = New System.Drawing.Point(114, 144)
Me.Label28.Name = "Label28"
Me.Label28.Size = New System.Drawing.Size(46, 18)
Me.Label28.TabIndex = 1
Me.Label28.Text = "Status"
'Label24
Me.Label24.AutoSize = True
Me.Label24.Location = New System.Drawing.Point(114, 21)
Me.Label24.Name = "Label24"
Me.Label24.Size = New System.Drawing.Size(43, 18)
Me.Label24.TabIndex = 1
Me.Label24.Text = "Norm"
'TXT_Ersetzt
Me.TXT_Ersetzt.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Ersetzt.Location = New System.Drawing.Point(325, 163)
Me.TXT_Ersetzt.MaxLength = 35
Me.TXT_Ersetzt.Name = "TXT_Ersetzt"
Me.TXT_Ersetzt.ReadOnly = True
Me.TXT_Ersetzt.Size = New System.Drawing.Size(264, 25)
Me.TXT_Ersetzt.TabIndex = 6
'TXT_Ausgabe
Me.TXT_Ausgabe.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Ausgabe.Location = New System.Drawing.Point(782, 77)
Me.TXT_Ausgabe.MaxLength = 15
Me.TXT_Ausgabe.Name = "TXT_Ausgabe"
Me.TXT_Ausgabe.ReadOnly = True
Me.TXT_Ausgabe.Size = New System.Drawing.Size(125, 25)
Me.TXT_Ausgabe.TabIndex = 3
Me.TXT_Ausgabe.Visible = False
'TXT_Status
Me.TXT_Status.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Status.Location = New System.Drawing.Point(114, 163)
Me.TXT_Status.MaxLength = 25
Me.TXT_Status.Name = "TXT_Status"
Me.TXT_Status.ReadOnly = True
Me.TXT_Status.Size = New System.Drawing.Size(191, 25)
Me.TXT_Status.TabIndex = 5
'TXT_Thema
Me.TXT_Thema.Location = New System.Drawing.Point(232, 40)
Me.TXT_Thema.MaxLength = 100
Me.TXT_Thema.Multiline = True
Me.TXT_Thema.Name = "TXT_Thema"
Me.TXT_Thema.ReadOnly = True
Me.TXT_Thema.Size = New System.Drawing.Size(544, 62)
Me.TXT_Thema.TabIndex = 2
'TXT_Suche_Norm_ISO
Me.TXT_Suche_Norm_ISO.Location = New System.Drawing.Point(114, 96)
Me.TXT_Suche_Norm_ISO.MaxLength = 10
Me.TXT_Suche_Norm_ISO.Name = "TXT_Suche_Norm_ISO"
Me.TXT_Suche_Norm_ISO.ReadOnly = True
Me.TXT_Suche_Norm_ISO.Size = New System.Drawing.Size(100, 25)
Me.TXT_Suche_Norm_ISO.TabIndex = 1
'TXT_Suche_Norm_EN
Me.TXT_Suche_Norm_EN.Location = New System.Drawing.Point(114, 68)
Me.TXT_Suche_Norm_EN.MaxLength = 10
Me.TXT_Suche_Norm_EN.Name = "TXT_Suche_Norm_EN"
Me.TXT_Suche_Norm_EN.ReadOnly = True
Me.TXT_Suche_Norm_EN.Size = New System.Drawing.Size(100, 25)
Me.TXT_Suche_Norm_EN.TabIndex = 1
'TXT_Suche_Norm
Me.TXT_Suche_Norm.Location = New System.Drawing.Point(114, 40)
Me.TXT_Suche_Norm.MaxLength = 10
Me.TXT_Suche_Norm.Name = "TXT_Suche_Norm"
Me.TXT_Suche_Norm.Size = New System.Drawing.Size(100, 25)
Me.TXT_Suche_Norm.TabIndex = 1
'TP_Sdb
Me.TP_Sdb.Controls.Add(Me.TextBox9)
Me.TP_Sdb.Controls.Add(Me.Button20)
Me.TP_Sdb.Controls.Add(Me.Button21)
Me.TP_Sdb.Controls.Add(Me.Button22)
Me.TP_Sdb.Controls.Add(Me.Button23)
Me.TP_Sdb.Controls.Add(Me.Button24)
Me.TP_Sdb.Controls.Add(Me.Button25)
Me.TP_Sdb.Controls.Add(Me.Button26)
Me.TP_Sdb.Controls.Add(Me.TextBox10)
Me.TP_Sdb.Controls.Add(Me.TextBox11)
Me.TP_Sdb.Controls.Add(Me.BTM_Vollansicht_Sdb)
Me.TP_Sdb.Controls.Add(Me.GroupBox1)
Me.TP_Sdb.Controls.Add(Me.Label51)
Me.TP_Sdb.Controls.Add(Me.Label50)
Me.TP_Sdb.Controls.Add(Me.Label49)
Me.TP_Sdb.Controls.Add(Me.WB_Sdb)
Me.TP_Sdb.Controls.Add(Me.Label48)
Me.TP_Sdb.Controls.Add(Me.Label47)
Me.TP_Sdb.Controls.Add(Me.Label46)
Me.TP_Sdb.Controls.Add(Me.Label45)
Me.TP_Sdb.Controls.Add(Me.Label44)
Me.TP_Sdb.Controls.Add(Me.Label43)
Me.TP_Sdb.Controls.Add(Me.Label42)
Me.TP_Sdb.Controls.Add(Me.TextBox7)
Me.TP_Sdb.Controls.Add(Me.TextBox6)
Me.TP_Sdb.Controls.Add(Me.TextBox5)
Me.TP_Sdb.Controls.Add(Me.TextBox4)
Me.TP_Sdb.Controls.Add(Me.TextBox3)
Me.TP_Sdb.Controls.Add(Me.TextBox2)
Me.TP_Sdb.Controls.Add(Me.TextBox1)
Me.TP_Sdb.Location = New System.Drawing.Point(4, 27)
Me.TP_Sdb.Name = "TP_Sdb"
Me.TP_Sdb.Padding = New System.Windows.Forms.Padding(3)
Me.TP_Sdb.Size = New System.Drawing.Size(1082, 622)
Me.TP_Sdb.TabIndex = 9
Me.TP_Sdb.Text = "Sicherheitsdatenblätter"
Me.TP_Sdb.UseVisualStyleBackColor = True
'TextBox9
Me.TextBox9.Location = New System.Drawing.Point(204, 538)
Me.TextBox9.Name = "TextBox9"
Me.TextBox9.ReadOnly = True
Me.TextBox9.Size = New System.Drawing.Size(296, 25)
Me.TextBox9.TabIndex = 9
Me.TextBox9.TabStop = False
Me.TextBox9.Visible = False
'Button20
Me.Button20.Location = New System.Drawing.Point(518, 507)
Me.Button20.Name = "Button20"
Me.Button20.Size = New System.Drawing.Size(88, 56)
Me.Button20.TabIndex = 16
Me.Button20.Text = "PDF anhängen"
Me.Button20.UseVisualStyleBackColor = True
Me.Button20.Visible = False
'Button21
Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button21.Location = New System.Drawing.Point(317, 442)
Me.Button21.Name = "Button21"
Me.Button21.Size = New System.Drawing.Size(83, 50)
Me.Button21.TabIndex = 12
Me.Button21.Text = "speichern"
Me.Button21.UseVisualStyleBackColor = True
Me.Button21.Visible = False
'Button22
Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button22.Location = New System.Drawing.Point(25, 442)
Me.Button22.Name = "Button22"
Me.Button22.Size = New System.Drawing.Size(83, 50)
Me.Button22.TabIndex = 13
Me.Button22.Text = "Änderung speichern"
Me.Button22.UseVisualStyleBackColor = True
Me.Button22.Visible = False
'Button23
Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button23.Location = New System.Drawing.Point(317, 402)
Me.Button23.Name = "Button23"
Me.Button23.Size = New System.Drawing.Size(183, 34)
Me.Button23.TabIndex = 18
Me.Button23.Text = "neues Datenblatt anlegen"
Me.Button23.UseVisualStyleBackColor = True
'Button24
Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button24.Location = New System.Drawing.Point(417, 442)
Me.Button24.Name = "Button24"
Me.Button24.Size = New System.Drawing.Size(83, 50)
Me.Button24.TabIndex = 14
Me.Button24.Text = "verwerfen"
Me.Button24.UseVisualStyleBackColor = True
Me.Button24.Visible = False
'Button25
Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button25.Location = New System.Drawing.Point(114, 442)
Me.Button25.Name = "Button25"
Me.Button25.Size = New System.Drawing.Size(83, 50)
Me.Button25.TabIndex = 15
Me.Button25.Text = "verwerfen"
Me.Button25.UseVisualStyleBackColor = True
Me.Button25.Visible = False
'Button26
Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button26.Enabled = False
Me.Button26.Location = New System.Drawing.Point(25, 402)
Me.Button26.Name = "Button26"
Me.Button26.Size = New System.Drawing.Size(172, 34)
Me.Button26.TabIndex = 17
Me.Button26.Text = "ändern"
Me.Button26.UseVisualStyleBackColor = True
'TextBox10
Me.TextBox10.Cursor = System.Windows.Forms.Cursors.Default
Me.TextBox10.Location = New System.Drawing.Point(25, 507)
Me.TextBox10.MaxLength = 5
Me.TextBox10.Name = "TextBox10"
Me.TextBox10.ReadOnly = True
Me.TextBox10.Size = New System.Drawing.Size(475, 25)
Me.TextBox10.TabIndex = 10
Me.TextBox10.TabStop = False
'TextBox11
Me.TextBox11.Cursor = System.Windows.Forms.Cursors.Default
Me.TextBox11.Location = New System.Drawing.Point(25, 538)
Me.TextBox11.MaxLength = 5
Me.TextBox11.Name = "TextBox11"
Me.TextBox11.ReadOnly = True
Me.TextBox11.Size = New System.Drawing.Size(48, 25)
Me.TextBox11.TabIndex = 11
Me.TextBox11.TabStop = False
Me.TextBox11.Visible = False
'BTM_Vollansicht_Sdb
Me.BTM_Vollansicht_Sdb.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Vollansicht_Sdb.Enabled = False
Me.BTM_Vollansicht_Sdb.Location = New System.Drawing.Point(747, 21)
Me.BTM_Vollansicht_Sdb.Name = "BTM_Vollansicht_Sdb"
Me.BTM_Vollansicht_Sdb.Size = New System.Drawing.Size(103, 34)
Me.BTM_Vollansicht_Sdb.TabIndex = 5
Me.BTM_Vollansicht_Sdb.TabStop = False
Me.BTM_Vollansicht_Sdb.Text = "Vollansicht"
Me.BTM_Vollansicht_Sdb.UseVisualStyleBackColor = True
'GroupBox1
Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
Me.GroupBox1.Controls.Add(Me.RadioButton2)
Me.GroupBox1.Controls.Add(Me.RadioButton1)
Me.GroupBox1.Controls.Add(Me.TXT_Suche_Sdb)
Me.GroupBox1.Location = New System.Drawing.Point(25, 57)
Me.GroupBox1.Name = "GroupBox1"
Me.GroupBox1.Size = New System.Drawing.Size(496, 84)
Me.GroupBox1.TabIndex = 0
Me.GroupBox1.TabStop = False
Me.GroupBox1.Text = "Suche"
'RadioButton2
Me.RadioButton2.AutoSize = True
Me.RadioButton2.Location = New System.Drawing.Point(93, 24)
Me.RadioButton2.Name = "RadioButton2"
Me.RadioButton2.Size = New System.Drawing.Size(87, 22)
Me.RadioButton2.TabIndex = 5
Me.RadioButton2.Text = "Artikel Nr."
Me.RadioButton2.UseVisualStyleBackColor = True
'RadioButton1
Me.RadioButton1.AutoSize = True
Me.RadioButton1.Checked = True
Me.RadioButton1.Location = New System.Drawing.Point(5, 24)
Me.RadioButton1.Name = "RadioButton1"
Me.RadioButton1.Size = New System.Drawing.Size(55, 22)
Me.RadioButton1.TabIndex = 5
Me.RadioButton1.TabStop = True
Me.RadioButton1.Text = "Stoff"
Me.RadioButton1.UseVisualStyleBackColor = True
'TXT_Suche_Sdb
Me.TXT_Suche_Sdb.Location = New System.Drawing.Point(6, 52)
Me.TXT_Suche_Sdb.Name = "TXT_Suche_Sdb"
Me.TXT_Suche_Sdb.Size = New System.Drawing.Size(284, 25)
Me.TXT_Suche_Sdb.TabIndex = 0
'Label51
Me.Label51.AutoSize = True
Me.Label51.Font = New System.Drawing.Font("Calibri", 100.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label51.Location = New System.Drawing.Point(352, 184)
Me.Label51.Name = "Label51"
Me.Label51.Size = New System.Drawing.Size(552, 164)
Me.Label51.TabIndex = 4
Me.Label51.Text = "in Arbeit"
'Label50
Me.Label50.AutoSize = True
Me.Label50.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label50.Location = New System.Drawing.Point(24, 20)
Me.Label50.Name = "Label50"
Me.Label50.Size = New System.Drawing.Size(181, 23)
Me.Label50.TabIndex = 4
Me.Label50.Text = "Sicherheitsdatenblatt"
'Label49
Me.Label49.AutoSize = True
Me.Label49.Location = New System.Drawing.Point(630, 36)
Me.Label49.Name = "Label49"
Me.Label49.Size = New System.Drawing.Size(64, 18)
Me.Label49.TabIndex = 3
Me.Label49.Text = "Vorschau"
'WB_Sdb
Me.WB_Sdb.Location = New System.Drawing.Point(633, 61)
Me.WB_Sdb.MinimumSize = New System.Drawing.Size(20, 20)
Me.WB_Sdb.Name = "WB_Sdb"
Me.WB_Sdb.Size = New System.Drawing.Size(337, 456)
Me.WB_Sdb.TabIndex = 2
'Label48
Me.Label48.AutoSize = True
Me.Label48.Location = New System.Drawing.Point(25, 345)
Me.Label48.Name = "Label48"
Me.Label48.Size = New System.Drawing.Size(189, 18)
Me.Label48.TabIndex = 1
Me.Label48.Text = "Alternative Bezeichnung(en):"
'Label47
Me.Label47.AutoSize = True
Me.Label47.Location = New System.Drawing.Point(25, 314)
Me.Label47.Name = "Label47"
Me.Label47.Size = New System.Drawing.Size(96, 18)
Me.Label47.TabIndex = 1
Me.Label47.Text = "CAS-Nummer:"
'Label46
Me.Label46.AutoSize = True
Me.Label46.Location = New System.Drawing.Point(25, 283)
Me.Label46.Name = "Label46"
Me.Label46.Size = New System.Drawing.Size(88, 18)
Me.Label46.TabIndex = 1
Me.Label46.Text = "EG-Nummer:"
'Label45
Me.Label45.AutoSize = True
Me.Label45.Location = New System.Drawing.Point(25, 252)
Me.Label45.Name = "Label45"
Me.Label45.Size = New System.Drawing.Size(175, 18)
Me.Label45.TabIndex = 1
Me.Label45.Text = "Index-Nr. in CLP Anhang VI:"
'Label44
Me.Label44.AutoSize = True
Me.Label44.Location = New System.Drawing.Point(25, 221)
Me.Label44.Name = "Label44"
Me.Label44.Size = New System.Drawing.Size(208, 18)
Me.Label44.TabIndex = 1
Me.Label44.Text = "Registrierungsnummer (REACH):"
'Label43
Me.Label43.AutoSize = True
Me.Label43.Location = New System.Drawing.Point(25, 190)
Me.Label43.Name = "Label43"
Me.Label43.Size = New System.Drawing.Size(106, 18)
Me.Label43.TabIndex = 1
Me.Label43.Text = "Artikelnummer:"
'Label42
Me.Label42.AutoSize = True
Me.Label42.Location = New System.Drawing.Point(25, 159)
Me.Label42.Name = "Label42"
Me.Label42.Size = New System.Drawing.Size(91, 18)
Me.Label42.TabIndex = 1
Me.Label42.Text = "Bezeichnung:"
'TextBox7
Me.TextBox7.Location = New System.Drawing.Point(237, 342)
Me.TextBox7.Name = "TextBox7"
Me.TextBox7.ReadOnly = True
Me.TextBox7.Size = New System.Drawing.Size(284, 25)
Me.TextBox7.TabIndex = 0
'TextBox6
Me.TextBox6.Location = New System.Drawing.Point(237, 311)
Me.TextBox6.MaxLength = 7
Me.TextBox6.Name = "TextBox6"
Me.TextBox6.ReadOnly = True
Me.TextBox6.Size = New System.Drawing.Size(100, 25)
Me.TextBox6.TabIndex = 0
'TextBox5
Me.TextBox5.Location = New System.Drawing.Point(237, 280)
Me.TextBox5.MaxLength = 9
Me.TextBox5.Name = "TextBox5"
Me.TextBox5.ReadOnly = True
Me.TextBox5.Size = New System.Drawing.Size(155, 25)
Me.TextBox5.TabIndex = 0
'TextBox4
Me.TextBox4.Location = New System.Drawing.Point(237, 249)
Me.TextBox4.MaxLength = 12
Me.TextBox4.Name = "TextBox4"
Me.TextBox4.ReadOnly = True
Me.TextBox4.Size = New System.Drawing.Size(201, 25)
Me.TextBox4.TabIndex = 0
'TextBox3
Me.TextBox3.Location = New System.Drawing.Point(237, 218)
Me.TextBox3.MaxLength = 21
Me.TextBox3.Name = "TextBox3"
Me.TextBox3.ReadOnly = True
Me.TextBox3.Size = New System.Drawing.Size(284, 25)
Me.TextBox3.TabIndex = 0
'TextBox2
Me.TextBox2.Location = New System.Drawing.Point(237, 187)
Me.TextBox2.MaxLength = 5
Me.TextBox2.Name = "TextBox2"
Me.TextBox2.ReadOnly = True
Me.TextBox2.Size = New System.Drawing.Size(100, 25)
Me.TextBox2.TabIndex = 0
'TextBox1
Me.TextBox1.Location = New System.Drawing.Point(237, 156)
Me.TextBox1.Name = "TextBox1"
Me.TextBox1.ReadOnly = True
Me.TextBox1.Size = New System.Drawing.Size(284, 25)
Me.TextBox1.TabIndex = 0
'TP_Englisch
Me.TP_Englisch.Controls.Add(Me.BTM_Refresh)
Me.TP_Englisch.Controls.Add(Me.BTM_Verb_Neu)
Me.TP_Englisch.Controls.Add(Me.BTM_Vokabel_Neu)
Me.TP_Englisch.Controls.Add(Me.Label34)
Me.TP_Englisch.Controls.Add(Me.Label32)
Me.TP_Englisch.Controls.Add(Me.Label38)
Me.TP_Englisch.Controls.Add(Me.Label37)
Me.TP_Englisch.Controls.Add(Me.Label36)
Me.TP_Englisch.Controls.Add(Me.Label33)
Me.TP_Englisch.Controls.Add(Me.Label40)
Me.TP_Englisch.Controls.Add(Me.Label39)
Me.TP_Englisch.Controls.Add(Me.Label31)
Me.TP_Englisch.Controls.Add(Me.TXT_Englisch)
Me.TP_Englisch.Controls.Add(Me.TXT_Verb3)
Me.TP_Englisch.Controls.Add(Me.TXT_Verb2)
Me.TP_Englisch.Controls.Add(Me.TXT_Verb1)
Me.TP_Englisch.Controls.Add(Me.TXT_Verben)
Me.TP_Englisch.Controls.Add(Me.TXT_Suche_Deutsch)
Me.TP_Englisch.Controls.Add(Me.TXT_Deutsch)
Me.TP_Englisch.Controls.Add(Me.TXT_Suche_Englisch)
Me.TP_Englisch.Location = New System.Drawing.Point(4, 27)
Me.TP_Englisch.Name = "TP_Englisch"
Me.TP_Englisch.Padding = New System.Windows.Forms.Padding(3)
Me.TP_Englisch.Size = New System.Drawing.Size(1082, 622)
Me.TP_Englisch.TabIndex = 8
Me.TP_Englisch.Text = "Technisches Englisch"
Me.TP_Englisch.UseVisualStyleBackColor = True
'BTM_Refresh
Me.BTM_Refresh.BackgroundImage = My.Resources.Resources.refresh
Me.BTM_Refresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
Me.BTM_Refresh.Location = New System.Drawing.Point(166, 203)
Me.BTM_Refresh.Name = "BTM_Refresh"
Me.BTM_Refresh.Size = New System.Drawing.Size(36, 36)
Me.BTM_Refresh.TabIndex = 4
Me.BTM_Refresh.UseVisualStyleBackColor = True
'BTM_Verb_Neu
Me.BTM_Verb_Neu.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Verb_Neu.Enabled = False
Me.BTM_Verb_Neu.Location = New System.Drawing.Point(24, 459)
Me.BTM_Verb_Neu.Name = "BTM_Verb_Neu"
Me.BTM_Verb_Neu.Size = New System.Drawing.Size(116, 36)
Me.BTM_Verb_Neu.TabIndex = 0
Me.BTM_Verb_Neu.TabStop = False
Me.BTM_Verb_Neu.Text = "Verb anlegen"
Me.BTM_Verb_Neu.UseVisualStyleBackColor = True
'BTM_Vokabel_Neu
Me.BTM_Vokabel_Neu.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Vokabel_Neu.Location = New System.Drawing.Point(24, 203)
Me.BTM_Vokabel_Neu.Name = "BTM_Vokabel_Neu"
Me.BTM_Vokabel_Neu.Size = New System.Drawing.Size(125, 36)
Me.BTM_Vokabel_Neu.TabIndex = 0
Me.BTM_Vokabel_Neu.TabStop = False
Me.BTM_Vokabel_Neu.Text = "Vokabel anlegen"
Me.BTM_Vokabel_Neu.UseVisualStyleBackColor = True
'Label34
Me.Label34.AutoSize = True
Me.Label34.Location = New System.Drawing.Point(271, 138)
Me.Label34.Name = "Label34"
Me.Label34.Size = New System.Drawing.Size(58, 18)
Me.Label34.TabIndex = 1
Me.Label34.Text = "Englisch"
'Label32
Me.Label32.AutoSize = True
Me.Label32.Location = New System.Drawing.Point(271, 65)
Me.Label32.Name = "Label32"
Me.Label32.Size = New System.Drawing.Size(58, 18)
Me.Label32.TabIndex = 1
Me.Label32.Text = "Deutsch"
'Label38
Me.Label38.AutoSize = True
Me.Label38.Location = New System.Drawing.Point(521, 393)
Me.Label38.Name = "Label38"
Me.Label38.Size = New System.Drawing.Size(95, 18)
Me.Label38.TabIndex = 1
Me.Label38.Text = "Past Participle"
'Label37
Me.Label37.AutoSize = True
Me.Label37.Location = New System.Drawing.Point(271, 393)
Me.Label37.Name = "Label37"
Me.Label37.Size = New System.Drawing.Size(80, 18)
Me.Label37.TabIndex = 1
Me.Label37.Text = "Simple Past"
'Label36
Me.Label36.AutoSize = True
Me.Label36.Location = New System.Drawing.Point(21, 393)
Me.Label36.Name = "Label36"
Me.Label36.Size = New System.Drawing.Size(59, 18)
Me.Label36.TabIndex = 1
Me.Label36.Text = "Infintive"
'Label33
Me.Label33.AutoSize = True
Me.Label33.Location = New System.Drawing.Point(21, 138)
Me.Label33.Name = "Label33"
Me.Label33.Size = New System.Drawing.Size(58, 18)
Me.Label33.TabIndex = 1
Me.Label33.Text = "Deutsch"
'Label40
Me.Label40.AutoSize = True
Me.Label40.Font = New System.Drawing.Font("Calibri", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label40.Location = New System.Drawing.Point(20, 25)
Me.Label40.Name = "Label40"
Me.Label40.Size = New System.Drawing.Size(83, 23)
Me.Label40.TabIndex = 1
Me.Label40.Text = "Vokabeln"
'Label39
Me.Label39.AutoSize = True
Me.Label39.Font = New System.Drawing.Font("Calibri", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label39.Location = New System.Drawing.Point(22, 307)
Me.Label39.Name = "Label39"
Me.Label39.Size = New System.Drawing.Size(127, 23)
Me.Label39.TabIndex = 1
Me.Label39.Text = "Irregular verbs"
'Label31
Me.Label31.AutoSize = True
Me.Label31.Location = New System.Drawing.Point(21, 65)
Me.Label31.Name = "Label31"
Me.Label31.Size = New System.Drawing.Size(58, 18)
Me.Label31.TabIndex = 1
Me.Label31.Text = "Englisch"
'TXT_Englisch
Me.TXT_Englisch.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Englisch.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TXT_Englisch.Location = New System.Drawing.Point(274, 159)
Me.TXT_Englisch.Multiline = True
Me.TXT_Englisch.Name = "TXT_Englisch"
Me.TXT_Englisch.ReadOnly = True
Me.TXT_Englisch.Size = New System.Drawing.Size(310, 27)
Me.TXT_Englisch.TabIndex = 0
Me.TXT_Englisch.TabStop = False
'TXT_Verb3
Me.TXT_Verb3.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Verb3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TXT_Verb3.Location = New System.Drawing.Point(524, 414)
Me.TXT_Verb3.MaxLength = 30
Me.TXT_Verb3.Name = "TXT_Verb3"
Me.TXT_Verb3.ReadOnly = True
Me.TXT_Verb3.Size = New System.Drawing.Size(244, 27)
Me.TXT_Verb3.TabIndex = 0
Me.TXT_Verb3.TabStop = False
'TXT_Verb2
Me.TXT_Verb2.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Verb2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TXT_Verb2.Location = New System.Drawing.Point(274, 414)
Me.TXT_Verb2.MaxLength = 30
Me.TXT_Verb2.Name = "TXT_Verb2"
Me.TXT_Verb2.ReadOnly = True
Me.TXT_Verb2.Size = New System.Drawing.Size(244, 27)
Me.TXT_Verb2.TabIndex = 0
Me.TXT_Verb2.TabStop = False
'TXT_Verb1
Me.TXT_Verb1.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Verb1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TXT_Verb1.Location = New System.Drawing.Point(24, 414)
Me.TXT_Verb1.MaxLength = 30
Me.TXT_Verb1.Name = "TXT_Verb1"
Me.TXT_Verb1.ReadOnly = True
Me.TXT_Verb1.Size = New System.Drawing.Size(244, 27)
Me.TXT_Verb1.TabIndex = 0
Me.TXT_Verb1.TabStop = False
'TXT_Verben
Me.TXT_Verben.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TXT_Verben.Location = New System.Drawing.Point(24, 346)
Me.TXT_Verben.Name = "TXT_Verben"
Me.TXT_Verben.Size = New System.Drawing.Size(244, 27)
Me.TXT_Verben.TabIndex = 3
'TXT_Suche_Deutsch
Me.TXT_Suche_Deutsch.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TXT_Suche_Deutsch.Location = New System.Drawing.Point(24, 159)
Me.TXT_Suche_Deutsch.Name = "TXT_Suche_Deutsch"
Me.TXT_Suche_Deutsch.Size = New System.Drawing.Size(244, 27)
Me.TXT_Suche_Deutsch.TabIndex = 2
'TXT_Deutsch
Me.TXT_Deutsch.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Deutsch.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TXT_Deutsch.Location = New System.Drawing.Point(274, 86)
Me.TXT_Deutsch.Multiline = True
Me.TXT_Deutsch.Name = "TXT_Deutsch"
Me.TXT_Deutsch.ReadOnly = True
Me.TXT_Deutsch.Size = New System.Drawing.Size(310, 27)
Me.TXT_Deutsch.TabIndex = 0
Me.TXT_Deutsch.TabStop = False
'TXT_Suche_Englisch
Me.TXT_Suche_Englisch.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TXT_Suche_Englisch.Location = New System.Drawing.Point(24, 86)
Me.TXT_Suche_Englisch.Name = "TXT_Suche_Englisch"
Me.TXT_Suche_Englisch.Size = New System.Drawing.Size(244, 27)
Me.TXT_Suche_Englisch.TabIndex = 1
'TP_Admin
Me.TP_Admin.Controls.Add(Me.ChB_Aendern)
Me.TP_Admin.Controls.Add(Me.ChB_Erstellen)
Me.TP_Admin.Controls.Add(Me.ChB_Lesen)
Me.TP_Admin.Controls.Add(Me.Label35)
Me.TP_Admin.Controls.Add(Me.TXT_Passwort_Admin)
Me.TP_Admin.Controls.Add(Me.RB_Anlegen)
Me.TP_Admin.Controls.Add(Me.RB_Suchen_Admin)
Me.TP_Admin.Controls.Add(Me.TXT_Firma)
Me.TP_Admin.Controls.Add(Me.TXT_PW)
Me.TP_Admin.Controls.Add(Me.TXT_App)
Me.TP_Admin.Controls.Add(Me.TXT_User)
Me.TP_Admin.Controls.Add(Me.TXT_ID_Login)
Me.TP_Admin.Controls.Add(Me.LBL_Firma)
Me.TP_Admin.Controls.Add(Me.BTM_Verwerfen_Admin)
Me.TP_Admin.Controls.Add(Me.BTM_Anlegen_Admin)
Me.TP_Admin.Controls.Add(Me.BTM_speichern_Admin)
Me.TP_Admin.Controls.Add(Me.BTM_Delete_Admin)
Me.TP_Admin.Controls.Add(Me.LBL_PW)
Me.TP_Admin.Controls.Add(Me.BTM_Change_Admin)
Me.TP_Admin.Controls.Add(Me.LBL_Berechtigungen)
Me.TP_Admin.Controls.Add(Me.LBL_App)
Me.TP_Admin.Controls.Add(Me.LBL_User)
Me.TP_Admin.Controls.Add(Me.Label30)
Me.TP_Admin.Controls.Add(Me.CBO_User)
Me.TP_Admin.Location = New System.Drawing.Point(4, 27)
Me.TP_Admin.Name = "TP_Admin"
Me.TP_Admin.Padding = New System.Windows.Forms.Padding(3)
Me.TP_Admin.Size = New System.Drawing.Size(1082, 622)
Me.TP_Admin.TabIndex = 7
Me.TP_Admin.Text = "Admin"
Me.TP_Admin.UseVisualStyleBackColor = True
'ChB_Aendern
Me.ChB_Aendern.AutoSize = True
Me.ChB_Aendern.Enabled = False
Me.ChB_Aendern.Location = New System.Drawing.Point(300, 291)
Me.ChB_Aendern.Name = "ChB_Aendern"
Me.ChB_Aendern.Size = New System.Drawing.Size(73, 22)
Me.ChB_Aendern.TabIndex = 5
Me.ChB_Aendern.Text = "Ändern"
Me.ChB_Aendern.UseVisualStyleBackColor = True
Me.ChB_Aendern.Visible = False
'ChB_Erstellen
Me.ChB_Erstellen.AutoSize = True
Me.ChB_Erstellen.Enabled = False
Me.ChB_Erstellen.Location = New System.Drawing.Point(202, 291)
Me.ChB_Erstellen.Name = "ChB_Erstellen"
Me.ChB_Erstellen.Size = New System.Drawing.Size(82, 22)
Me.ChB_Erstellen.TabIndex = 5
Me.ChB_Erstellen.Text = "Erstellen"
Me.ChB_Erstellen.UseVisualStyleBackColor = True
Me.ChB_Erstellen.Visible = False
'ChB_Lesen
Me.ChB_Lesen.AutoSize = True
Me.ChB_Lesen.Checked = True
Me.ChB_Lesen.CheckState = System.Windows.Forms.CheckState.Checked
Me.ChB_Lesen.Enabled = False
Me.ChB_Lesen.Location = New System.Drawing.Point(127, 291)
Me.ChB_Lesen.Name = "ChB_Lesen"
Me.ChB_Lesen.Size = New System.Drawing.Size(63, 22)
Me.ChB_Lesen.TabIndex = 5
Me.ChB_Lesen.Text = "Lesen"
Me.ChB_Lesen.UseVisualStyleBackColor = True
Me.ChB_Lesen.Visible = False
'Label35
Me.Label35.AutoSize = True
Me.Label35.Location = New System.Drawing.Point(471, 60)
Me.Label35.Name = "Label35"
Me.Label35.Size = New System.Drawing.Size(68, 18)
Me.Label35.TabIndex = 0
Me.Label35.Text = "Passwort:"
'TXT_Passwort_Admin
Me.TXT_Passwort_Admin.Location = New System.Drawing.Point(545, 58)
Me.TXT_Passwort_Admin.MaxLength = 10
Me.TXT_Passwort_Admin.Name = "TXT_Passwort_Admin"
Me.TXT_Passwort_Admin.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
Me.TXT_Passwort_Admin.Size = New System.Drawing.Size(97, 25)
Me.TXT_Passwort_Admin.TabIndex = 0
Me.TXT_Passwort_Admin.TabStop = False
'RB_Anlegen
Me.RB_Anlegen.AutoSize = True
Me.RB_Anlegen.Cursor = System.Windows.Forms.Cursors.Hand
Me.RB_Anlegen.Enabled = False
Me.RB_Anlegen.Location = New System.Drawing.Point(457, 18)
Me.RB_Anlegen.Name = "RB_Anlegen"
Me.RB_Anlegen.Size = New System.Drawing.Size(76, 22)
Me.RB_Anlegen.TabIndex = 0
Me.RB_Anlegen.Text = "anlegen"
Me.RB_Anlegen.UseVisualStyleBackColor = True
'RB_Suchen_Admin
Me.RB_Suchen_Admin.AutoSize = True
Me.RB_Suchen_Admin.Checked = True
Me.RB_Suchen_Admin.Cursor = System.Windows.Forms.Cursors.Hand
Me.RB_Suchen_Admin.Location = New System.Drawing.Point(364, 18)
Me.RB_Suchen_Admin.Name = "RB_Suchen_Admin"
Me.RB_Suchen_Admin.Size = New System.Drawing.Size(70, 22)
Me.RB_Suchen_Admin.TabIndex = 4
Me.RB_Suchen_Admin.TabStop = True
Me.RB_Suchen_Admin.Text = "suchen"
Me.RB_Suchen_Admin.UseVisualStyleBackColor = True
'TXT_Firma
Me.TXT_Firma.Location = New System.Drawing.Point(95, 177)
Me.TXT_Firma.MaxLength = 100
Me.TXT_Firma.Name = "TXT_Firma"
Me.TXT_Firma.ReadOnly = True
Me.TXT_Firma.Size = New System.Drawing.Size(223, 25)
Me.TXT_Firma.TabIndex = 3
Me.TXT_Firma.Visible = False
'TXT_PW
Me.TXT_PW.Location = New System.Drawing.Point(95, 146)
Me.TXT_PW.MaxLength = 100
Me.TXT_PW.Name = "TXT_PW"
Me.TXT_PW.ReadOnly = True
Me.TXT_PW.Size = New System.Drawing.Size(223, 25)
Me.TXT_PW.TabIndex = 2
Me.TXT_PW.Visible = False
'TXT_App
Me.TXT_App.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_App.Location = New System.Drawing.Point(95, 239)
Me.TXT_App.MaxLength = 100
Me.TXT_App.Name = "TXT_App"
Me.TXT_App.ReadOnly = True
Me.TXT_App.Size = New System.Drawing.Size(223, 25)
Me.TXT_App.TabIndex = 0
Me.TXT_App.Text = "Konstruktionstool"
Me.TXT_App.Visible = False
'TXT_User
Me.TXT_User.Location = New System.Drawing.Point(95, 115)
Me.TXT_User.MaxLength = 100
Me.TXT_User.Name = "TXT_User"
Me.TXT_User.ReadOnly = True
Me.TXT_User.Size = New System.Drawing.Size(223, 25)
Me.TXT_User.TabIndex = 1
Me.TXT_User.Visible = False
'TXT_ID_Login
Me.TXT_ID_Login.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_ID_Login.Location = New System.Drawing.Point(281, 54)
Me.TXT_ID_Login.Name = "TXT_ID_Login"
Me.TXT_ID_Login.ReadOnly = True
Me.TXT_ID_Login.Size = New System.Drawing.Size(51, 25)
Me.TXT_ID_Login.TabIndex = 0
Me.TXT_ID_Login.TabStop = False
'LBL_Firma
Me.LBL_Firma.AutoSize = True
Me.LBL_Firma.Location = New System.Drawing.Point(16, 180)
Me.LBL_Firma.Name = "LBL_Firma"
Me.LBL_Firma.Size = New System.Drawing.Size(43, 18)
Me.LBL_Firma.TabIndex = 1
Me.LBL_Firma.Text = "Firma"
Me.LBL_Firma.Visible = False
'BTM_Verwerfen_Admin
Me.BTM_Verwerfen_Admin.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Verwerfen_Admin.Location = New System.Drawing.Point(223, 351)
Me.BTM_Verwerfen_Admin.Name = "BTM_Verwerfen_Admin"
Me.BTM_Verwerfen_Admin.Size = New System.Drawing.Size(95, 34)
Me.BTM_Verwerfen_Admin.TabIndex = 0
Me.BTM_Verwerfen_Admin.TabStop = False
Me.BTM_Verwerfen_Admin.Text = "verwerfen"
Me.BTM_Verwerfen_Admin.UseVisualStyleBackColor = True
Me.BTM_Verwerfen_Admin.Visible = False
'BTM_Anlegen_Admin
Me.BTM_Anlegen_Admin.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Anlegen_Admin.Location = New System.Drawing.Point(95, 351)
Me.BTM_Anlegen_Admin.Name = "BTM_Anlegen_Admin"
Me.BTM_Anlegen_Admin.Size = New System.Drawing.Size(115, 34)
Me.BTM_Anlegen_Admin.TabIndex = 0
Me.BTM_Anlegen_Admin.TabStop = False
Me.BTM_Anlegen_Admin.Text = "anlegen"
Me.BTM_Anlegen_Admin.UseVisualStyleBackColor = True
Me.BTM_Anlegen_Admin.Visible = False
'BTM_speichern_Admin
Me.BTM_speichern_Admin.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_speichern_Admin.Location = New System.Drawing.Point(19, 351)
Me.BTM_speichern_Admin.Name = "BTM_speichern_Admin"
Me.BTM_speichern_Admin.Size = New System.Drawing.Size(164, 34)
Me.BTM_speichern_Admin.TabIndex = 0
Me.BTM_speichern_Admin.TabStop = False
Me.BTM_speichern_Admin.Text = "Änderung speichern"
Me.BTM_speichern_Admin.UseVisualStyleBackColor = True
Me.BTM_speichern_Admin.Visible = False
'BTM_Delete_Admin
Me.BTM_Delete_Admin.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Delete_Admin.Enabled = False
Me.BTM_Delete_Admin.Location = New System.Drawing.Point(364, 115)
Me.BTM_Delete_Admin.Name = "BTM_Delete_Admin"
Me.BTM_Delete_Admin.Size = New System.Drawing.Size(95, 34)
Me.BTM_Delete_Admin.TabIndex = 0
Me.BTM_Delete_Admin.TabStop = False
Me.BTM_Delete_Admin.Text = "löschen"
Me.BTM_Delete_Admin.UseVisualStyleBackColor = True
'LBL_PW
Me.LBL_PW.AutoSize = True
Me.LBL_PW.Location = New System.Drawing.Point(16, 149)
Me.LBL_PW.Name = "LBL_PW"
Me.LBL_PW.Size = New System.Drawing.Size(64, 18)
Me.LBL_PW.TabIndex = 1
Me.LBL_PW.Text = "Passwort"
Me.LBL_PW.Visible = False
'BTM_Change_Admin
Me.BTM_Change_Admin.Cursor = System.Windows.Forms.Cursors.Hand
Me.BTM_Change_Admin.Enabled = False
Me.BTM_Change_Admin.Location = New System.Drawing.Point(364, 54)
Me.BTM_Change_Admin.Name = "BTM_Change_Admin"
Me.BTM_Change_Admin.Size = New System.Drawing.Size(95, 34)
Me.BTM_Change_Admin.TabIndex = 0
Me.BTM_Change_Admin.TabStop = False
Me.BTM_Change_Admin.Text = "ändern"
Me.BTM_Change_Admin.UseVisualStyleBackColor = True
'LBL_Berechtigungen
Me.LBL_Berechtigungen.AutoSize = True
Me.LBL_Berechtigungen.Location = New System.Drawing.Point(16, 291)
Me.LBL_Berechtigungen.Name = "LBL_Berechtigungen"
Me.LBL_Berechtigungen.Size = New System.Drawing.Size(105, 18)
Me.LBL_Berechtigungen.TabIndex = 0
Me.LBL_Berechtigungen.Text = "Berechtigungen"
Me.LBL_Berechtigungen.Visible = False
'LBL_App
Me.LBL_App.AutoSize = True
Me.LBL_App.Location = New System.Drawing.Point(16, 239)
Me.LBL_App.Name = "LBL_App"
Me.LBL_App.Size = New System.Drawing.Size(33, 18)
Me.LBL_App.TabIndex = 1
Me.LBL_App.Text = "App"
Me.LBL_App.Visible = False
'LBL_User
Me.LBL_User.AutoSize = True
Me.LBL_User.Location = New System.Drawing.Point(16, 118)
Me.LBL_User.Name = "LBL_User"
Me.LBL_User.Size = New System.Drawing.Size(73, 18)
Me.LBL_User.TabIndex = 1
Me.LBL_User.Text = "Anwender"
Me.LBL_User.Visible = False
'Label30
Me.Label30.AutoSize = True
Me.Label30.Location = New System.Drawing.Point(16, 33)
Me.Label30.Name = "Label30"
Me.Label30.Size = New System.Drawing.Size(73, 18)
Me.Label30.TabIndex = 1
Me.Label30.Text = "Anwender"
'CBO_User
Me.CBO_User.Cursor = System.Windows.Forms.Cursors.Hand
Me.CBO_User.FormattingEnabled = True
Me.CBO_User.Location = New System.Drawing.Point(19, 54)
Me.CBO_User.Name = "CBO_User"
Me.CBO_User.Size = New System.Drawing.Size(256, 26)
Me.CBO_User.Sorted = True
Me.CBO_User.TabIndex = 0
'LinkLabel1
Me.LinkLabel1.AutoSize = True
Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Hand
Me.LinkLabel1.Font = New System.Drawing.Font("Chiller", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
Me.LinkLabel1.Location = New System.Drawing.Point(12, 676)
Me.LinkLabel1.Name = "LinkLabel1"
Me.LinkLabel1.Size = New System.Drawing.Size(107, 31)
Me.LinkLabel1.TabIndex = 0
Me.LinkLabel1.TabStop = True
Me.LinkLabel1.Text = "tool-homepage.example"
'OpenFileDialog1
Me.OpenFileDialog1.FileName = "OpenFileDialog1"
'FRM_Hauptmenü
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.ClientSize = New System.Drawing.Size(1114, 716)
Me.Controls.Add(Me.LinkLabel1)
Me.Controls.Add(Me.TabControl1)
Me.Controls.Add(Me.LB_Torlalin)
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
Me.Name = "FRM_Hauptmenü"
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Text = "Konstruktion 1.0.0.15"
Me.TabControl1.ResumeLayout(False)
Me.TP_Maschinenelemente.ResumeLayout(False)
Me.TP_Werkstoffe.ResumeLayout(False)
Me.TP_Werkstoffe.PerformLayout()
Me.TP_Bleche.ResumeLayout(False)
Me.TP_Bleche.PerformLayout()
Me.TP_Profile.ResumeLayout(False)
Me.TP_Elektrotechnik.ResumeLayout(False)
Me.TP_Berechnungen.ResumeLayout(False)
Me.TP_Normen.ResumeLayout(False)
Me.TP_Normen.PerformLayout()
Me.TP_Sdb.ResumeLayout(False)
Me.TP_Sdb.PerformLayout()
Me.GroupBox1.ResumeLayout(False)
Me.GroupBox1.PerformLayout()
Me.TP_Englisch.ResumeLayout(False)
Me.TP_Englisch.PerformLayout()
Me.TP_Admin.ResumeLayout(False)
Me.TP_Admin.PerformLayout()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
End Class
