<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Berechnungen_Gewichtskraft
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Berechnungen_Gewichtskraft))
        Me.lb_Kraft = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_Masse = New System.Windows.Forms.TextBox()
        Me.TXT_Erdbeschleunigung = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TXT_Kraft = New System.Windows.Forms.TextBox()
        Me.LB_Torlalin = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lb_Kraft
        '
        Me.lb_Kraft.AutoSize = True
        Me.lb_Kraft.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Kraft.Location = New System.Drawing.Point(166, 31)
        Me.lb_Kraft.Name = "lb_Kraft"
        Me.lb_Kraft.Size = New System.Drawing.Size(43, 17)
        Me.lb_Kraft.TabIndex = 1
        Me.lb_Kraft.Text = "Kraft"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(166, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Masse"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(166, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(138, 17)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Erdeschleunigung"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 19)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Gewichtskraft:"
        '
        'TXT_Masse
        '
        Me.TXT_Masse.AcceptsReturn = True
        Me.TXT_Masse.Location = New System.Drawing.Point(55, 64)
        Me.TXT_Masse.MaxLength = 10
        Me.TXT_Masse.Name = "TXT_Masse"
        Me.TXT_Masse.Size = New System.Drawing.Size(64, 27)
        Me.TXT_Masse.TabIndex = 1
        Me.TXT_Masse.Text = "0.00"
        Me.TXT_Masse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXT_Erdbeschleunigung
        '
        Me.TXT_Erdbeschleunigung.AcceptsReturn = True
        Me.TXT_Erdbeschleunigung.Location = New System.Drawing.Point(55, 97)
        Me.TXT_Erdbeschleunigung.MaxLength = 10
        Me.TXT_Erdbeschleunigung.Name = "TXT_Erdbeschleunigung"
        Me.TXT_Erdbeschleunigung.Size = New System.Drawing.Size(64, 27)
        Me.TXT_Erdbeschleunigung.TabIndex = 2
        Me.TXT_Erdbeschleunigung.Text = "9,81"
        Me.TXT_Erdbeschleunigung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(125, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 19)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "N"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(125, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 19)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "kg"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(125, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 19)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "m/s²"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(13, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 19)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Fg ="
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(18, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(33, 19)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "m ="
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(21, 100)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 19)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "g ="
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TXT_Kraft)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TXT_Erdbeschleunigung)
        Me.GroupBox1.Controls.Add(Me.lb_Kraft)
        Me.GroupBox1.Controls.Add(Me.TXT_Masse)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(15, 140)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 143)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Eingabefelder"
        '
        'TXT_Kraft
        '
        Me.TXT_Kraft.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Kraft.Location = New System.Drawing.Point(55, 31)
        Me.TXT_Kraft.Name = "TXT_Kraft"
        Me.TXT_Kraft.ReadOnly = True
        Me.TXT_Kraft.Size = New System.Drawing.Size(64, 27)
        Me.TXT_Kraft.TabIndex = 0
        Me.TXT_Kraft.TabStop = False
        Me.TXT_Kraft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LB_Torlalin
        '
        Me.LB_Torlalin.AutoSize = True
        Me.LB_Torlalin.Font = New System.Drawing.Font("Chiller", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Torlalin.Location = New System.Drawing.Point(520, 320)
        Me.LB_Torlalin.Name = "LB_Torlalin"
        Me.LB_Torlalin.Size = New System.Drawing.Size(112, 31)
        Me.LB_Torlalin.TabIndex = 5
        Me.LB_Torlalin.Text = "J.Torlalin"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.Gewichtskraft
        Me.PictureBox1.Location = New System.Drawing.Point(19, 37)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'FRM_Berechnungen_Gewichtskraft
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 361)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LB_Torlalin)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FRM_Berechnungen_Gewichtskraft"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gewichtskraft"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lb_Kraft As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TXT_Masse As TextBox
    Friend WithEvents TXT_Erdbeschleunigung As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LB_Torlalin As Label
    Friend WithEvents TXT_Kraft As TextBox
    Friend WithEvents PictureBox1 As PictureBox
End Class
