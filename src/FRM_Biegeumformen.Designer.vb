<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Biegeumformen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Biegeumformen))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CBO_Rm = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CBO_s = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXT_r = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TXT_v = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CBO_s_v = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CBO_r = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TXT_v2 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TXT_n = New System.Windows.Forms.TextBox()
        Me.TXT_GestrL = New System.Windows.Forms.TextBox()
        Me.TXT_d = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TXT_c = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TXT_b = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TXT_a = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TXT_s_v = New System.Windows.Forms.TextBox()
        Me.TXT_r_v = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TXT_k = New System.Windows.Forms.TextBox()
        Me.TXT_v3 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TXT_Wb = New System.Windows.Forms.TextBox()
        Me.TXT_GestrL2 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TXT_b2 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TXT_a2 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(244, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Biegeumformen DIN 6935 :1975-10"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(753, 54)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 154)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(241, 19)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Biegehalbmesser DIN 250 :2002-04"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 12
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333332!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333332!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333332!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333332!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333332!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333332!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333332!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333332!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333332!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333332!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333332!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333332!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button5, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button6, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button19, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button7, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button8, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button9, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button10, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button13, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button14, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button15, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button16, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button17, 11, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button18, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button20, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button21, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button22, 9, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button23, 10, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button24, 11, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button12, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button11, 6, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(74, 176)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(500, 70)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(2, 2)
        Me.Button1.Margin = New System.Windows.Forms.Padding(1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(38, 31)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(43, 2)
        Me.Button2.Margin = New System.Windows.Forms.Padding(1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(38, 31)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "1,2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(84, 2)
        Me.Button3.Margin = New System.Windows.Forms.Padding(1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(38, 31)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "1,6"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(166, 2)
        Me.Button5.Margin = New System.Windows.Forms.Padding(1)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(38, 31)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "2,5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(166, 36)
        Me.Button6.Margin = New System.Windows.Forms.Padding(1)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(38, 32)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = "32"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(248, 36)
        Me.Button19.Margin = New System.Windows.Forms.Padding(1)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(38, 32)
        Me.Button19.TabIndex = 0
        Me.Button19.Text = "40"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(125, 36)
        Me.Button7.Margin = New System.Windows.Forms.Padding(1)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(38, 32)
        Me.Button7.TabIndex = 0
        Me.Button7.Text = "28"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(84, 36)
        Me.Button8.Margin = New System.Windows.Forms.Padding(1)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(38, 32)
        Me.Button8.TabIndex = 0
        Me.Button8.Text = "25"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(43, 36)
        Me.Button9.Margin = New System.Windows.Forms.Padding(1)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(38, 32)
        Me.Button9.TabIndex = 0
        Me.Button9.Text = "20"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(2, 36)
        Me.Button10.Margin = New System.Windows.Forms.Padding(1)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(38, 32)
        Me.Button10.TabIndex = 0
        Me.Button10.Text = "16"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(125, 2)
        Me.Button4.Margin = New System.Windows.Forms.Padding(1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(38, 31)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "2"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(289, 2)
        Me.Button13.Margin = New System.Windows.Forms.Padding(1)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(38, 31)
        Me.Button13.TabIndex = 0
        Me.Button13.Text = "5"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(330, 2)
        Me.Button14.Margin = New System.Windows.Forms.Padding(1)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(38, 31)
        Me.Button14.TabIndex = 0
        Me.Button14.Text = "6"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(371, 2)
        Me.Button15.Margin = New System.Windows.Forms.Padding(1)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(38, 31)
        Me.Button15.TabIndex = 0
        Me.Button15.Text = "8"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(412, 2)
        Me.Button16.Margin = New System.Windows.Forms.Padding(1)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(38, 31)
        Me.Button16.TabIndex = 0
        Me.Button16.Text = "10"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(453, 2)
        Me.Button17.Margin = New System.Windows.Forms.Padding(1)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(45, 31)
        Me.Button17.TabIndex = 0
        Me.Button17.Text = "12"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(207, 36)
        Me.Button18.Margin = New System.Windows.Forms.Padding(1)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(38, 32)
        Me.Button18.TabIndex = 0
        Me.Button18.Text = "36"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(289, 36)
        Me.Button20.Margin = New System.Windows.Forms.Padding(1)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(38, 32)
        Me.Button20.TabIndex = 0
        Me.Button20.Text = "45"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.Location = New System.Drawing.Point(330, 36)
        Me.Button21.Margin = New System.Windows.Forms.Padding(1)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(38, 32)
        Me.Button21.TabIndex = 0
        Me.Button21.Text = "50"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(371, 36)
        Me.Button22.Margin = New System.Windows.Forms.Padding(1)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(38, 32)
        Me.Button22.TabIndex = 0
        Me.Button22.Text = "63"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(412, 36)
        Me.Button23.Margin = New System.Windows.Forms.Padding(1)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(38, 32)
        Me.Button23.TabIndex = 0
        Me.Button23.Text = "80"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(453, 36)
        Me.Button24.Margin = New System.Windows.Forms.Padding(1)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(45, 32)
        Me.Button24.TabIndex = 0
        Me.Button24.Text = "100"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(207, 2)
        Me.Button12.Margin = New System.Windows.Forms.Padding(1)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(38, 31)
        Me.Button12.TabIndex = 0
        Me.Button12.Text = "3"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(248, 2)
        Me.Button11.Margin = New System.Windows.Forms.Padding(1)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(38, 31)
        Me.Button11.TabIndex = 0
        Me.Button11.Text = "4"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Button25, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(19, 176)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(57, 70)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button25.Enabled = False
        Me.Button25.Location = New System.Drawing.Point(1, 1)
        Me.Button25.Margin = New System.Windows.Forms.Padding(0)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(55, 68)
        Me.Button25.TabIndex = 0
        Me.Button25.TabStop = False
        Me.Button25.Text = "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mm"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(854, 184)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 90)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "s  Blechdicke" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "r  Biegeradius" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "α  Biegewinkel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "β  Öffnungswinkel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L  gestreckte Länge"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 18)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Rm"
        '
        'CBO_Rm
        '
        Me.CBO_Rm.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBO_Rm.FormattingEnabled = True
        Me.CBO_Rm.Items.AddRange(New Object() {"0-390", "390-490", "490-640"})
        Me.CBO_Rm.Location = New System.Drawing.Point(9, 65)
        Me.CBO_Rm.Name = "CBO_Rm"
        Me.CBO_Rm.Size = New System.Drawing.Size(83, 27)
        Me.CBO_Rm.TabIndex = 0
        Me.CBO_Rm.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(98, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 18)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "N/mm²"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(198, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 18)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Blechdicke s"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(290, 68)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 18)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "mm"
        '
        'CBO_s
        '
        Me.CBO_s.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBO_s.FormattingEnabled = True
        Me.CBO_s.Location = New System.Drawing.Point(201, 65)
        Me.CBO_s.Name = "CBO_s"
        Me.CBO_s.Size = New System.Drawing.Size(83, 27)
        Me.CBO_s.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(356, 44)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(89, 18)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Biegeradius r"
        '
        'TXT_r
        '
        Me.TXT_r.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_r.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_r.Location = New System.Drawing.Point(359, 65)
        Me.TXT_r.MaxLength = 5
        Me.TXT_r.Name = "TXT_r"
        Me.TXT_r.ReadOnly = True
        Me.TXT_r.Size = New System.Drawing.Size(49, 27)
        Me.TXT_r.TabIndex = 0
        Me.TXT_r.TabStop = False
        Me.TXT_r.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(414, 68)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 18)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "mm"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TXT_r)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.CBO_s)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.CBO_Rm)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(18, 287)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(675, 162)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kleinster zulässiger Biegeradius für das Kaltbiegen von Stahl DIN 6935 :1975-10"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 111)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(667, 34)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Werte gelten für Biegewinkel α ≤ 120° und Biegen quer zur Walzrichtung." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Beim Bieg" & _
    "en längs zur Walzrichtung und Biegewinkeln α > 120° ist der Wert der nächsthöhere" & _
    "n Blechdicke zu wählen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TXT_v)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.CBO_s_v)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.CBO_r)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(18, 469)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(490, 109)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ausgleichwerte v für Biegewinkel α = 90° DIN 6935 :1975-10"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 18)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Biegeradius r"
        '
        'TXT_v
        '
        Me.TXT_v.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_v.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_v.Location = New System.Drawing.Point(359, 65)
        Me.TXT_v.MaxLength = 5
        Me.TXT_v.Name = "TXT_v"
        Me.TXT_v.ReadOnly = True
        Me.TXT_v.Size = New System.Drawing.Size(49, 27)
        Me.TXT_v.TabIndex = 0
        Me.TXT_v.TabStop = False
        Me.TXT_v.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(198, 44)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 18)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Blechdicke s"
        '
        'CBO_s_v
        '
        Me.CBO_s_v.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBO_s_v.FormattingEnabled = True
        Me.CBO_s_v.Items.AddRange(New Object() {"0,4", "0,6", "0,8", "1", "1,5", "2", "2,5", "3", "3,5", "4", "4,5", "5", "6", "8", "10"})
        Me.CBO_s_v.Location = New System.Drawing.Point(201, 65)
        Me.CBO_s_v.Name = "CBO_s_v"
        Me.CBO_s_v.Size = New System.Drawing.Size(83, 27)
        Me.CBO_s_v.TabIndex = 6
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(356, 44)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(107, 18)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Ausgleichwert v"
        '
        'CBO_r
        '
        Me.CBO_r.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBO_r.FormattingEnabled = True
        Me.CBO_r.Location = New System.Drawing.Point(9, 65)
        Me.CBO_r.Name = "CBO_r"
        Me.CBO_r.Size = New System.Drawing.Size(83, 27)
        Me.CBO_r.TabIndex = 0
        Me.CBO_r.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(98, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 18)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "mm"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(414, 68)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 18)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "mm"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(290, 68)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 18)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "mm"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = Global.Konstruktion.My.Resources.Resources.Bieg1
        Me.PictureBox1.Location = New System.Drawing.Point(654, 117)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(194, 157)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TXT_v2)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.TXT_n)
        Me.GroupBox3.Controls.Add(Me.TXT_GestrL)
        Me.GroupBox3.Controls.Add(Me.TXT_d)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.TXT_c)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.TXT_b)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.TXT_a)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Button26)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.PictureBox2)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(18, 598)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1071, 195)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Zuschnittsermittlung für 90° Biegeteile DIN 6935 :1975-10"
        '
        'TXT_v2
        '
        Me.TXT_v2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_v2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_v2.Location = New System.Drawing.Point(959, 80)
        Me.TXT_v2.Name = "TXT_v2"
        Me.TXT_v2.ReadOnly = True
        Me.TXT_v2.Size = New System.Drawing.Size(48, 27)
        Me.TXT_v2.TabIndex = 0
        Me.TXT_v2.TabStop = False
        Me.TXT_v2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(631, 113)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(33, 19)
        Me.Label32.TabIndex = 7
        Me.Label32.Text = "mm"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(1013, 83)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(33, 19)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "mm"
        '
        'TXT_n
        '
        Me.TXT_n.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_n.Location = New System.Drawing.Point(959, 47)
        Me.TXT_n.Name = "TXT_n"
        Me.TXT_n.Size = New System.Drawing.Size(48, 27)
        Me.TXT_n.TabIndex = 5
        Me.TXT_n.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_GestrL
        '
        Me.TXT_GestrL.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_GestrL.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_GestrL.Location = New System.Drawing.Point(539, 110)
        Me.TXT_GestrL.Name = "TXT_GestrL"
        Me.TXT_GestrL.ReadOnly = True
        Me.TXT_GestrL.Size = New System.Drawing.Size(86, 27)
        Me.TXT_GestrL.TabIndex = 0
        Me.TXT_GestrL.TabStop = False
        Me.TXT_GestrL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_d
        '
        Me.TXT_d.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_d.Location = New System.Drawing.Point(755, 146)
        Me.TXT_d.Name = "TXT_d"
        Me.TXT_d.Size = New System.Drawing.Size(86, 27)
        Me.TXT_d.TabIndex = 4
        Me.TXT_d.Text = "0"
        Me.TXT_d.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(845, 148)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 19)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "mm"
        '
        'TXT_c
        '
        Me.TXT_c.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_c.Location = New System.Drawing.Point(755, 113)
        Me.TXT_c.Name = "TXT_c"
        Me.TXT_c.Size = New System.Drawing.Size(86, 27)
        Me.TXT_c.TabIndex = 3
        Me.TXT_c.Text = "0"
        Me.TXT_c.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(505, 113)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(28, 19)
        Me.Label29.TabIndex = 7
        Me.Label29.Text = "L ="
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(924, 82)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(28, 19)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "v ="
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(845, 115)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(33, 19)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "mm"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(924, 49)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 19)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "n ="
        '
        'TXT_b
        '
        Me.TXT_b.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_b.Location = New System.Drawing.Point(755, 81)
        Me.TXT_b.Name = "TXT_b"
        Me.TXT_b.Size = New System.Drawing.Size(86, 27)
        Me.TXT_b.TabIndex = 2
        Me.TXT_b.Text = "0"
        Me.TXT_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(720, 148)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 19)
        Me.Label26.TabIndex = 7
        Me.Label26.Text = "d ="
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(845, 83)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(33, 19)
        Me.Label23.TabIndex = 7
        Me.Label23.Text = "mm"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(720, 115)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(28, 19)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "c ="
        '
        'TXT_a
        '
        Me.TXT_a.AcceptsReturn = True
        Me.TXT_a.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_a.Location = New System.Drawing.Point(755, 48)
        Me.TXT_a.Name = "TXT_a"
        Me.TXT_a.Size = New System.Drawing.Size(86, 27)
        Me.TXT_a.TabIndex = 1
        Me.TXT_a.Text = "0"
        Me.TXT_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(720, 83)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 19)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "b ="
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(845, 50)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(33, 19)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "mm"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(720, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 19)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "a ="
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button26.Enabled = False
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button26.FlatAppearance.BorderSize = 2
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(509, 48)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(189, 42)
        Me.Button26.TabIndex = 0
        Me.Button26.TabStop = False
        Me.Button26.Text = "L = a + b + c + ... - n · v"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(505, 26)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(126, 19)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "Gestreckte Länge"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(205, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(192, 114)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "L  gestreckte Länge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a, b, c   Längen der Schenkel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "s  Bl" & _
    "echdicke" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "r  Biegeradius" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n  Anzahl der Bi" & _
    "egestellen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "v  Ausgleichwert" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = Global.Konstruktion.My.Resources.Resources.Bieg2
        Me.PictureBox2.Location = New System.Drawing.Point(9, 26)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(190, 147)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TXT_s_v)
        Me.GroupBox4.Controls.Add(Me.TXT_r_v)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.TXT_k)
        Me.GroupBox4.Controls.Add(Me.TXT_v3)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label53)
        Me.GroupBox4.Controls.Add(Me.Label52)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.TXT_Wb)
        Me.GroupBox4.Controls.Add(Me.TXT_GestrL2)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.TXT_b2)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.TXT_a2)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Button30)
        Me.GroupBox4.Controls.Add(Me.Button29)
        Me.GroupBox4.Controls.Add(Me.Button28)
        Me.GroupBox4.Controls.Add(Me.Button27)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.PictureBox4)
        Me.GroupBox4.Controls.Add(Me.PictureBox3)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(18, 809)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 20)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1071, 474)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Zuschnittsermittlung für Teile mit beliebigem Biegewinkel DIN 6935 :1975-10"
        '
        'TXT_s_v
        '
        Me.TXT_s_v.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_s_v.Location = New System.Drawing.Point(921, 181)
        Me.TXT_s_v.MaxLength = 5
        Me.TXT_s_v.Name = "TXT_s_v"
        Me.TXT_s_v.ReadOnly = True
        Me.TXT_s_v.Size = New System.Drawing.Size(48, 27)
        Me.TXT_s_v.TabIndex = 0
        Me.TXT_s_v.TabStop = False
        Me.TXT_s_v.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_r_v
        '
        Me.TXT_r_v.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_r_v.Location = New System.Drawing.Point(921, 148)
        Me.TXT_r_v.MaxLength = 5
        Me.TXT_r_v.Name = "TXT_r_v"
        Me.TXT_r_v.ReadOnly = True
        Me.TXT_r_v.Size = New System.Drawing.Size(48, 27)
        Me.TXT_r_v.TabIndex = 0
        Me.TXT_r_v.TabStop = False
        Me.TXT_r_v.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(429, 309)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(168, 34)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "für β über 165° bis 180°" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "v ≈ 0 (vernachlässigbar klein)"
        '
        'TXT_k
        '
        Me.TXT_k.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_k.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_k.Location = New System.Drawing.Point(921, 408)
        Me.TXT_k.Name = "TXT_k"
        Me.TXT_k.ReadOnly = True
        Me.TXT_k.Size = New System.Drawing.Size(48, 27)
        Me.TXT_k.TabIndex = 0
        Me.TXT_k.TabStop = False
        Me.TXT_k.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_v3
        '
        Me.TXT_v3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_v3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_v3.Location = New System.Drawing.Point(921, 219)
        Me.TXT_v3.Name = "TXT_v3"
        Me.TXT_v3.ReadOnly = True
        Me.TXT_v3.Size = New System.Drawing.Size(61, 27)
        Me.TXT_v3.TabIndex = 0
        Me.TXT_v3.TabStop = False
        Me.TXT_v3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(552, 101)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(33, 19)
        Me.Label33.TabIndex = 7
        Me.Label33.Text = "mm"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(974, 184)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(33, 19)
        Me.Label53.TabIndex = 7
        Me.Label53.Text = "mm"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(974, 151)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(33, 19)
        Me.Label52.TabIndex = 7
        Me.Label52.Text = "mm"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(988, 221)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(33, 19)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "mm"
        '
        'TXT_Wb
        '
        Me.TXT_Wb.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Wb.Location = New System.Drawing.Point(921, 115)
        Me.TXT_Wb.MaxLength = 6
        Me.TXT_Wb.Name = "TXT_Wb"
        Me.TXT_Wb.Size = New System.Drawing.Size(48, 27)
        Me.TXT_Wb.TabIndex = 5
        Me.TXT_Wb.Text = "0"
        Me.TXT_Wb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_GestrL2
        '
        Me.TXT_GestrL2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_GestrL2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_GestrL2.Location = New System.Drawing.Point(460, 98)
        Me.TXT_GestrL2.Name = "TXT_GestrL2"
        Me.TXT_GestrL2.ReadOnly = True
        Me.TXT_GestrL2.Size = New System.Drawing.Size(86, 27)
        Me.TXT_GestrL2.TabIndex = 0
        Me.TXT_GestrL2.TabStop = False
        Me.TXT_GestrL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(886, 410)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(28, 19)
        Me.Label49.TabIndex = 7
        Me.Label49.Text = "k ="
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(886, 184)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(28, 19)
        Me.Label51.TabIndex = 7
        Me.Label51.Text = "s ="
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(426, 101)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 19)
        Me.Label36.TabIndex = 7
        Me.Label36.Text = "L ="
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(886, 151)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(26, 19)
        Me.Label50.TabIndex = 7
        Me.Label50.Text = "r ="
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(886, 221)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(28, 19)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "v ="
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(975, 117)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(14, 19)
        Me.Label38.TabIndex = 7
        Me.Label38.Text = "°"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(886, 117)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(30, 19)
        Me.Label39.TabIndex = 7
        Me.Label39.Text = "β ="
        '
        'TXT_b2
        '
        Me.TXT_b2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_b2.Location = New System.Drawing.Point(921, 81)
        Me.TXT_b2.Name = "TXT_b2"
        Me.TXT_b2.Size = New System.Drawing.Size(86, 27)
        Me.TXT_b2.TabIndex = 2
        Me.TXT_b2.Text = "0"
        Me.TXT_b2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(1011, 83)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(33, 19)
        Me.Label41.TabIndex = 7
        Me.Label41.Text = "mm"
        '
        'TXT_a2
        '
        Me.TXT_a2.AcceptsReturn = True
        Me.TXT_a2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_a2.Location = New System.Drawing.Point(921, 48)
        Me.TXT_a2.Name = "TXT_a2"
        Me.TXT_a2.Size = New System.Drawing.Size(86, 27)
        Me.TXT_a2.TabIndex = 1
        Me.TXT_a2.Text = "0"
        Me.TXT_a2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(886, 83)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(29, 19)
        Me.Label43.TabIndex = 7
        Me.Label43.Text = "b ="
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(1011, 50)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(33, 19)
        Me.Label44.TabIndex = 7
        Me.Label44.Text = "mm"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(886, 50)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(29, 19)
        Me.Label45.TabIndex = 7
        Me.Label45.Text = "a ="
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button30.Enabled = False
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button30.FlatAppearance.BorderSize = 2
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(427, 408)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(169, 42)
        Me.Button30.TabIndex = 0
        Me.Button30.TabStop = False
        Me.Button30.Text = "k = 0,65 + 0,5 · log r/s"
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button29.Enabled = False
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button29.FlatAppearance.BorderSize = 2
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.Location = New System.Drawing.Point(427, 249)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(414, 42)
        Me.Button29.TabIndex = 0
        Me.Button29.TabStop = False
        Me.Button29.Text = "v = 2 · (r+s) · tan 180°-β / 2 - π · (180°-β / 180°) · (r+s/2 · k)"
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button28.Enabled = False
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button28.FlatAppearance.BorderSize = 2
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(427, 164)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(310, 42)
        Me.Button28.TabIndex = 0
        Me.Button28.TabStop = False
        Me.Button28.Text = "v = 2  · (r+s) - π · (180°-β / 180°) · (r+ s/2 · k)"
        Me.Button28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button27.Enabled = False
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button27.FlatAppearance.BorderSize = 2
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(427, 50)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(106, 42)
        Me.Button27.TabIndex = 0
        Me.Button27.TabStop = False
        Me.Button27.Text = "L = a + b - v"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(428, 227)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(246, 19)
        Me.Label42.TabIndex = 6
        Me.Label42.Text = "Ausgleichwert für β über 90° - 165°"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(428, 142)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(206, 19)
        Me.Label40.TabIndex = 6
        Me.Label40.Text = "Ausgleichwert für β = 0° - 90°"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(428, 386)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(118, 19)
        Me.Label48.TabIndex = 6
        Me.Label48.Text = "Korrekturfaktor"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(428, 28)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(126, 19)
        Me.Label46.TabIndex = 6
        Me.Label46.Text = "Gestreckte Länge"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(205, 26)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(177, 114)
        Me.Label47.TabIndex = 5
        Me.Label47.Text = "L  gestreckte Länge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a, b   Längen der Schenkel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "s  Bl" & _
    "echdicke" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "r  Biegeradius" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "β  Öffnungswinkel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "v  " & _
    "Ausgleichwert" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Image = Global.Konstruktion.My.Resources.Resources.k
        Me.PictureBox4.Location = New System.Drawing.Point(9, 266)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(210, 184)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = Global.Konstruktion.My.Resources.Resources.Bieg3
        Me.PictureBox3.Location = New System.Drawing.Point(9, 26)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(169, 225)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Chiller", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(956, 1302)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(139, 31)
        Me.Label54.TabIndex = 9
        Me.Label54.Text = "© K.Beispiel"
        '
        'FRM_Biegeumformen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(10, 0)
        Me.ClientSize = New System.Drawing.Size(1124, 798)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FRM_Biegeumformen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Biegeumformen"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Button19 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Button25 As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents CBO_Rm As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents CBO_s As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents TXT_r As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label5 As Label
    Friend WithEvents TXT_v As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents CBO_s_v As ComboBox
    Friend WithEvents Label13 As Label
    Friend WithEvents CBO_r As ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Button26 As Button
    Friend WithEvents TXT_a As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents TXT_v2 As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents TXT_n As TextBox
    Friend WithEvents TXT_d As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents TXT_c As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents TXT_b As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents TXT_GestrL As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents TXT_v3 As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents TXT_Wb As TextBox
    Friend WithEvents TXT_GestrL2 As TextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents TXT_b2 As TextBox
    Friend WithEvents Label41 As Label
    Friend WithEvents TXT_a2 As TextBox
    Friend WithEvents Label43 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Button27 As Button
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Button29 As Button
    Friend WithEvents Button28 As Button
    Friend WithEvents Button30 As Button
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Label35 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents TXT_k As TextBox
    Friend WithEvents Label49 As Label
    Friend WithEvents TXT_s_v As TextBox
    Friend WithEvents TXT_r_v As TextBox
    Friend WithEvents Label51 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label54 As Label
End Class
