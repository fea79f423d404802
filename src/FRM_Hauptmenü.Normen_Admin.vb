Imports MySql.Data.MySqlClient
Imports System.Net
Imports System.IO

Partial Public Class FRM_Hauptmenü
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves edits to the norm whose key is in TXT_ID_Normen. The branch depends on
    ''' TXT_NormDateiName: empty means no new PDF was picked with BTM_PDF_Anhang, so the stored Pfad
    ''' stays as it is and edit mode ends right here; a file name means Pfad is rewritten and the
    ''' PDF is uploaded, and Upload_Done resets the form later.
    ''' </summary>
    Private Sub BTM_Normen_Save1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTM_Normen_Save1.Click
        If TXT_NormDateiName.Text = "" Then

            ' Backslashes and apostrophes in the local path are doubled; this UPDATE leaves out
            ' the Pfad column, so the rewritten text is not written to the table.
            TXT_PDF_Pfad.Text = Replace(TXT_PDF_Pfad.Text, "\", "\\")
            TXT_PDF_Pfad.Text = Replace(TXT_PDF_Pfad.Text, "'", "''")

            Try
                con.Open()
                ' Pfad is not in this statement, so an existing link to the stored PDF survives an
                ' edit of the text fields; the placeholders take the text box values as
                ' parameters, so quotes in them need no escaping.
                SQL = "UPDATE db_konstruktion.tbl_normen SET
                    Norm_KZ=@Norm_KZ,
                    Norm=@Norm,
                    Thema=@Thema,
                    Ausgabe=@Ausgabe,
                    Status=@Status,
                    Ersatz=@Ersatz,
                    Ersetzt=@Ersetzt
                    WHERE ID_Norm = @ID_Norm"

                'Befehl ausführen
                myCmd = New MySqlCommand(SQL, con)
                myCmd.Parameters.AddWithValue("@Norm_KZ", TXT_Norm_KZ.Text)
                ' Norm comes from the search box of the selected family: RB_EN picks the EN box,
                ' otherwise RB_ISO picks the ISO box, and with neither checked (DIN) the plain
                ' search box is used. Example: RB_EN off and RB_ISO on gives
                ' TXT_Suche_Norm_ISO.Text.
                myCmd.Parameters.AddWithValue("@Norm", If(RB_EN.Checked, TXT_Suche_Norm_EN.Text, If(RB_ISO.Checked, TXT_Suche_Norm_ISO.Text, TXT_Suche_Norm.Text)))
                myCmd.Parameters.AddWithValue("@Thema", TXT_Thema.Text)
                myCmd.Parameters.AddWithValue("@Ausgabe", TXT_Ausgabe.Text)
                myCmd.Parameters.AddWithValue("@Status", TXT_Status.Text)
                myCmd.Parameters.AddWithValue("@Ersatz", TXT_Ersatz.Text)
                myCmd.Parameters.AddWithValue("@Ersetzt", TXT_Ersetzt.Text)
                myCmd.Parameters.AddWithValue("@ID_Norm", TXT_ID_Normen.Text)
                ' con, SQL, myCmd and LESEN are form-level fields shared by every database handler
                ' in this file, so each handler opens con itself and has to close it before the
                ' next one runs.
                LESEN = myCmd.ExecuteReader()
                con.Close()
            Catch myerror As MySqlException
                ' Only MySqlException is caught; Exit Sub then skips the success message and
                ' leaves the fields editable, so the user can retry.
                MessageBox.Show(myerror.Message)
                Exit Sub
            Finally
                ' Finally also runs on the Exit Sub path, so the connection is closed there too;
                ' closing an already closed connection does nothing.
                con.Close()
            End Try

            MessageBox.Show("Daten wurden geändert!")

            ' Edit mode ends: the fields go back to read-only, the Save1/Cancel1 pair is hidden
            ' and BTM_Neue_Norm is shown again.
            TXT_Thema.ReadOnly = True
            TXT_Ausgabe.ReadOnly = True
            TXT_Ausgabe.Visible = False
            CBO_Ausgabe.Enabled = False
            TXT_Ersatz.ReadOnly = True
            TXT_Status.ReadOnly = True
            TXT_Ersetzt.ReadOnly = True

            BTM_Neue_Norm.Visible = True
            BTM_Neue_Norm.Enabled = True
            BTM_Normen_Save1.Visible = False
            BTM_Normen_Cancel1.Visible = False
            BTM_PDF_Anhang.Visible = False
            TXT_NormDateiName.Visible = False

            ' Change stays enabled because TXT_ID_Normen still holds the key of the norm just
            ' saved.
            BTM_Normen_Change.Enabled = True

        Else

            ' Here the rewritten text is used afterwards, because UploadNormenNeu builds its
            ' FileInfo from TXT_PDF_Pfad.
            TXT_PDF_Pfad.Text = Replace(TXT_PDF_Pfad.Text, "\", "\\")
            TXT_PDF_Pfad.Text = Replace(TXT_PDF_Pfad.Text, "'", "''")

            Try
                con.Open()
                ' This variant also rewrites Pfad so the row points at the FTP folder plus the
                ' newly chosen file name.
                SQL = "UPDATE db_konstruktion.tbl_normen SET
                    Norm_KZ=@Norm_KZ,
                    Norm=@Norm,
                    Thema=@Thema,
                    Ausgabe=@Ausgabe,
                    Status=@Status,
                    Ersatz=@Ersatz,
                    Ersetzt=@Ersetzt,
                    Pfad=@Pfad
                    WHERE ID_Norm = @ID_Norm"

                'Befehl ausführen
                myCmd = New MySqlCommand(SQL, con)
                myCmd.Parameters.AddWithValue("@Norm_KZ", TXT_Norm_KZ.Text)
                myCmd.Parameters.AddWithValue("@Norm", If(RB_EN.Checked, TXT_Suche_Norm_EN.Text, If(RB_ISO.Checked, TXT_Suche_Norm_ISO.Text, TXT_Suche_Norm.Text)))
                myCmd.Parameters.AddWithValue("@Thema", TXT_Thema.Text)
                myCmd.Parameters.AddWithValue("@Ausgabe", TXT_Ausgabe.Text)
                myCmd.Parameters.AddWithValue("@Status", TXT_Status.Text)
                myCmd.Parameters.AddWithValue("@Ersatz", TXT_Ersatz.Text)
                myCmd.Parameters.AddWithValue("@Ersetzt", TXT_Ersetzt.Text)
                ' Pfad is built from the bare file name set by BTM_PDF_Anhang, and UploadNormenNeu
                ' uploads under FileInfo.Name of the chosen path, so row and remote file use the
                ' same name. Example: choosing C:\Normen\DIN 1.pdf stores the folder prefix
                ' followed by DIN 1.pdf.
                myCmd.Parameters.AddWithValue("@Pfad", "ftp://files.example/normen/" & TXT_NormDateiName.Text)
                myCmd.Parameters.AddWithValue("@ID_Norm", TXT_ID_Normen.Text)
                LESEN = myCmd.ExecuteReader()
                con.Close()
            Catch myerror As MySqlException
                MessageBox.Show(myerror.Message)
                Exit Sub
            Finally
                con.Close()
            End Try

            ' The row is already updated at this point; the message and form reset come from
            ' Upload_Done when the transfer ends, and they also happen if the upload fails.
            UploadNormenNeu()

        End If
    End Sub

    ''' <summary>
    ''' Discards an edit by clearing every norm field, including the key in TXT_ID_Normen; Change is
    ''' disabled because afterwards no norm is loaded.
    ''' </summary>
    Private Sub BTM_Normen_Cancel1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTM_Normen_Cancel1.Click

        TXT_Suche_Norm.Text = ""
        TXT_Suche_Norm_EN.Text = ""
        TXT_Suche_Norm_ISO.Text = ""
        TXT_Thema.Text = ""
        TXT_Ausgabe.Text = ""
        CBO_Ausgabe.Text = ""
        ' CBO_Ausgabe is enabled again here, while both save paths leave it disabled.
        CBO_Ausgabe.Enabled = True
        TXT_Ersatz.Text = ""
        TXT_Status.Text = ""
        TXT_Ersetzt.Text = ""
        TXT_PDF_Pfad.Text = ""
        TXT_NormDateiName.Text = ""
        TXT_ID_Normen.Text = ""
        ' Navigating to about:blank empties the PDF preview in WB1.
        WB1.Navigate("about:blank")

        TXT_Thema.ReadOnly = True
        TXT_Ausgabe.ReadOnly = True
        TXT_Ausgabe.Visible = False
        TXT_Ersatz.ReadOnly = True
        TXT_Status.ReadOnly = True
        TXT_Ersetzt.ReadOnly = True

        BTM_Normen_Change.Enabled = False
        BTM_Neue_Norm.Visible = True
        BTM_Neue_Norm.Enabled = True
        BTM_Normen_Save1.Visible = False
        BTM_Normen_Cancel1.Visible = False
        BTM_PDF_Anhang.Visible = False
        TXT_NormDateiName.Visible = False

    End Sub

    ''' <summary>
    ''' Switches the norm panel into insert mode: all fields are cleared and made editable, Change
    ''' is hidden, and the Save2/Cancel2 pair for inserting is shown instead of the Save1/Cancel1
    ''' pair for editing.
    ''' </summary>
    Private Sub BTM_Neue_Norm_Click(ByVal sender As Object, ByVal e As EventArgs) _
    Handles BTM_Neue_Norm.Click
        'Form clear

        BTM_Vollansicht.Enabled = False
        ' BTM_Neue_Norm stays disabled until Save2 without a PDF, Upload_Done or Cancel2 enables
        ' it again.
        BTM_Neue_Norm.Enabled = False

        TXT_Suche_Norm.Text = ""
        TXT_Suche_Norm_EN.Text = ""
        TXT_Suche_Norm_ISO.Text = ""
        TXT_Thema.Text = ""
        TXT_Thema.ReadOnly = False
        TXT_Ausgabe.Text = ""
        ' In insert mode the edition is typed into TXT_Ausgabe, which is the box the INSERT reads;
        ' CBO_Ausgabe is disabled.
        TXT_Ausgabe.Visible = True
        TXT_Ausgabe.ReadOnly = False
        CBO_Ausgabe.Text = ""
        CBO_Ausgabe.Enabled = False
        TXT_Ersatz.Text = ""
        TXT_Ersatz.ReadOnly = False
        TXT_Status.Text = ""
        TXT_Status.ReadOnly = False
        TXT_Ersetzt.Text = ""
        TXT_Ersetzt.ReadOnly = False
        TXT_PDF_Pfad.Text = ""
        TXT_NormDateiName.Text = ""
        ' An empty TXT_ID_Normen marks that no existing row is loaded; the INSERT in Save2 does
        ' not read it.
        TXT_ID_Normen.Text = ""

        BTM_Normen_Change.Visible = False
        TXT_NormDateiName.Visible = True
        BTM_PDF_Anhang.Visible = True

        WB1.Navigate("about:blank")

        BTM_Normen_Save2.Visible = True
        BTM_Normen_Cancel2.Visible = True

        ' New entries start as DIN: with RB_DIN checked the Norm value is taken from
        ' TXT_Suche_Norm, and Norm_KZ is preset to match.
        RB_DIN.Checked = True

        'DIN OK
        TXT_Norm_KZ.Text = "DIN"

        TXT_Suche_Norm.Select()


    End Sub

    ''' <summary>
    ''' Lets the user pick one PDF, shows it in WB1 and keeps the full path in TXT_PDF_Pfad and the
    ''' bare name in TXT_NormDateiName. Both save handlers depend on these two boxes: the name goes
    ''' into Pfad and the path is what gets uploaded. Cancelling the dialog leaves both unchanged.
    ''' </summary>
    Private Sub BTM_PDF_Anhang_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTM_PDF_Anhang.Click

        Dim ofd As OpenFileDialog = New OpenFileDialog() With {
            .Filter = "nur PDF Dateien|*.pdf;"
        }

        If ofd.ShowDialog() = DialogResult.OK Then
            WB1.Navigate(ofd.FileName)
            TXT_PDF_Pfad.Text = ofd.FileName
            ' Example: for D:\Scan\ISO 4014.pdf the name box receives ISO 4014.pdf.
            TXT_NormDateiName.Text = IO.Path.GetFileName(ofd.FileName)

        End If

    End Sub

    ''' <summary>
    ''' Inserts a new norm row. The three buttons are disabled first so a second click cannot start
    ''' another INSERT or swap the file while the save and a possible upload run; every exit path
    ''' below enables them again.
    ''' </summary>
    Private Sub BTM_Normen_Save2_Click(sender As Object, e As EventArgs) Handles BTM_Normen_Save2.Click

        BTM_Normen_Save2.Enabled = False
        BTM_Normen_Cancel2.Enabled = False
        BTM_PDF_Anhang.Enabled = False

        ' Without a PDF the row still gets a Pfad, pointing at KeineVorschau.pdf in the FTP
        ' folder; this name is only written to the table, since the empty-path check after the
        ' INSERT skips the upload.
        If TXT_PDF_Pfad.Text = "" Then
            TXT_NormDateiName.Text = "KeineVorschau.pdf"
        End If

        ' An empty path stays empty under both replacements, so the later check still sees that no
        ' PDF was chosen.
        TXT_PDF_Pfad.Text = Replace(TXT_PDF_Pfad.Text, "\", "\\")
        TXT_PDF_Pfad.Text = Replace(TXT_PDF_Pfad.Text, "'", "''")

        Try
            con.Open()
            ' INSERT ... SET is MySQL's column=value form of INSERT; ID_Norm is not set here.
            SQL = "INSERT INTO db_konstruktion.tbl_normen SET
                    Norm_KZ=@Norm_KZ,
                    Norm=@Norm,
                    Thema=@Thema,
                    Ausgabe=@Ausgabe,
                    Status=@Status,
                    Ersatz=@Ersatz,
                    Ersetzt=@Ersetzt,
                    Pfad=@Pfad"

            'Befehl ausführen
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@Norm_KZ", TXT_Norm_KZ.Text)
            myCmd.Parameters.AddWithValue("@Norm", If(RB_EN.Checked, TXT_Suche_Norm_EN.Text, If(RB_ISO.Checked, TXT_Suche_Norm_ISO.Text, TXT_Suche_Norm.Text)))
            myCmd.Parameters.AddWithValue("@Thema", TXT_Thema.Text)
            myCmd.Parameters.AddWithValue("@Ausgabe", TXT_Ausgabe.Text)
            myCmd.Parameters.AddWithValue("@Status", TXT_Status.Text)
            myCmd.Parameters.AddWithValue("@Ersatz", TXT_Ersatz.Text)
            myCmd.Parameters.AddWithValue("@Ersetzt", TXT_Ersetzt.Text)
            myCmd.Parameters.AddWithValue("@Pfad", "ftp://files.example/normen/" & TXT_NormDateiName.Text)
            LESEN = myCmd.ExecuteReader()
            con.Close()
        Catch myerror As MySqlException
            MessageBox.Show(myerror.Message)
            ' Nothing was saved, so the entry stays open for another try.
            BTM_Normen_Save2.Enabled = True
            BTM_Normen_Cancel2.Enabled = True
            BTM_PDF_Anhang.Enabled = True
            Exit Sub
        Finally
            con.Close()
        End Try

        ' With no PDF there is nothing to upload, so insert mode ends here and the buttons
        ' disabled at the start are enabled again; with a PDF, Upload_Done does the same reset.
        If TXT_PDF_Pfad.Text = "" Then

            MessageBox.Show("Daten wurden angelegt!")

            TXT_Thema.ReadOnly = True
            TXT_Ausgabe.ReadOnly = True
            TXT_Ausgabe.Visible = False
            CBO_Ausgabe.Enabled = False
            TXT_Ersatz.ReadOnly = True
            TXT_Status.ReadOnly = True
            TXT_Ersetzt.ReadOnly = True

            BTM_Neue_Norm.Enabled = True
            BTM_Normen_Change.Visible = True
            TXT_NormDateiName.Visible = False
            BTM_PDF_Anhang.Enabled = True
            BTM_PDF_Anhang.Visible = False

            BTM_Normen_Save2.Enabled = True
            BTM_Normen_Save2.Visible = False
            BTM_Normen_Cancel2.Enabled = True
            BTM_Normen_Cancel2.Visible = False

        Else

            ' The row already exists here; UploadNormenNeu only transfers the file, and
            ' Upload_Done reports and resets.
            UploadNormenNeu()

        End If
    End Sub

    ''' <summary>
    ''' Uploads the local PDF named in TXT_PDF_Pfad to the FTP folder under FileInfo.Name, the same
    ''' name the save handlers wrote into Pfad. The method returns at once; the result arrives in
    ''' Upload_Done.
    ''' </summary>
    Private Sub UploadNormenNeu()

        Dim aClient As WebClient = Nothing
        Dim aFile As FileInfo = Nothing
        Dim aUri As Uri = Nothing

        ' FTP user name and password come from the appSettings keys FtpBenutzer and FtpPasswort of
        ' the application configuration.
        Dim aCredental As System.Net.NetworkCredential = New System.Net.NetworkCredential(ConfigurationManager.AppSettings("FtpBenutzer"), ConfigurationManager.AppSettings("FtpPasswort"))

        aFile = New FileInfo(TXT_PDF_Pfad.Text)
        aUri = New Uri("ftp://files.example/normen/" & aFile.Name)

        ' Proxy = Nothing sends the request straight to the FTP server rather than through the
        ' system proxy.
        aClient = New WebClient With {
            .Proxy = Nothing,
            .Credentials = aCredental
        }

        ' UploadFileAsync starts the transfer and returns without waiting, so this method ends
        ' before the file has been sent.
        aClient.UploadFileAsync(aUri, aFile.FullName)

        ' Upload_Done receives UploadFileCompleted and finishes both save paths that upload a
        ' file.
        AddHandler aClient.UploadFileCompleted, AddressOf Upload_Done

    End Sub

    ''' <summary>
    ''' Runs when the upload from UploadNormenNeu ends, whether Save1 (edit) or Save2 (insert)
    ''' started it. It reports the result and then resets the whole norm panel in every case,
    ''' failure included.
    ''' </summary>
    Private Sub Upload_Done(ByVal sender As Object, ByVal e As System.Net.UploadFileCompletedEventArgs)

        ' Success needs both no error and no cancellation; a cancelled transfer without an error
        ' shows no message but still resets the form.
        If e.Error Is Nothing AndAlso Not e.Cancelled Then

            MessageBox.Show("Daten wurden angelegt!")

        Else


            If Not e.Error Is Nothing Then
                MessageBox.Show(e.Error.Message)
            End If

        End If

        ' This reset also clears TXT_ID_Normen, so after an upload no norm stays loaded, unlike
        ' Save1 without a file.
        TXT_Suche_Norm.Text = ""
        TXT_Suche_Norm_EN.Text = ""
        TXT_Suche_Norm_ISO.Text = ""
        TXT_Thema.Text = ""
        TXT_Ausgabe.Text = ""
        CBO_Ausgabe.Text = ""
        TXT_Ersatz.Text = ""
        TXT_Status.Text = ""
        TXT_Ersetzt.Text = ""
        TXT_PDF_Pfad.Text = ""
        TXT_NormDateiName.Text = ""
        TXT_ID_Normen.Text = ""
        WB1.Navigate("about:blank")

        TXT_Thema.ReadOnly = True
        TXT_Ausgabe.ReadOnly = True
        TXT_Ausgabe.Visible = False
        CBO_Ausgabe.Enabled = False
        TXT_Ersatz.ReadOnly = True
        TXT_Status.ReadOnly = True
        TXT_Ersetzt.ReadOnly = True
        ' Both button pairs are hidden and Save2, Cancel2 and BTM_PDF_Anhang are enabled again,
        ' because this handler cannot tell which save started the upload.
        BTM_Neue_Norm.Visible = True
        BTM_Neue_Norm.Enabled = True
        BTM_Normen_Change.Visible = True
        TXT_NormDateiName.Visible = False
        BTM_PDF_Anhang.Enabled = True
        BTM_PDF_Anhang.Visible = False
        BTM_Normen_Save1.Visible = False
        BTM_Normen_Cancel1.Visible = False
        BTM_Normen_Save2.Enabled = True
        BTM_Normen_Save2.Visible = False
        BTM_Normen_Cancel2.Enabled = True
        BTM_Normen_Cancel2.Visible = False

        ' Normen_Auto, Normen_EN_Auto and Normen_ISO_Auto are called only after an upload; the
        ' saves without a file do not call them.
        Normen_Auto()
        Normen_EN_Auto()
        Normen_ISO_Auto()

        TXT_Suche_Norm.Select()
    End Sub


    ''' <summary>
    ''' Leaves insert mode without saving: clears the fields, hides Save2/Cancel2 and the attachment
    ''' controls and shows Change again.
    ''' </summary>
    Private Sub BTM_Normen_Cancel2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTM_Normen_Cancel2.Click
        TXT_Suche_Norm.Text = ""
        TXT_Suche_Norm_EN.Text = ""
        TXT_Suche_Norm_ISO.Text = ""
        TXT_Thema.Text = ""
        TXT_Ausgabe.Text = ""
        CBO_Ausgabe.Text = ""
        TXT_Ersatz.Text = ""
        TXT_Status.Text = ""
        TXT_Ersetzt.Text = ""
        TXT_PDF_Pfad.Text = ""
        TXT_NormDateiName.Text = ""
        TXT_ID_Normen.Text = ""

        TXT_Thema.ReadOnly = True
        TXT_Ausgabe.ReadOnly = True
        TXT_Ausgabe.Visible = False
        CBO_Ausgabe.Enabled = False
        TXT_Ersatz.ReadOnly = True
        TXT_Status.ReadOnly = True
        TXT_Ersetzt.ReadOnly = True
        BTM_Normen_Change.Visible = True
        BTM_Neue_Norm.Enabled = True
        TXT_NormDateiName.Visible = False

        WB1.Navigate("about:blank")

        BTM_PDF_Anhang.Visible = False

        'Speichern Visible
        BTM_Normen_Save2.Visible = False
        'Verwerfen Visible
        BTM_Normen_Cancel2.Visible = False

    End Sub

    ''' <summary>
    ''' Opens the default instance of FRM_PDF_Zoom; Show is not modal, so this form stays usable.
    ''' </summary>
    Private Sub Vollansicht_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles BTM_Vollansicht.Click

        FRM_PDF_Zoom.Show()

    End Sub

    ''' <summary>
    ''' Loads the account picked in CBO_User from tbl_00 into the account fields. If several rows
    ''' share the user name, each overwrites the fields and the last row read wins; if none match,
    ''' the fields keep their earlier values.
    ''' </summary>
    Private Sub CBO_User_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CBO_User.SelectedIndexChanged

        'Lesen
        Try
            con.Open()
            SQL = "SELECT * FROM db_konstruktion.tbl_00 WHERE User = @User"

            'SELECT Befehl mit Argumenten ausführen
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@User", CBO_User.Text)

            'Lesen
            LESEN = myCmd.ExecuteReader()

            Dim ID_Login, User, PW, Firma, App, LesenWert, Erstellen, Aendern As String

            While LESEN.Read()

                ID_Login = LESEN.GetString("ID_Login")
                User = LESEN.GetString("User")
                PW = LESEN.GetString("PW")
                Firma = LESEN.GetString("Firma")
                App = LESEN.GetString("App")
                LesenWert = LESEN.GetString("Lesen")
                Erstellen = LESEN.GetString("Erstellen")
                Aendern = LESEN.GetString("Aendern")

                ' Setting TXT_ID_Login raises TXT_ID_Login_TextChanged, which enables Change and
                ' Delete for any non-empty ID; the password check after the loop runs later and
                ' overrides that.
                TXT_ID_Login.Text = ID_Login
                TXT_User.Text = User
                TXT_PW.Text = PW
                TXT_Firma.Text = Firma
                TXT_App.Text = App
                ' The rights are stored as text; CBool accepts the True/False strings that the
                ' admin save handlers write with CStr, and numeric strings such as 1 or 0 as well.
                ChB_Lesen.Checked = CBool(LesenWert)
                ChB_Erstellen.Checked = CBool(Erstellen)
                ChB_Aendern.Checked = CBool(Aendern)

            End While

            con.Close()

            ' Change and Delete need both a loaded account and TXT_Passwort_Admin equal to the
            ' appSettings key Adminpasswort. Example: an account is selected but the box is empty,
            ' so both buttons stay disabled.
            If TXT_ID_Login.Text = "" Or TXT_Passwort_Admin.Text <> ConfigurationManager.AppSettings("Adminpasswort") Then

                BTM_Change_Admin.Enabled = False
                BTM_Delete_Admin.Enabled = False

            Else

                BTM_Change_Admin.Enabled = True
                BTM_Delete_Admin.Enabled = True

            End If

        Catch ex As Exception
            ' This handler catches every exception type, not only MySqlException as the save
            ' handlers do.
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Pressing Enter in the admin password box runs the check in PW_Admin.
    ''' </summary>
    Private Sub TXT_Passwort_Admin_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TXT_Passwort_Admin.KeyDown
        If e.KeyCode = Keys.Enter Then
            PW_Admin()
        End If
    End Sub


    ''' <summary>
    ''' Compares TXT_Passwort_Admin with the Adminpasswort setting and shows or hides the account
    ''' fields and rights boxes to match. Change and Delete are then set again by the stricter rule
    ''' used elsewhere, which also needs a loaded account.
    ''' </summary>
    Private Sub PW_Admin()

        Dim Passwort As String = ConfigurationManager.AppSettings("Adminpasswort")

        If TXT_Passwort_Admin.Text = Passwort Then

            BTM_Change_Admin.Enabled = True
            BTM_Delete_Admin.Enabled = True
            RB_Anlegen.Enabled = True

            TXT_User.Visible = True
            TXT_PW.Visible = True
            TXT_Firma.Visible = True
            TXT_App.Visible = True
            LBL_User.Visible = True
            LBL_PW.Visible = True
            LBL_Firma.Visible = True
            LBL_App.Visible = True
            LBL_Berechtigungen.Visible = True
            ChB_Lesen.Visible = True
            ChB_Erstellen.Visible = True
            ChB_Aendern.Visible = True


        Else

            MessageBox.Show("Zugriff verweigert!")

            BTM_Change_Admin.Enabled = False
            BTM_Delete_Admin.Enabled = False
            RB_Anlegen.Enabled = False

            TXT_User.Visible = False
            TXT_PW.Visible = False
            TXT_Firma.Visible = False
            TXT_App.Visible = False
            LBL_User.Visible = False
            LBL_PW.Visible = False
            LBL_Firma.Visible = False
            LBL_App.Visible = False
            LBL_Berechtigungen.Visible = False
            ChB_Lesen.Visible = False
            ChB_Erstellen.Visible = False
            ChB_Aendern.Visible = False

        End If

        ' Example: a correct password with no account selected enables both buttons above and
        ' disables them again here; they stay enabled only when TXT_ID_Login holds an ID.
        If TXT_ID_Login.Text = "" Or TXT_Passwort_Admin.Text <> Passwort Then

            BTM_Change_Admin.Enabled = False
            BTM_Delete_Admin.Enabled = False

        Else

            BTM_Change_Admin.Enabled = True
            BTM_Delete_Admin.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Any Backspace in the password box locks the admin area again: buttons disabled, create pair
    ''' and account fields hidden. The Verwerfen, speichern and Anlegen handlers rely on this by
    ''' sending a Backspace to the box.
    ''' </summary>
    Private Sub Admin_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TXT_Passwort_Admin.KeyUp

        If e.KeyCode = Keys.Back Then

            BTM_Change_Admin.Enabled = False
            BTM_Delete_Admin.Enabled = False
            BTM_Anlegen_Admin.Visible = False
            BTM_Verwerfen_Admin.Visible = False
            RB_Anlegen.Enabled = False

            TXT_User.Visible = False
            TXT_PW.Visible = False
            TXT_Firma.Visible = False
            TXT_App.Visible = False
            LBL_User.Visible = False
            LBL_PW.Visible = False
            LBL_Firma.Visible = False
            LBL_App.Visible = False
            LBL_Berechtigungen.Visible = False
            ChB_Lesen.Visible = False
            ChB_Erstellen.Visible = False
            ChB_Aendern.Visible = False
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Runs on every change of RB_Anlegen.Checked, including unchecking. It prepares a blank
    ''' account: the user list is locked, the loaded account is cleared and the fields become
    ''' editable, with Lesen preset on and the other two rights off.
    ''' </summary>
    Private Sub RB_Anlegen_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Anlegen.CheckedChanged

        BTM_Change_Admin.Enabled = False
        BTM_Delete_Admin.Enabled = False

        BTM_Anlegen_Admin.Visible = True
        BTM_Verwerfen_Admin.Visible = True

        CBO_User.Enabled = False
        CBO_User.Text = ""
        ' Clearing TXT_ID_Login also raises its TextChanged handler, which disables Change and
        ' Delete.
        TXT_ID_Login.Text = ""
        TXT_User.Text = ""
        TXT_PW.Text = ""
        TXT_Firma.Text = ""

        TXT_User.ReadOnly = False
        TXT_PW.ReadOnly = False
        TXT_Firma.ReadOnly = False

        ChB_Lesen.Enabled = True
        ChB_Lesen.Checked = True
        ChB_Erstellen.Enabled = True
        ChB_Erstellen.Checked = False
        ChB_Aendern.Enabled = True
        ChB_Aendern.Checked = False

    End Sub

    ''' <summary>
    ''' Opens the loaded account for editing; Delete and RB_Anlegen are disabled so the record
    ''' cannot be deleted or the mode switched while Save or Discard is pending. TXT_App stays
    ''' read-only, and the UPDATE in BTM_speichern_Admin does not write App.
    ''' </summary>
    Private Sub BTM_Change_Admin_Click(sender As Object, e As EventArgs) Handles BTM_Change_Admin.Click

        TXT_User.ReadOnly = False
        TXT_PW.ReadOnly = False
        TXT_Firma.ReadOnly = False

        BTM_Delete_Admin.Enabled = False

        ChB_Lesen.Enabled = True
        ChB_Erstellen.Enabled = True
        ChB_Aendern.Enabled = True

        'Speichen Visible
        BTM_speichern_Admin.Visible = True
        BTM_Verwerfen_Admin.Visible = True

        RB_Anlegen.Enabled = False

    End Sub

    ''' <summary>
    ''' Discards an account edit or a new account: locks the fields and rights, hides Save and
    ''' Discard and goes back to search mode.
    ''' </summary>
    Private Sub BTM_Verwerfen_Admin_Click(sender As Object, e As EventArgs) Handles BTM_Verwerfen_Admin.Click

        'Textfields Readonly
        TXT_User.ReadOnly = True
        TXT_PW.ReadOnly = True
        TXT_Firma.ReadOnly = True

        'Speichern Visible
        BTM_speichern_Admin.Visible = False

        ChB_Lesen.Enabled = False
        ChB_Erstellen.Enabled = False
        ChB_Aendern.Enabled = False
        BTM_Delete_Admin.Enabled = True

        'Verwerfen Visible
        BTM_Verwerfen_Admin.Visible = False

        ' Checking RB_Suchen_Admin runs its handler, which hides the save and create buttons and
        ' enables CBO_User again.
        RB_Suchen_Admin.Checked = True
        RB_Anlegen.Checked = False
        RB_Anlegen.Enabled = True

        ' Focus must be on the password box so the Backspace queued by SendKeys reaches it and
        ' Admin_KeyUp locks the admin area; the box is then emptied, so the admin password has to
        ' be typed again.
        TXT_Passwort_Admin.Focus()
        SendKeys.Send("{BACKSPACE}")
        TXT_Passwort_Admin.Text = ""

    End Sub

    ''' <summary>
    ''' Writes the edited account back to the tbl_00 row whose ID_Login is in TXT_ID_Login.
    ''' </summary>
    Private Sub BTM_speichern_Admin_Click(sender As Object, e As EventArgs) Handles BTM_speichern_Admin.Click

        Try
            con.Open()
            SQL = "UPDATE db_konstruktion.tbl_00 SET
                    User=@User,
                    PW=@PW,
                    Firma=@Firma,
                    Lesen=@Lesen,
                    Erstellen=@Erstellen,
                    Aendern=@Aendern
                    WHERE ID_Login = @ID_Login"

            'Befehl ausführen
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@User", TXT_User.Text)
            myCmd.Parameters.AddWithValue("@PW", TXT_PW.Text)
            myCmd.Parameters.AddWithValue("@Firma", TXT_Firma.Text)
            ' Rights are stored as the strings True or False, the form CBool turns back into
            ' Booleans in CBO_User_SelectedIndexChanged.
            myCmd.Parameters.AddWithValue("@Lesen", CStr(ChB_Lesen.Checked))
            myCmd.Parameters.AddWithValue("@Erstellen", CStr(ChB_Erstellen.Checked))
            myCmd.Parameters.AddWithValue("@Aendern", CStr(ChB_Aendern.Checked))
            myCmd.Parameters.AddWithValue("@ID_Login", TXT_ID_Login.Text)
            LESEN = myCmd.ExecuteReader()
            con.Close()
        Catch myerror As MySqlException
            MessageBox.Show(myerror.Message)
            ' On a database error the fields stay editable so the user can correct them and save
            ' again.
            Exit Sub
        Finally
            con.Close()
        End Try

        'Textfields Readonly
        TXT_User.ReadOnly = True
        TXT_PW.ReadOnly = True
        TXT_Firma.ReadOnly = True

        'Speichern Visible
        BTM_Delete_Admin.Enabled = True
        ChB_Lesen.Enabled = False
        ChB_Erstellen.Enabled = False
        ChB_Aendern.Enabled = False
        BTM_speichern_Admin.Visible = False
        'Verwerfen Visible
        BTM_Verwerfen_Admin.Visible = False

        ' Checking RB_Anlegen first runs its handler, which clears the account fields and
        ' TXT_ID_Login; checking RB_Suchen_Admin then runs its handler, which hides the create
        ' buttons and enables CBO_User. Each handler runs only if the value actually changes.
        RB_Anlegen.Checked = True
        RB_Suchen_Admin.Checked = True
        RB_Anlegen.Enabled = True

        TXT_Passwort_Admin.Focus()
        SendKeys.Send("{BACKSPACE}")
        TXT_Passwort_Admin.Text = ""

        MessageBox.Show("Daten wurden geändert!")

    End Sub

    ''' <summary>
    ''' Returns the admin panel to search mode: account fields and rights are locked, CBO_User is
    ''' usable again, and Change/Delete follow the same account-plus-password rule as
    ''' CBO_User_SelectedIndexChanged.
    ''' </summary>
    Private Sub RB_Suchen_Admin_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) _
    Handles RB_Suchen_Admin.CheckedChanged

        If TXT_ID_Login.Text = "" Or TXT_Passwort_Admin.Text <> ConfigurationManager.AppSettings("Adminpasswort") Then

            BTM_Change_Admin.Enabled = False
            BTM_Delete_Admin.Enabled = False

        Else

            BTM_Change_Admin.Enabled = True
            BTM_Delete_Admin.Enabled = True

        End If

        BTM_speichern_Admin.Visible = False
        BTM_Verwerfen_Admin.Visible = False
        BTM_Anlegen_Admin.Visible = False
        CBO_User.Enabled = True
        TXT_User.ReadOnly = True
        TXT_PW.ReadOnly = True
        TXT_Firma.ReadOnly = True

        ChB_Lesen.Enabled = False
        ChB_Erstellen.Enabled = False
        ChB_Aendern.Enabled = False

    End Sub

    ''' <summary>
    ''' Enables Change and Delete whenever an account ID is present and disables them when it is
    ''' empty, without looking at the admin password; CBO_User_SelectedIndexChanged applies the
    ''' password rule after filling the ID, so its result wins there.
    ''' </summary>
    Private Sub TXT_ID_Login_TextChanged(sender As Object, e As EventArgs) Handles TXT_ID_Login.TextChanged

        If TXT_ID_Login.Text = "" Then

            BTM_Change_Admin.Enabled = False
            BTM_Delete_Admin.Enabled = False

        Else

            BTM_Change_Admin.Enabled = True
            BTM_Delete_Admin.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Creates a new account. User name and password must both be non-empty; otherwise only a
    ''' message is shown and nothing is written.
    ''' </summary>
    Private Sub BTM_Anlegen_Admin_Click(sender As Object, e As EventArgs) Handles BTM_Anlegen_Admin.Click

        If TXT_User.Text = "" Or TXT_PW.Text = "" Then

            MessageBox.Show("Anwendername oder Passwort fehlt!")

        Else

            Try
                con.Open()
                ' ID_Login is not set; App is taken from TXT_App, which this handler leaves in
                ' place.
                SQL = "INSERT INTO db_konstruktion.tbl_00 SET
                    User=@User,
                    PW=@PW,
                    Firma=@Firma,
                    App=@App,
                    Lesen=@Lesen,
                    Erstellen=@Erstellen,
                    Aendern=@Aendern"

                'Befehl ausführen
                myCmd = New MySqlCommand(SQL, con)
                myCmd.Parameters.AddWithValue("@User", TXT_User.Text)
                myCmd.Parameters.AddWithValue("@PW", TXT_PW.Text)
                myCmd.Parameters.AddWithValue("@Firma", TXT_Firma.Text)
                myCmd.Parameters.AddWithValue("@App", TXT_App.Text)
                myCmd.Parameters.AddWithValue("@Lesen", CStr(ChB_Lesen.Checked))
                myCmd.Parameters.AddWithValue("@Erstellen", CStr(ChB_Erstellen.Checked))
                myCmd.Parameters.AddWithValue("@Aendern", CStr(ChB_Aendern.Checked))
                LESEN = myCmd.ExecuteReader()
                con.Close()
            Catch myerror As MySqlException
                MessageBox.Show(myerror.Message)
                Exit Sub
            Finally
                con.Close()
            End Try

            ' After the insert the user list is rebuilt from tbl_00 rows whose App equals TXT_App,
            ' so the new account appears in CBO_User.
            CBO_User.Items.Clear()

            TXT_ID_Login.Text = ""
            TXT_User.Text = ""
            TXT_PW.Text = ""
            TXT_Firma.Text = ""

            ChB_Lesen.Checked = True
            ChB_Erstellen.Checked = False
            ChB_Aendern.Checked = False

            ChB_Lesen.Enabled = False
            ChB_Erstellen.Enabled = False
            ChB_Aendern.Enabled = False

            Try
                con.Open()
                SQL = "SELECT * FROM db_konstruktion.tbl_00 WHERE App = @App"

                'SELECT Befehl mit Argumenten ausführen
                myCmd = New MySqlCommand(SQL, con)
                ' TXT_App was not cleared above, so it still holds the value just written into the
                ' new row.
                myCmd.Parameters.AddWithValue("@App", TXT_App.Text)

                'Lesen
                LESEN = myCmd.ExecuteReader()


                Dim User As String

                While LESEN.Read()

                    User = LESEN.GetString("User")

                    CBO_User.Items.Add(User)

                End While

                con.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                con.Close()
            End Try

            ' Same Backspace sequence as in the other admin handlers: the admin area is locked and
            ' the password must be entered again.
            TXT_Passwort_Admin.Focus()
            SendKeys.Send("{BACKSPACE}")
            TXT_Passwort_Admin.Text = ""

            MessageBox.Show("Anwender wurde angelegt!")

        End If

    End Sub


End Class
