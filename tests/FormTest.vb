Imports Npgsql

''' <summary>Each test starts from an empty test database (rubrica_test, made by setup-db.sh) and
''' builds frmMain as the program does.</summary>
Public MustInherit Class FormTest

    ''' <summary>
    ''' Both the program (through PointAtTestDatabase) and Execute use this string, so the helpers
    ''' and the form see the same database.
    ''' </summary>
    Protected Const Connection = "Host=localhost;Database=rubrica_test;Username=rubrica;Password=rubrica"
    ''' <summary>
    ''' Set by ShowForm and disposed after each test by CloseForm; it stays Nothing when a test
    ''' never shows the form.
    ''' </summary>
    Protected form As frmMain

    ''' <summary>Where the saved layouts go while testing (Mono's application data folder).</summary>
    Protected Shared ReadOnly Settings As String = Path.Combine(Path.GetTempPath(), "rubrica-tests")

    <OneTimeSetUp>
    Public Sub PointAtTestDatabase()
        ' Runs once per fixture, before any frmMain is built, so each form built later connects to
        ' the test database.
        Global.Rubrica.My.MySettings.Default("RubricaLannobexConnectionString") = Connection
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Settings)
    End Sub

    <SetUp>
    Public Sub EmptyDatabase()
        ' One statement empties all six tables, so foreign keys among them cannot block it, and
        ' RESTART IDENTITY resets the ID sequences: the first company inserted in any test gets ID
        ' 1.
        Execute("TRUNCATE ""Anagrafica"", ""Contatto"", ""Permessi"", ""Categoria"", ""SottoCategoria"", ""TipoPreferenziale"" RESTART IDENTITY")
    End Sub

    <TearDown>
    Public Sub CloseForm()
        ' The ?. covers tests that never called ShowForm; clearing the field keeps a later test
        ' from disposing the same form twice.
        form?.Dispose()
        form = Nothing
    End Sub

    Protected Sub ShowForm()
        form = New frmMain()
        form.Show()
        ' Lets the form handle its pending messages before the test inspects it.
        Application.DoEvents()
    End Sub

    ''' <summary>Types into a box as a user would: the box is the active control.</summary>
    Protected Sub Type(box As TextBox, text As String)
        Dim page = box.Parent
        ' Climbs to the enclosing TabPage; a box outside any tab page ends in a
        ' NullReferenceException.
        While Not TypeOf page Is TabPage
            page = page.Parent
        End While
        form.TabRubrica.SelectedTab = CType(page, TabPage)
        form.ActiveControl = box
        ' Text is set last, so its change handlers run with the box already active and its page
        ' selected.
        box.Text = text
    End Sub

    ''' <summary>Presses a button of the next dialog that opens, as a user would.</summary>
    Protected Sub AnswerDialog(button As String)
        ' Call this before the action that opens the dialog: ShowDialog blocks, but its own
        ' message loop keeps this timer ticking every 200 ms until a modal form appears; the timer
        ' is then disposed so it presses only once, and Single throws unless exactly one button
        ' has that caption.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
                                   If dialog Is Nothing Then Return
                                   timer.Dispose()
                                   dialog.Controls.OfType(Of Button).Single(Function(b) b.Text = button).PerformClick()
                               End Sub
        timer.Start()
    End Sub

    Protected Shared Function Execute(sql As String, ParamArray values As Object()) As Object
        Using db As New NpgsqlConnection(Connection)
            db.Open()
            Using command As New NpgsqlCommand(sql, db)
                ' Values bind in order to @p0, @p1 and so on.
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("p" & i, values(i))
                Next
                ' Gives the first column of the first row, such as a RETURNING ID or a count.
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Protected Shared Function AddCompany(name As String, email As String) As Integer
        Return CInt(Execute("INSERT INTO ""Anagrafica"" (""Nominativo"", ""Email_1"") VALUES (@p0, @p1) RETURNING ""ID""", name, email))
    End Function

    Protected Shared Function AddContact(company As Integer, name As String, email As String) As Integer
        Return CInt(Execute("INSERT INTO ""Contatto"" (""IDCliente"", ""Nominativo"", ""Email_1"") VALUES (@p0, @p1, @p2) RETURNING ""ID""", company, name, email))
    End Function

    Protected Shared Function Count(table As String) As Long
        Return CLng(Execute("SELECT count(*) FROM """ & table & """"))
    End Function

    ''' <summary>What the code writes to standard output while it runs.</summary>
    Protected Shared Function Printed(action As Action) As String
        Dim original = Console.Out
        Dim output As New StringWriter()
        Console.SetOut(output)
        Try
            action()
        Finally
            ' Restored in Finally so a failing action cannot leave later output captured; the
            ' exception then propagates and nothing is returned.
            Console.SetOut(original)
        End Try
        Return output.ToString()
    End Function
End Class
