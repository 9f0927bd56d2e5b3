<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test starts Form1 as the program does, on a fresh SQLite file made from src/demoPRED.sql.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own randomly named temp folder, so no test sees another's
    ''' database file; Dispose removes it.
    ''' </summary>
    Private ReadOnly folder As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName())
    ''' <summary>
    ''' The form is built as a field, before New sets up the folder and the data, but it is only
    ''' shown at the end of New, once the file is filled.
    ''' </summary>
    Private ReadOnly form As New Form1

    Public Sub New()
        System.IO.Directory.CreateDirectory(folder)
        ' The DataDirectory value points this AppDomain at the test folder, so a connection string
        ' that refers to DataDirectory lands on the same folder that Connect opens.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        ' Mono's settings reader takes the test host's config, not stubs/App.config: hand its string on.
        My.Settings("demoPREDConnectionString") = Configuration.ConfigurationManager.ConnectionStrings("PRED_demo_.My.MySettings.demoPREDConnectionString").ConnectionString
        ' The schema script is read from the working directory and must run before any insert,
        ' since it creates the demoPRED table.
        Execute(System.IO.File.ReadAllText("demoPRED.sql"))
        ' The insert order (AL1001, AL1002, BX2003, AL1004) is the order the grid shows. Key
        ' order, which Stored uses, puts AL1004 before BX2003. Frequency holds the codes HF, IF
        ' and LF, which the find tests match through High, Medium and Low.
        For Each record As Object() In {New Object() {"AL1001", "SINE", "Alu", "Ya5", "Chr1", "1p36", "AC0001", "HF", "GENEA", 60.5},
                                        New Object() {"AL1002", "SINE", "Alu", "Yb8", "Chr2", "2q11", "AC0002", "IF", "GENEB", 58},
                                        New Object() {"BX2003", "SINE", "Alu", "Ya5a2", "Chr3", "3p21", "AC0003", "LF", "GENEC", 61},
                                        New Object() {"AL1004", "SINE", "Alu", "Ya5", "Chr2", "2p13", "AC0004", "HF", "GENED", 59}}
            ' Each value fills the next "?" placeholder, so the array must follow the column
            ' list's order.
            Execute("INSERT INTO demoPRED ([Original ID], Type, Element, Family, Chromosome, Locus, Accesion, Frequency, Gene, Tm) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", record)
        Next
        form.Show()
        ' Pending window messages are handled here, so the loaded form is settled before any test
        ' reads its controls.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form is disposed before the folder and its database file are deleted recursively.
        form.Dispose()
        System.IO.Directory.Delete(folder, True)
    End Sub

    Private Function Connect() As System.Data.Common.DbConnection
        ' The provider is looked up by its invariant name, so Mono.Data.Sqlite must be registered
        ' for this call to succeed.
        Dim connection = System.Data.Common.DbProviderFactories.GetFactory("Mono.Data.Sqlite").CreateConnection()
        ' This opens the database file directly, apart from the form's own bindings, so tests can
        ' check what was really stored.
        connection.ConnectionString = "Data Source=" & System.IO.Path.Combine(folder, "demoPRED.db")
        connection.Open()
        Return connection
    End Function

    ''' <summary>
    ''' Each call opens and closes its own connection. With no values, the SQL runs as it stands, as
    ''' the schema script does.
    ''' </summary>
    Private Sub Execute(sql As String, ParamArray values As Object())
        Using connection = Connect(), command = connection.CreateCommand()
            command.CommandText = sql
            For Each value In values
                ' Parameters are unnamed and added in array order, matching the positional "?"
                ' markers.
                Dim parameter = command.CreateParameter()
                parameter.Value = value
                command.Parameters.Add(parameter)
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' The rows of the database file itself, in key order, each as its values joined by ";".
    Private Function Stored(columns As String) As String()
        Dim rows As New List(Of String)
        Using connection = Connect(), command = connection.CreateCommand()
            command.CommandText = "SELECT " & columns & " FROM demoPRED ORDER BY [Original ID]"
            Using reader = command.ExecuteReader()
                While reader.Read()
                    Dim values As New List(Of String)
                    For i = 0 To reader.FieldCount - 1
                        ' Invariant culture keeps numbers independent of the machine's locale; for
                        ' example, a stored 60.5 becomes "60.5" and a real 58 becomes "58". A
                        ' database NULL becomes the text "NULL".
                        values.Add(If(reader.IsDBNull(i), "NULL", String.Format(Globalization.CultureInfo.InvariantCulture, "{0}", reader.GetValue(i))))
                    Next
                    rows.Add(String.Join(";", values))
                End While
            End Using
        End Using
        Return rows.ToArray()
    End Function

    Private Function GridIds() As String()
        ' The first cell of each row is read as the record's Original ID, in the grid's display
        ' order.
        Return form.DemoPREDDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells(0).Value)).ToArray()
    End Function

    <Fact>
    Public Sub LoadShowsTheRecordsInTheGridAndTheFirstInTheDetails()
        Assert.Equal({"AL1001", "AL1002", "BX2003", "AL1004"}, GridIds())
        Assert.Equal("AL1001", form.Original_IDTextBox.Text)
        Assert.Equal("Ya5", form.FamilyTextBox.Text)
        Assert.Equal("of 4", form.BindingNavigatorCountItem.Text)
    End Sub

    ' The current record as the details, the navigator's position and the grid show it.
    Private Function Current() As String()
        ' The three entries must agree if the details, the navigator and the grid stay bound to
        ' one position.
        Return {form.Original_IDTextBox.Text, form.BindingNavigatorPositionItem.Text, CStr(form.DemoPREDDataGridView.CurrentRow.Cells(0).Value)}
    End Function

    <Fact>
    Public Sub NavigatorMovesTheDetailsAndTheGridTogether()
        form.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal({"AL1004", "4", "AL1004"}, Current())
        form.BindingNavigatorMovePreviousItem.PerformClick()
        Assert.Equal({"BX2003", "3", "BX2003"}, Current())
        form.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.Equal({"AL1001", "1", "AL1001"}, Current())
        form.BindingNavigatorPositionItem.Text = "2"
        ' Setting the position text alone is not the whole step. Calling the protected OnKeyDown
        ' through reflection delivers an Enter key to the box, and only then is the move to record
        ' 2 expected.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.BindingNavigatorPositionItem.TextBox, {New KeyEventArgs(Keys.Enter)})
        Assert.Equal({"AL1002", "2", "AL1002"}, Current())
    End Sub

    Private Function FindIds(originalId As String, family As String, chromosome As String, frequency As String, gene As String) As String()
        form.Original_IDToolStripTextBox.Text = originalId
        form.FamilyList.Text = family
        form.ChromosomeList.Text = chromosome
        form.FrequencyList.Text = frequency
        form.GeneToolStripTextBox.Text = gene
        ' All five filter fields are set before ToolStripButton1 is clicked, so each call tests
        ' them in combination.
        form.ToolStripButton1.PerformClick()
        Return GridIds()
    End Function

    <Fact>
    Public Sub FindNarrowsByTheListsAndBoxesTogether()
        ' CX3005 is added behind the form's back with only three columns filled. It shows up under
        ' all "ALL" filters but under no narrower one, so its NULL fields match no filter value.
        Execute("INSERT INTO demoPRED ([Original ID], Type, Element) VALUES (?, ?, ?)", "CX3005", "SINE", "Alu")
        Assert.Equal({"AL1001", "AL1002", "BX2003", "AL1004", "CX3005"}, FindIds("", "ALL", "ALL", "ALL", ""))
        ' Ya5 alone matches AL1001 and AL1004, and Chr2 rules out AL1001, leaving AL1004.
        Assert.Equal({"AL1004"}, FindIds("", "Ya5", "Chr2", "ALL", ""))
        Assert.Equal("AL1004", form.Original_IDTextBox.Text)
        ' "AL%" works as a LIKE pattern on Original ID.
        Assert.Equal({"AL1001", "AL1002", "AL1004"}, FindIds("AL%", "ALL", "ALL", "ALL", ""))
        Assert.Equal({"BX2003"}, FindIds("", "ALL", "ALL", "ALL", "GENEC"))
        Assert.Equal({"AL1001", "AL1004"}, FindIds("", "ALL", "ALL", "High", ""))
        Assert.Equal({"AL1002"}, FindIds("", "ALL", "ALL", "Medium", ""))
        Assert.Equal({"BX2003"}, FindIds("", "ALL", "ALL", "Low", ""))
        Assert.Equal({"AL1001", "AL1004"}, FindIds("", "ALL", "ALL", "HF", ""))
        ' An empty result is also expected to leave the detail boxes blank.
        Assert.Empty(FindIds("ZZ%", "ALL", "ALL", "ALL", ""))
        Assert.Equal("", form.FamilyTextBox.Text)
    End Sub

    <Fact>
    Public Sub ShowAllBringsEveryRecordBackAfterAFind()
        FindIds("BX%", "ALL", "ALL", "ALL", "")
        form.ToolStripButton2.PerformClick()
        Assert.Equal({"AL1001", "AL1002", "BX2003", "AL1004"}, GridIds())
        Assert.Equal("of 4", form.BindingNavigatorCountItem.Text)
    End Sub

    ' Clicks the item and tells whether a message box came up; it closes the box.
    Private Function ShowsAMessage(item As ToolStripItem) As Boolean
        Dim shown As Boolean = False
        ' The timer ticks on the UI thread, including inside a modal box's own message loop. Every
        ' 200 ms it checks the last open form, and any form other than the main one counts as a
        ' message box. Closing that box lets PerformClick return. Disposing the timer at End Using
        ' stops it whether or not a box appeared.
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        Dim box = Application.OpenForms.Cast(Of Form)().Last()
                                        If box IsNot form Then
                                            shown = True
                                            box.Close()
                                        End If
                                    End Sub
            closer.Start()
            item.PerformClick()
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub FindShowsADatabaseErrorInAMessageBox()
        ' With the table gone, Find's query cannot succeed.
        Execute("DROP TABLE demoPRED")
        Assert.True(ShowsAMessage(form.ToolStripButton1))
    End Sub

    ' As a user does: the box gets the focus, then its text.
    Private Sub Fill(box As TextBox, text As String)
        ' Focus is moved first, so the edit is still in the focused box when Save is clicked, as
        ' when a user types and saves at once.
        form.ActiveControl = box
        box.Text = text
    End Sub

    <Fact>
    Public Sub AddedRecordIsStoredWithNumbersAsNumbersAndEmptyBoxesAsNull()
        ' The new record first reuses the key AL1001, which must be refused. The expected rows
        ' require the typed "62.5" to be stored as a real, like the seeded Tm values, and the
        ' blanked Gene position to be stored as NULL rather than an empty string.
        form.BindingNavigatorAddNewItem.PerformClick()
        Fill(form.Original_IDTextBox, "AL1001")
        Fill(form.Gene_positionTextBox, "")
        Fill(form.FamilyTextBox, "Yb8")
        Fill(form.TmTextBox, "62.5")
        ' A key already taken is refused in a message box; the record can then take another and be saved.
        Assert.True(ShowsAMessage(form.DemoPREDBindingNavigatorSaveItem))
        Fill(form.Original_IDTextBox, "CX3005")
        form.DemoPREDBindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"AL1001;Ya5;real;60.5;NULL", "AL1002;Yb8;real;58;NULL", "AL1004;Ya5;real;59;NULL", "BX2003;Ya5a2;real;61;NULL", "CX3005;Yb8;real;62.5;NULL"},
                     Stored("[Original ID], Family, typeof(Tm), Tm, [Gene position]"))
    End Sub

    <Fact>
    Public Sub EditStillInTheFocusedBoxIsStored()
        ' A number that cannot be read is shown in a message box, and the record can then be mended and saved.
        Fill(form.TmTextBox, "abc")
        ' "abc" cannot be read as a number for Tm, so a box must appear. Afterwards both the
        ' mended Tm of 60 and the Locus edit, still in the focused box, must reach the file.
        Assert.True(ShowsAMessage(form.DemoPREDBindingNavigatorSaveItem))
        Fill(form.TmTextBox, "60")
        Fill(form.LocusTextBox, "1p35")
        form.DemoPREDBindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"AL1001;1p35;60", "AL1002;2q11;58", "AL1004;2p13;59", "BX2003;3p21;61"}, Stored("[Original ID], Locus, Tm"))
    End Sub

    <Fact>
    Public Sub DeletedRecordIsGoneFromTheDatabase()
        form.BindingNavigatorMoveNextItem.PerformClick()
        ' The move first lands on AL1002, which is then deleted. Position 2 then shows BX2003, and
        ' AL1002 is gone from the file only after Save.
        form.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal({"BX2003", "2", "BX2003"}, Current())
        form.DemoPREDBindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"AL1001", "AL1004", "BX2003"}, Stored("[Original ID]"))
    End Sub

End Class
