''' <summary>
''' Checks the start-up form against tbl_00. The right name and password, submitted with Enter, hide
''' the login and open the main menu. A wrong password, the right one in upper case, or an empty
''' field leave the login visible with its message.
''' </summary>
Public Class LoginTests

    <Fact>
    Public Sub RichtigeAnmeldungÖffnetDasHauptmenü()
        Run(Sub()
                Dim login As New FRM_Login()
                login.Show()
                Ctl(login, "TXT_User").Text = "admin"
                Ctl(login, "TXT_PW").Text = "admin"
                Taste(Ctl(login, "TXT_PW"), Keys.Enter)
                Assert.False(login.Visible)
                Assert.NotNull(Offen("FRM_Hauptmenü"))
            End Sub)
    End Sub

    <Fact>
    Public Sub FalscheOderFehlendeDatenWerdenAbgewiesen()
        Run(Sub()
                Dim login As New FRM_Login()
                login.Show()
                Ctl(login, "TXT_User").Text = "admin"
                Ctl(login, "TXT_PW").Text = "falsch"
                Assert.Equal({"Zugriff verweigert!"}, Meldungen(Sub() Ctl(login, "BTM_Login").PerformClick()))
                ' Upper case is refused too, so the password match does not ignore case.
                Ctl(login, "TXT_PW").Text = "ADMIN"
                Assert.Equal({"Zugriff verweigert!"}, Meldungen(Sub() Ctl(login, "BTM_Login").PerformClick()))
                Ctl(login, "TXT_PW").Text = ""
                Assert.Equal({"Anwendername oder Passwort fehlt!"}, Meldungen(Sub() Ctl(login, "BTM_Login").PerformClick()))
                Assert.True(login.Visible)
                login.Close()
            End Sub)
    End Sub
End Class
