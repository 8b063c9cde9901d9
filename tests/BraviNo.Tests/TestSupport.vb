Imports System.Net
Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' What the tests share: pages served from 127.0.0.1, a database file of each test's own, and
''' the user's clicks and presses, raised the way Windows Forms raises them.
''' </summary>
Public Module TestSupport

    ' Path -> page; the server answers from this table, so a test can change a page between loads.
    Public ReadOnly Pages As New Dictionary(Of String, String)
    Public Hits As Integer
    Private ReadOnly Listener As HttpListener = StartServer()
    Public ReadOnly Site As String = Listener.Prefixes.First()

    Private Function StartServer() As HttpListener
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim server As New HttpListener()
        server.Prefixes.Add("http://127.0.0.1:" & port & "/")
        server.Start()
        Dim serve As New Threading.Thread(
            Sub()
                While server.IsListening
                    Dim context As HttpListenerContext = server.GetContext()
                    Dim body As String = Nothing
                    SyncLock Pages
                        Hits += 1
                        If Not Pages.TryGetValue(context.Request.Url.AbsolutePath, body) Then context.Response.StatusCode = 404 : body = "<title>Not found</title>"
                    End SyncLock
                    Dim bytes As Byte() = Text.Encoding.UTF8.GetBytes(body)
                    context.Response.ContentType = "text/html; charset=utf-8"
                    context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                    context.Response.Close()
                End While
            End Sub) With {.IsBackground = True}
        serve.Start()
        Return server
    End Function

    ''' <summary>Serves a page with this title and body at path, and returns its address.</summary>
    Public Function Page(path As String, title As String, Optional body As String = "") As String
        SyncLock Pages
            Pages(path) = "<html><head><title>" & title & "</title></head><body>" & body & "</body></html>"
        End SyncLock
        Return Site & path.TrimStart("/"c)
    End Function

    ''' <summary>Points the program at a new database file of its own and returns its path.</summary>
    Public Function NewDatabase() As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "BraviNo-" & Guid.NewGuid().ToString("N") & ".db")
        BraviNo.My.MySettings.Default("WelriDexFavoriteConnectionString") = "Data Source=" & path
        ' The program creates the file, its tables and first rows the first time it opens it.
        Call New WelriDexFavoriteDataSetTableAdapters.StartPageTableAdapter().Fill(New WelriDexFavoriteDataSet().StartPage)
        Return path
    End Function

    ''' <summary>Runs SQL on the test's database and returns the first column of every row.</summary>
    Public Function Query(database As String, sql As String, ParamArray values As Object()) As List(Of String)
        Dim rows As New List(Of String)
        Using connection As New SqliteConnection("Data Source=" & database)
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@" & i, values(i))
                Next
                Using reader As SqliteDataReader = command.ExecuteReader()
                    While reader.Read()
                        rows.Add(Convert.ToString(reader(0)))
                    End While
                End Using
            End Using
        End Using
        Return rows
    End Function

    ''' <summary>Starts the main window the way the program does: its default instance, shown.</summary>
    Public Function StartMainWindow() As FormBraviNo
        Dim form As FormBraviNo = BraviNo.My.MyProject.Forms.FormBraviNo
        form.Show()
        For i As Integer = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
        Return form
    End Function

    Public Sub CloseAll()
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub

    Private Sub Raise(control As Control, method As String, args As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {args})
    End Sub

    Public Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub Press(control As Control)
        Raise(control, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
    End Sub

    Public Sub Release(control As Control)
        Raise(control, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
    End Sub

    Public Sub TypeKey(control As Control, key As Char)
        Raise(control, "OnKeyPress", New KeyPressEventArgs(key))
    End Sub

    Public Sub Leave(control As Control)
        Raise(control, "OnMouseLeave", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Clicks the link that shows this text on the slot's page, as a user's click does: the page's
    ''' view takes the focus first.
    ''' </summary>
    Public Sub ClickLink(slot As WebBrowser, text As String)
        Dim view As LinkLabel = slot.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.OfType(Of LinkLabel)()).Single()
        view.Focus()
        Dim link As LinkLabel.Link = view.Links.Cast(Of LinkLabel.Link)().Single(Function(l) view.Text.Substring(l.Start, l.Length) = text)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(view, {New LinkLabelLinkClickedEventArgs(link)})
    End Sub

    ''' <summary>
    ''' Runs action, which opens a message box, closes that box as a user would, and returns its
    ''' text ("" when no box opened).
    ''' </summary>
    Public Function MessageOf(action As Action) As String
        Dim text As String = ""
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If box Is Nothing Then Return
                timer.Stop()
                text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
                box.Close()
            End Sub
        timer.Start()
        action()
        timer.Stop()
        timer.Dispose()
        Return text
    End Function

End Module

''' <summary>A test of the program: a database of its own, and every window closed after it.</summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Database As String = NewDatabase()

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        IO.File.Delete(Database)
    End Sub
End Class
