<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Berechnungen_Motor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Berechnungen_Motor))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_P2_Wirkungsgrad = New System.Windows.Forms.TextBox()
        Me.TXT_U_Wirkungsgrad = New System.Windows.Forms.TextBox()
        Me.TXT_I_Wirkungsgrad = New System.Windows.Forms.TextBox()
        Me.TXT_Phi_Wirkungsgrad = New System.Windows.Forms.TextBox()
        Me.TXT_P1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXT_n_Wirkungsgrad = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TXT_P2_Drehmoment = New System.Windows.Forms.TextBox()
        Me.TXT_n_Drehmoment = New System.Windows.Forms.TextBox()
        Me.TXT_M_Drehmoment = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TXT_m_Trägheitsmoment = New System.Windows.Forms.TextBox()
        Me.TXT_r_Trägheitsmoment = New System.Windows.Forms.TextBox()
        Me.TXT_J_Trägheitsmoment = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TXT_Prozent = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.LB_Torlalin = New System.Windows.Forms.Label()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 19)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Wirkungsgrad"
        '
        'TXT_P2_Wirkungsgrad
        '
        Me.TXT_P2_Wirkungsgrad.Location = New System.Drawing.Point(261, 68)
        Me.TXT_P2_Wirkungsgrad.Name = "TXT_P2_Wirkungsgrad"
        Me.TXT_P2_Wirkungsgrad.Size = New System.Drawing.Size(100, 25)
        Me.TXT_P2_Wirkungsgrad.TabIndex = 1
        Me.TXT_P2_Wirkungsgrad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_U_Wirkungsgrad
        '
        Me.TXT_U_Wirkungsgrad.Location = New System.Drawing.Point(261, 99)
        Me.TXT_U_Wirkungsgrad.Name = "TXT_U_Wirkungsgrad"
        Me.TXT_U_Wirkungsgrad.Size = New System.Drawing.Size(100, 25)
        Me.TXT_U_Wirkungsgrad.TabIndex = 2
        Me.TXT_U_Wirkungsgrad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_I_Wirkungsgrad
        '
        Me.TXT_I_Wirkungsgrad.Location = New System.Drawing.Point(261, 130)
        Me.TXT_I_Wirkungsgrad.Name = "TXT_I_Wirkungsgrad"
        Me.TXT_I_Wirkungsgrad.Size = New System.Drawing.Size(100, 25)
        Me.TXT_I_Wirkungsgrad.TabIndex = 3
        Me.TXT_I_Wirkungsgrad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_Phi_Wirkungsgrad
        '
        Me.TXT_Phi_Wirkungsgrad.Location = New System.Drawing.Point(261, 161)
        Me.TXT_Phi_Wirkungsgrad.Name = "TXT_Phi_Wirkungsgrad"
        Me.TXT_Phi_Wirkungsgrad.Size = New System.Drawing.Size(100, 25)
        Me.TXT_Phi_Wirkungsgrad.TabIndex = 4
        Me.TXT_Phi_Wirkungsgrad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_P1
        '
        Me.TXT_P1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_P1.Location = New System.Drawing.Point(49, 68)
        Me.TXT_P1.MaxLength = 20
        Me.TXT_P1.Name = "TXT_P1"
        Me.TXT_P1.ReadOnly = True
        Me.TXT_P1.Size = New System.Drawing.Size(100, 25)
        Me.TXT_P1.TabIndex = 0
        Me.TXT_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 18)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "P"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(150, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 18)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "kW"
        '
        'TXT_n_Wirkungsgrad
        '
        Me.TXT_n_Wirkungsgrad.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_n_Wirkungsgrad.Location = New System.Drawing.Point(49, 126)
        Me.TXT_n_Wirkungsgrad.MaxLength = 20
        Me.TXT_n_Wirkungsgrad.Name = "TXT_n_Wirkungsgrad"
        Me.TXT_n_Wirkungsgrad.ReadOnly = True
        Me.TXT_n_Wirkungsgrad.Size = New System.Drawing.Size(45, 25)
        Me.TXT_n_Wirkungsgrad.TabIndex = 0
        Me.TXT_n_Wirkungsgrad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(27, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "ɳ"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(150, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 18)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "%"
        '
        'TextBox6
        '
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox6.Location = New System.Drawing.Point(49, 189)
        Me.TextBox6.MaxLength = 20
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(100, 25)
        Me.TextBox6.TabIndex = 0
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(27, 192)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 18)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "In"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(150, 192)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 18)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "A"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(239, 68)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 18)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "P"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(239, 99)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 18)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "U"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(239, 130)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(12, 18)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "I"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(362, 71)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 18)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "kW"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(362, 102)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 18)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "V"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(362, 133)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 18)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "A"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(214, 164)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 18)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "cos φ"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(50, 106)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 17)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Efficiency"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(50, 168)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 17)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Rated Current"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(12, 270)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 19)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Drehmoment"
        '
        'TXT_P2_Drehmoment
        '
        Me.TXT_P2_Drehmoment.Location = New System.Drawing.Point(261, 316)
        Me.TXT_P2_Drehmoment.Name = "TXT_P2_Drehmoment"
        Me.TXT_P2_Drehmoment.Size = New System.Drawing.Size(100, 25)
        Me.TXT_P2_Drehmoment.TabIndex = 5
        Me.TXT_P2_Drehmoment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_n_Drehmoment
        '
        Me.TXT_n_Drehmoment.Location = New System.Drawing.Point(261, 347)
        Me.TXT_n_Drehmoment.Name = "TXT_n_Drehmoment"
        Me.TXT_n_Drehmoment.Size = New System.Drawing.Size(100, 25)
        Me.TXT_n_Drehmoment.TabIndex = 6
        Me.TXT_n_Drehmoment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_M_Drehmoment
        '
        Me.TXT_M_Drehmoment.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_M_Drehmoment.Location = New System.Drawing.Point(49, 316)
        Me.TXT_M_Drehmoment.MaxLength = 20
        Me.TXT_M_Drehmoment.Name = "TXT_M_Drehmoment"
        Me.TXT_M_Drehmoment.ReadOnly = True
        Me.TXT_M_Drehmoment.Size = New System.Drawing.Size(100, 25)
        Me.TXT_M_Drehmoment.TabIndex = 0
        Me.TXT_M_Drehmoment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(27, 319)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 18)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "M"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(239, 316)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 18)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "P"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(239, 347)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 18)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "n"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(150, 319)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 18)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Nm"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(362, 319)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(21, 18)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "W"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(362, 350)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 18)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "min-1"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(12, 409)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(129, 19)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Trägheitsmoment"
        '
        'TXT_m_Trägheitsmoment
        '
        Me.TXT_m_Trägheitsmoment.Location = New System.Drawing.Point(261, 455)
        Me.TXT_m_Trägheitsmoment.Name = "TXT_m_Trägheitsmoment"
        Me.TXT_m_Trägheitsmoment.Size = New System.Drawing.Size(100, 25)
        Me.TXT_m_Trägheitsmoment.TabIndex = 7
        Me.TXT_m_Trägheitsmoment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_r_Trägheitsmoment
        '
        Me.TXT_r_Trägheitsmoment.Location = New System.Drawing.Point(261, 486)
        Me.TXT_r_Trägheitsmoment.Name = "TXT_r_Trägheitsmoment"
        Me.TXT_r_Trägheitsmoment.Size = New System.Drawing.Size(100, 25)
        Me.TXT_r_Trägheitsmoment.TabIndex = 8
        Me.TXT_r_Trägheitsmoment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_J_Trägheitsmoment
        '
        Me.TXT_J_Trägheitsmoment.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_J_Trägheitsmoment.Location = New System.Drawing.Point(49, 455)
        Me.TXT_J_Trägheitsmoment.MaxLength = 20
        Me.TXT_J_Trägheitsmoment.Name = "TXT_J_Trägheitsmoment"
        Me.TXT_J_Trägheitsmoment.ReadOnly = True
        Me.TXT_J_Trägheitsmoment.Size = New System.Drawing.Size(100, 25)
        Me.TXT_J_Trägheitsmoment.TabIndex = 0
        Me.TXT_J_Trägheitsmoment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(27, 458)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 18)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "J"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(239, 455)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 18)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "m"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(239, 486)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 18)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "r"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(150, 458)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(42, 18)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "kg m²"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(362, 458)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(22, 18)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "kg"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(362, 489)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(20, 18)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "m"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(50, 435)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(46, 17)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Inertia"
        '
        'TXT_Prozent
        '
        Me.TXT_Prozent.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Prozent.Location = New System.Drawing.Point(119, 126)
        Me.TXT_Prozent.MaxLength = 20
        Me.TXT_Prozent.Name = "TXT_Prozent"
        Me.TXT_Prozent.ReadOnly = True
        Me.TXT_Prozent.Size = New System.Drawing.Size(30, 25)
        Me.TXT_Prozent.TabIndex = 0
        Me.TXT_Prozent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(97, 130)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(22, 18)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "=>"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.Typenschild
        Me.PictureBox4.Location = New System.Drawing.Point(628, 207)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(397, 304)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 9
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = My.Resources.Resources.Trägheitsmoment
        Me.PictureBox3.Location = New System.Drawing.Point(419, 455)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(128, 52)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = My.Resources.Resources.Drehmoment
        Me.PictureBox2.Location = New System.Drawing.Point(419, 316)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(159, 49)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.Wirkungsgrad
        Me.PictureBox1.Location = New System.Drawing.Point(419, 68)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(346, 79)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(624, 185)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(90, 19)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Typenschild"
        '
        'LB_Torlalin
        '
        Me.LB_Torlalin.AutoSize = True
        Me.LB_Torlalin.Font = New System.Drawing.Font("Chiller", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Torlalin.Location = New System.Drawing.Point(898, 548)
        Me.LB_Torlalin.Name = "LB_Torlalin"
        Me.LB_Torlalin.Size = New System.Drawing.Size(139, 31)
        Me.LB_Torlalin.TabIndex = 10
        Me.LB_Torlalin.Text = "© J.Torlalin"
        '
        'FRM_Berechnungen_Motor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1049, 588)
        Me.Controls.Add(Me.LB_Torlalin)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TXT_Phi_Wirkungsgrad)
        Me.Controls.Add(Me.TXT_I_Wirkungsgrad)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TXT_Prozent)
        Me.Controls.Add(Me.TXT_n_Wirkungsgrad)
        Me.Controls.Add(Me.TXT_J_Trägheitsmoment)
        Me.Controls.Add(Me.TXT_M_Drehmoment)
        Me.Controls.Add(Me.TXT_r_Trägheitsmoment)
        Me.Controls.Add(Me.TXT_n_Drehmoment)
        Me.Controls.Add(Me.TXT_P1)
        Me.Controls.Add(Me.TXT_m_Trägheitsmoment)
        Me.Controls.Add(Me.TXT_P2_Drehmoment)
        Me.Controls.Add(Me.TXT_U_Wirkungsgrad)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TXT_P2_Wirkungsgrad)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FRM_Berechnungen_Motor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Berechnungen Motor"
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents TXT_P2_Wirkungsgrad As TextBox
    Friend WithEvents TXT_U_Wirkungsgrad As TextBox
    Friend WithEvents TXT_I_Wirkungsgrad As TextBox
    Friend WithEvents TXT_Phi_Wirkungsgrad As TextBox
    Friend WithEvents TXT_P1 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TXT_n_Wirkungsgrad As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents TXT_P2_Drehmoment As TextBox
    Friend WithEvents TXT_n_Drehmoment As TextBox
    Friend WithEvents TXT_M_Drehmoment As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents TXT_m_Trägheitsmoment As TextBox
    Friend WithEvents TXT_r_Trägheitsmoment As TextBox
    Friend WithEvents TXT_J_Trägheitsmoment As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents TXT_Prozent As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Label33 As Label
    Friend WithEvents LB_Torlalin As Label
End Class
