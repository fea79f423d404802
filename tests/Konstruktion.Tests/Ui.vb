Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user does. Everything runs on one UI thread, because the forms'
''' default instances and Mono's message queues belong to the thread that made them.
''' </summary>
Public Module Ui
    Private ReadOnly Aufträge As New BlockingCollection(Of Action)
    Private ReadOnly UiThread As Thread = Starten()

    ''' <summary>Texts of the message boxes shown since the last look; a timer closes each box.</summary>
    Private ReadOnly Texte As New List(Of String)
    Private Wächter As Windows.Forms.Timer

    Private Function Starten() As Thread
        Dim t As New Thread(Sub()
                                For Each auftrag In Aufträge.GetConsumingEnumerable()
                                    auftrag()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Private Sub BoxenSchließen()
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Texte.Add(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
            box.Close()
        Next
    End Sub

    ''' <summary>
    ''' Runs a test's body on the UI thread and rethrows what it threw there. A message box that the
    ''' test did not wait for fails it.
    ''' </summary>
    Public Sub Run(body As Action)
        Dim fehler As ExceptionDispatchInfo = Nothing
        Using fertig As New ManualResetEventSlim
            Aufträge.Add(Sub()
                             Try
                                 If Wächter Is Nothing Then
                                     Wächter = New Windows.Forms.Timer With {.Interval = 50}
                                     AddHandler Wächter.Tick, AddressOf BoxenSchließen
                                     Wächter.Start()
                                 End If
                                 Texte.Clear()
                                 body()
                                 Assert.Empty(Texte)
                             Catch ex As Exception
                                 fehler = ExceptionDispatchInfo.Capture(ex)
                             End Try
                             fertig.Set()
                         End Sub)
            fertig.Wait()
        End Using
        If fehler IsNot Nothing Then fehler.Throw()
    End Sub

    ''' <summary>The control of that name anywhere on the form, late bound like the program's code.</summary>
    Public Function Ctl(form As Form, name As String) As Object
        Return form.Controls.Find(name, True).Single()
    End Function

    ''' <summary>The texts of a combo box's items or of a text box's suggestions.</summary>
    Public Function Einträge(liste As IEnumerable) As String()
        Return liste.Cast(Of Object)().Select(Function(e) e.ToString()).ToArray()
    End Function

    ''' <summary>The shown form of that name, or Nothing.</summary>
    Public Function Offen(name As String) As Form
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = name AndAlso f.Visible)
    End Function

    ''' <summary>The main menu, after a login with the seeded account where none is open yet.</summary>
    Public Function Hauptmenü() As Form
        If Offen("FRM_Hauptmenü") Is Nothing Then
            Dim login As New FRM_Login()
            login.Show()
            Ctl(login, "TXT_User").Text = "admin"
            Ctl(login, "TXT_PW").Text = "admin"
            Ctl(login, "BTM_Login").PerformClick()
        End If
        Return Offen("FRM_Hauptmenü")
    End Function

    ''' <summary>The main menu with that tab shown.</summary>
    Public Function Reiter(tab As String) As Form
        Dim menü = Hauptmenü()
        Ctl(menü, "TabControl1").SelectedTab = Ctl(menü, tab)
        Return menü
    End Function

    ''' <summary>Shows the main menu's tab and clicks the button that opens a window there.</summary>
    Public Function Öffnen(tab As String, button As String, form As String) As Form
        Ctl(Reiter(tab), button).PerformClick()
        Return Offen(form)
    End Function

    ''' <summary>Presses a key in a control: KeyDown, then KeyUp.</summary>
    Public Sub Taste(control As Control, key As Keys)
        For Each ereignis In {"OnKeyDown", "OnKeyUp"}
            GetType(Control).GetMethod(ereignis, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {New KeyEventArgs(key)})
        Next
    End Sub

    ''' <summary>
    ''' Runs the action and returns the texts of the message boxes it showed, waiting up to the given
    ''' time for the expected count of boxes.
    ''' </summary>
    Public Function Meldungen(action As Action, Optional anzahl As Integer = 1, Optional ms As Integer = 5000) As List(Of String)
        Texte.Clear()
        action()
        Warten(Function() Texte.Count >= anzahl, ms)
        Dim gezeigt = Texte.ToList()
        Texte.Clear()
        Return gezeigt
    End Function

    ''' <summary>Handles the window messages until the condition holds or the time is up.</summary>
    Public Function Warten(bedingung As Func(Of Boolean), ms As Integer) As Boolean
        Dim ende = Date.Now.AddMilliseconds(ms)
        Do Until bedingung() OrElse Date.Now > ende
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Return bedingung()
    End Function

    ''' <summary>The first column of the first row of a query on the program's database.</summary>
    Public Function Wert(sql As String, ParamArray werte() As Object) As Object
        Using con As New MySqlConnection("server=localhost;user id=DB_USER;password=DB_PASSWORD;database=db_konstruktion")
            con.Open()
            Dim cmd As New MySqlCommand(sql, con)
            For i = 0 To werte.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, werte(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>A text longer than the database's columns take: saving it fails.</summary>
    Public ReadOnly Zulang As New String("x"c, 256)

    ''' <summary>A name that no earlier run has stored.</summary>
    Public Function Neu(präfix As String) As String
        Return präfix & Date.Now.Ticks.ToString().Substring(8)
    End Function
End Module
