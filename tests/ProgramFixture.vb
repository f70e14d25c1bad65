' Test helpers: a fresh database beside the tests, the stand-in server of stubs/ on the port that
' the program's settings name, and a message pump for the forms.
Imports System.IO
Imports System.Threading
Imports Mono.Data.Sqlite

<CollectionDefinition("program", DisableParallelization:=True)>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramFixture)
End Class

Public Class ProgramFixture
    Implements IDisposable

    Public Shared ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
    Public Shared ReadOnly Stubs As String = Path.Combine(Root, "stubs")
    Public Shared ReadOnly BrowserLog As String = Path.Combine(Stubs, "browser.log")
    Private Shared server As Process

    Public Sub New()
        ' Mono's settings provider reads the entry program's config only; the tests' config is the
        ' program's app.config, so its settings are handed on here.
        Dim section As Configuration.ClientSettingsSection = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/VeldaDex.com.ebay.developer.My.MySettings"), Configuration.ClientSettingsSection)
        For Each setting As Configuration.SettingElement In section.Settings
            Global.VeldaDex.com.ebay.developer.My.MySettings.Default(setting.Name) = setting.Value.ValueXml.InnerText
        Next
        Environment.SetEnvironmentVariable("PATH", Stubs & ":" & Environment.GetEnvironmentVariable("PATH"))
        StartServer(Path.Combine(Stubs, "catalogue.xml"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopServer()
    End Sub

    ' Starts a fresh stand-in (its bids and watch list empty) that reads the given catalogue.
    Public Shared Sub StartServer(ByVal catalogue As String)
        StopServer()
        Dim exe As String = Path.Combine(Stubs, "bin", "Debug", "net48", "StandInServer.exe")
        Dim info As New ProcessStartInfo("mono", """" & exe & """ 8642 """ & catalogue & """")
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        server = Process.Start(info)
        server.BeginOutputReadLine()
        Dim deadline As Date = Now.AddSeconds(30)
        Do
            Try
                Using client As New Net.WebClient
                    client.DownloadString("http://localhost:8642/")
                End Using
                Exit Do
            Catch ex As Net.WebException When Now < deadline
                Thread.Sleep(200)
            End Try
        Loop
    End Sub

    Private Shared Sub StopServer()
        If server Is Nothing Then Exit Sub
        If Not server.HasExited Then server.Kill()
        server.WaitForExit()
        server = Nothing
    End Sub

    ' Lays a new database beside the tests from the program's schema, with the given token.
    Public Shared Sub ResetDatabase(ByVal token As String)
        Dim file As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Veldadex.db")
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Using connection As New SqliteConnection("Data Source=" & file)
            connection.Open()
            Using command As New SqliteCommand(IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Veldadex.sql")), connection)
                command.ExecuteNonQuery()
            End Using
            Using command As New SqliteCommand("UPDATE SysSetup SET TokenID = ?", connection)
                command.Parameters.Add(New SqliteParameter With {.Value = token})
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' Opens the main window as the program does; Load runs the start-up.
    Friend Shared Function OpenMain() As frmMain
        Dim form As New frmMain
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Clicks Search and waits until the background search has filled the results.
    Friend Shared Sub Search(ByVal form As frmMain)
        form.btnSearch.PerformClick()
        WaitFor(Function() Not form.BackgroundWorker1.IsBusy)
        Application.DoEvents()
    End Sub

    ' The row of the results list that shows the given item.
    Friend Shared Function ResultRow(ByVal form As frmMain, ByVal itemID As String) As ListViewItem
        Return form.lvwResults.Items.Cast(Of ListViewItem)().Single(Function(row) CType(row.Tag, ItemType).ItemID = itemID)
    End Function

    ' Runs the action and returns the URL that it opened in the browser stand-in.
    Public Shared Function OpenedUrl(ByVal action As Action) As String
        Dim lines As Func(Of String()) = Function() If(IO.File.Exists(BrowserLog), IO.File.ReadAllLines(BrowserLog), New String() {})
        Dim before As Integer = lines().Length
        action()
        WaitFor(Function() lines().Length > before)
        Return lines().Last()
    End Function

    Public Shared Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim deadline As Date = Now.AddSeconds(60)
        Do Until done()
            If Now > deadline Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ' Answers the next modal dialog (a message box or an input box): types the text into its text
    ' box, if it has one, then closes it with OK, or with Cancel when the text is Nothing.
    Public Shared Sub AnswerDialog(ByVal text As String)
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms
                    If dialog.Modal Then
                        timer.Stop()
                        For Each box As TextBox In AllControls(dialog).OfType(Of TextBox)()
                            box.Text = text
                        Next
                        dialog.DialogResult = If(text Is Nothing, DialogResult.Cancel, DialogResult.OK)
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function
End Class
