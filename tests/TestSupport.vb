Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

''' <summary>
''' Runs each test on a thread of its own, as the program runs, and answers the modal windows
''' (message boxes, file dialogs, the program's own dialogs) that it opens, from a timer.
''' </summary>
Module TestSupport
    Public Messages As New List(Of String)
    Private ReadOnly steps As New Queue(Of Action(Of Form))
    Private lastTop As Form
    Private WithEvents ticker As Windows.Forms.Timer

    ''' <summary>
    ''' A new thread gets new default instances of the program's forms (My.Forms is per thread).
    ''' </summary>
    Sub RunUi(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
                                    Messages.Clear() : steps.Clear() : lastTop = Nothing
                                    ticker = New Windows.Forms.Timer With {.Interval = 150}
                                    ticker.Start()
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                Finally
                                    ticker.Dispose()
                                    For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                                        f.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        If Not t.Join(60000) Then Throw New TimeoutException("A window was left open: " & String.Join(", ", Messages))
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Each step acts on the next modal window that comes to the top.</summary>
    Sub Answer(ByVal ParamArray actions() As Action(Of Form))
        For Each a As Action(Of Form) In actions
            steps.Enqueue(a)
        Next
    End Sub

    Private Sub ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        Dim top As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
        If top Is Nothing OrElse top Is lastTop OrElse steps.Count = 0 Then Return
        lastTop = top
        AddHandler top.VisibleChanged, Sub(s, a) If lastTop Is s Then lastTop = Nothing
        Dim text As FieldInfo = top.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        If text IsNot Nothing Then Messages.Add(text.GetValue(top))
        ' Run after the tick, since a window that the step opens would stop the timer until it closes.
        Dim [step] As Action(Of Form) = steps.Dequeue()
        top.BeginInvoke(New Action(Sub() [step](top)))
    End Sub

    Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    ''' <summary>Clicks the button of the window whose text, without its &amp;, is the one given.</summary>
    Function Click(ByVal caption As String) As Action(Of Form)
        Return Sub(f) Controls(f).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = caption).PerformClick()
    End Function

    ''' <summary>Answers a file dialog with a file name.</summary>
    Function ChooseFile(ByVal path As String) As Action(Of Form)
        Return Sub(f)
                   Controls(f).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   Controls(f).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Save" OrElse b.Text.Replace("&", "") = "Open").PerformClick()
               End Sub
    End Function

    Function Query(ByVal path As String, ByVal sql As String) As List(Of String)
        Dim rows As New List(Of String)
        Using con As New SqliteConnection("Data Source=" & path & ";FailIfMissing=True")
            con.Open()
            Using reader = New SqliteCommand(sql, con).ExecuteReader()
                While reader.Read()
                    rows.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader(i).ToString())))
                End While
            End Using
        End Using
        Return rows
    End Function

    Function TempFile(ByVal ending As String) As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), "book" & Guid.NewGuid().ToString("N") & ending)
    End Function

    ''' <summary>A new database file made from the schema, with the rows that the SQL adds.</summary>
    Function MakeDatabase(ByVal path As String, ByVal sql As String) As String
        Using con As New SqliteConnection("Data Source=" & path)
            con.Open()
            Dim cmd As New SqliteCommand(File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql")) & sql, con)
            cmd.ExecuteNonQuery()
        End Using
        Return path
    End Function

    ''' <summary>
    ''' A new database with two groups and three contacts (1 Ann Lee and 3 Al Leeds in group 1
    ''' FRIENDS, 2 Bob Adams in group 2 WORK), set as the program's db setting.
    ''' </summary>
    Function NewBook() As String
        Dim path As String = MakeDatabase(TempFile(".mdb"),
                "INSERT INTO Groups (Name) VALUES ('FRIENDS'), ('WORK');" &
                "INSERT INTO tblContacts (FirstName, Surname, Address1, Address2, Phone, Phone2, Postcode, Email, Notes, groupidd) VALUES " &
                "('Ann', 'Lee', '1 High St', ' ', '555-1234', ' ', 'AB1 2CD', 'ann@example.com', 'Met at the fair', 1)," &
                "('Bob', 'Adams', '2 Low Rd', 'Flat 3', '555-9876', '555-0000', 'ZZ9 9ZZ', ' ', 'Colleague', 2)," &
                "('Al', 'Leeds', '3 Mid Way', ' ', '555-4444', ' ', 'CC3 3CC', 'al@example.org', ' ', 1);")
        Dim settings = addressbook1.My.MySettings.Default
        settings.db = path
        settings.recordOrder = " ID ASC"
        settings.showtips = ""
        settings.Culture = ""
        Return path
    End Function

    ''' <summary>The main window as the program opens it, on a new database.</summary>
    Function OpenMain() As mainForm
        NewBook()
        Dim main As mainForm = addressbook1.My.Forms.mainForm
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' Puts stubs/xdg-open first on PATH, logging to a new file whose path is returned.
    ''' </summary>
    Function BrowserLog() As String
        Dim log As String = TempFile(".log")
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Environment.SetEnvironmentVariable("PATH", Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs")) & ":" & Environment.GetEnvironmentVariable("PATH"))
        Return log
    End Function

    ''' <summary>The addresses logged once the log holds count of them, or after 5 seconds.</summary>
    Function Opened(ByVal log As String, ByVal count As Integer) As String()
        For i As Integer = 1 To 50
            If File.Exists(log) AndAlso File.ReadAllLines(log).Length >= count Then Exit For
            Thread.Sleep(100)
        Next
        Thread.Sleep(200)
        Return If(File.Exists(log), File.ReadAllLines(log), {})
    End Function

    Function Items(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray()
    End Function
End Module

Module Keyboard
    ''' <summary>Raises the control's KeyDown event as a key press does.</summary>
    Sub Press(ByVal target As Control, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {New KeyEventArgs(key)})
    End Sub
End Module
