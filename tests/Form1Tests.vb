Imports Mono.Data.Sqlite

''' <summary>
''' One test a job of the program, each on its own copy of the shipped phrase record file, through
''' Form1 as the program opens it.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The tests use the same connection string as the table adapters, so they read and write the
    ''' very file Form1 opens; |DataDirectory| resolves to the folder that the constructor sets.
    ''' </summary>
    Private Const ConnectionString As String = "Data Source=|DataDirectory|選擇詞句記錄檔.db"
    ''' <summary>
    ''' A random folder under the temp path gives each test instance its own copy of the file, so
    ''' one test's writes never show up in another.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As Form1

    Public Sub New()
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "選擇詞句記錄檔.db"), Path.Combine(folder, "選擇詞句記錄檔.db"))
        ' This must run before any connection opens and before Form1 is built, since both resolve
        ' |DataDirectory| from this setting; the trailing separator lets the file name follow it
        ' directly.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder & Path.DirectorySeparatorChar)
        ' The tests below rely on these exact rows: 二字詞 holds IDs 1 to 3 and 三、四字詞 holds IDs 1 and
        ' 2, and 中 starts the phrases with IDs 1 and 3. The second table name needs brackets
        ' because it contains 、.
        Execute("INSERT INTO 二字詞 VALUES (1, '中文', 'ㄓㄨㄥ'), (2, '文字', 'ㄨㄗ'), (3, '中間', 'ㄓㄐ');" &
                "INSERT INTO [三、四字詞] VALUES (1, '三個字', 'ㄙㄍㄗ'), (2, '四個字詞', 'ㄙㄍㄗㄘ')")
        ' The rows are seeded before the form exists, so its start-up work, which the first test
        ' checks, sees them.
        form = New Form1()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' Runs SQL straight on the test copy without going through Form1. The seed passes two
    ''' statements joined by a semicolon in one call, and one test adds a row behind the form's back
    ''' this way.
    ''' </summary>
    Private Shared Sub Execute(ByVal sql As String)
        Using connection As New SqliteConnection(ConnectionString), command As New SqliteCommand(sql, connection)
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The rows of a table in the data file, as "ID 詞句 編碼" strings.</summary>
    Private Shared Function Rows(ByVal table As String) As String()
        Dim found As New List(Of String)
        ' Reads the file rather than the form's DataSet, so the asserts see what was really saved;
        ' ORDER BY ID keeps the array order fixed for comparisons.
        Using connection As New SqliteConnection(ConnectionString), command As New SqliteCommand("SELECT ID, 詞句, 編碼 FROM [" & table & "] ORDER BY ID", connection)
            connection.Open()
            Using reader As SqliteDataReader = command.ExecuteReader()
                While reader.Read()
                    ' For example, the first seeded row becomes "1 中文 ㄓㄨㄥ".
                    found.Add(reader(0) & " " & reader(1) & " " & reader(2))
                End While
            End Using
        End Using
        Return found.ToArray()
    End Function

    ''' <summary>A click on a bopomofo list, after the symbol is chosen.</summary>
    Private Shared Sub ClickItem(ByVal list As ListBox, ByVal symbol As String)
        list.SelectedItem = symbol
        ' OnClick is protected on Control, so reflection calls it to raise Click with the chosen
        ' item already selected, as a real click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartShowsTheTwoCharacterTable()
        Assert.Equal(3, form.DataGridView1.Rows.Count)
        Assert.Equal("中間", form.DataGridView1.Rows(2).Cells(1).Value)
        ' The bound boxes are expected to show the first row when the form starts.
        Assert.Equal({"1", "中文", "ㄓㄨㄥ"}, {form.TextBox1.Text, form.Text3.Text, form.Text4.Text})
        Assert.Equal(2, form.選擇詞句記錄檔DataSet._三_四字詞.Count)
    End Sub

    <Fact>
    Public Sub SwitchTablePointsTheGridAtTheChosenTableAndRefillsIt()
        ' Row 4 is added only in the file. Switching back later expects 4 grid rows and the first
        ' phrase, so the switch must refill from the file and reset the position that MoveLast
        ' set.
        Execute("INSERT INTO 二字詞 VALUES (4, '中華', 'ㄓㄏ')")
        form.二字詞BindingSource.MoveLast()
        form.ComboBox1.SelectedIndex = 1
        Assert.Equal(2, form.DataGridView1.Rows.Count)
        Assert.Equal("三個字", form.Text3.Text)
        form.ComboBox1.SelectedIndex = 0
        Assert.Equal(4, form.DataGridView1.Rows.Count)
        Assert.Equal("中文", form.Text3.Text)
    End Sub

    <Fact>
    Public Sub AddInsertsTheNextIdAndMovesToIt()
        form.Text1.Text = "中華"
        form.Text2.Text = "ㄓㄏ"
        form.Button1.PerformClick()
        ' The new ID is the largest one, 3, plus 1.
        Assert.Equal("4 中華 ㄓㄏ", Rows("二字詞").Last())
        Assert.Equal({"", ""}, {form.Text1.Text, form.Text2.Text})
        Assert.Equal(("4", "中華"), (form.TextBox1.Text, form.Text3.Text))
    End Sub

    <Fact>
    Public Sub AddWithAnEmptyBoxInsertsNothing()
        ' The first click leaves the code box empty and the second leaves the phrase box empty, so
        ' neither inserts; Text2 keeps its text because nothing was added.
        form.Text1.Text = "中華"
        form.Button1.PerformClick()
        form.Text1.Text = ""
        form.Text2.Text = "ㄓㄏ"
        form.Button1.PerformClick()
        Assert.Equal(3, Rows("二字詞").Length)
        Assert.Equal("ㄓㄏ", form.Text2.Text)
    End Sub

    <Fact>
    Public Sub AddOnTheThreeFourCharacterTableWritesThere()
        form.ComboBox1.SelectedIndex = 1
        form.Text1.Text = "五個字"
        form.Text2.Text = "ㄨㄍㄗ"
        form.Button1.PerformClick()
        ' IDs count per table: the new row gets 3 here while 二字詞 stays at three rows.
        Assert.Equal({"1 三個字 ㄙㄍㄗ", "2 四個字詞 ㄙㄍㄗㄘ", "3 五個字 ㄨㄍㄗ"}, Rows("三、四字詞"))
        Assert.Equal(3, Rows("二字詞").Length)
        Assert.Equal("五個字", form.Text3.Text)
    End Sub

    <Fact>
    Public Sub UpdateWritesEditsToTheDataFile()
        form.二字詞BindingSource.Position = 2
        ' Focus leaves Text3 before the click, so its edit is validated and pushed into the bound
        ' row, which the click then saves.
        form.Text3.Focus()
        form.Text3.Text = "中午"
        form.Button2.Focus()
        form.Button2.PerformClick()
        Assert.Equal({"1 中文 ㄓㄨㄥ", "2 文字 ㄨㄗ", "3 中午 ㄓㄐ"}, Rows("二字詞"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheCurrentRow()
        ' Moving next from the first row makes ID 2 current, and that row is the one deleted.
        form.BindingNavigatorMoveNextItem.PerformClick()
        form.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal({"1 中文 ㄓㄨㄥ", "3 中間 ㄓㄐ"}, Rows("二字詞"))
        Assert.Equal(2, form.DataGridView1.Rows.Count)
        ' Both adds after a delete take an ID above the largest one left, not the row count + 1.
        form.Text1.Text = "中華"
        form.Text2.Text = "ㄓㄏ"
        form.Button1.PerformClick()
        ' After the delete, IDs 1 and 3 are left, so the button adds 4 and the navigator then adds
        ' 5; an ID of row count + 1 would have been 3, which already exists.
        form.BindingNavigatorAddNewItem.PerformClick()
        Assert.Equal({"1 中文 ㄓㄨㄥ", "3 中間 ㄓㄐ", "4 中華 ㄓㄏ", "5 新增 新增"}, Rows("二字詞"))
    End Sub

    <Fact>
    Public Sub AddPlaceholderInsertsANewRow()
        form.BindingNavigatorAddNewItem.PerformClick()
        Assert.Equal("4 新增 新增", Rows("二字詞").Last())
        Assert.Equal(4, form.DataGridView1.Rows.Count)
    End Sub

    <Fact>
    Public Sub FindMovesToTheMatchingPhraseOrElseToTheLastRow()
        form.Text5.Text = "文字"
        ' 文字 is ID 2, while 文章 matches no row, so the search is expected to land on the last row,
        ' ID 3.
        form.Button3.PerformClick()
        Assert.Equal("2", form.TextBox1.Text)
        form.Text5.Text = "文章"
        form.Button3.PerformClick()
        Assert.Equal("3", form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub ListByPrefixAppendsTheMatchingRows()
        form.Text5.Text = "中"
        form.Button4.PerformClick()
        form.Button4.PerformClick()
        ' Two clicks append the two matches twice; the final line break leaves an empty last item,
        ' and trimming CR accepts either line ending.
        Assert.Equal({"1 中文", "3 中間", "1 中文", "3 中間", ""}, form.RichTextBox1.Text.Split(vbLf).Select(Function(line) line.TrimEnd(vbCr)))
    End Sub

    <Fact>
    Public Sub ChangeColoursTogglesDarkAndLight()
        form.Button5.PerformClick()
        Assert.Equal((Color.Black, Color.Yellow), (form.DataGridView1.DefaultCellStyle.BackColor, form.DataGridView1.DefaultCellStyle.ForeColor))
        Assert.Equal(Color.Black, form.BackColor)
        form.Button5.PerformClick()
        Assert.Equal((Color.LemonChiffon, Color.Black), (form.DataGridView1.DefaultCellStyle.BackColor, form.DataGridView1.DefaultCellStyle.ForeColor))
        Assert.Equal(Color.LemonChiffon, form.BackColor)
    End Sub

    <Fact>
    Public Sub BopomofoKeysAppendToTheCodeAndClearIt()
        ClickItem(form.ListBox1, "ㄓ")
        ClickItem(form.ListBox2, "ㄥ")
        Assert.Equal("ㄓㄥ", form.Text2.Text)
        ClickItem(form.ListBox2, "Ⅹ")
        Assert.Equal("", form.Text2.Text)
    End Sub

    <Fact>
    Public Sub AtTenCharactersOnlyTheClearKeyWorks()
        ' The code box already holds ten characters, so the two symbol clicks change nothing, but
        ' the clear key still empties it.
        form.Text2.Text = "ㄓㄨㄥㄓㄨㄥㄓㄨㄥㄓ"
        ClickItem(form.ListBox1, "ㄓ")
        ClickItem(form.ListBox2, "ㄥ")
        Assert.Equal("ㄓㄨㄥㄓㄨㄥㄓㄨㄥㄓ", form.Text2.Text)
        ClickItem(form.ListBox2, "Ⅹ")
        Assert.Equal("", form.Text2.Text)
    End Sub

    <Fact>
    Public Sub NavigatorMovesTheCurrentRowOnBothTables()
        Assert.Equal(("1", "/ 3"), (form.BindingNavigatorPositionItem.Text, form.BindingNavigatorCountItem.Text))
        form.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal(("3", "中間"), (form.BindingNavigatorPositionItem.Text, form.Text3.Text))
        form.BindingNavigatorMovePreviousItem.PerformClick()
        ' The navigator's position text counts from 1, while the grid row index counts from 0.
        Assert.Equal(("2", 1), (form.BindingNavigatorPositionItem.Text, form.DataGridView1.CurrentRow.Index))
        form.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.Equal("1", form.BindingNavigatorPositionItem.Text)
        form.ComboBox1.SelectedIndex = 1
        form.BindingNavigatorMoveNextItem.PerformClick()
        ' After the table switch, the navigator follows 三、四字詞, showing position 2 of 2.
        Assert.Equal(("2", "/ 2", "四個字詞"), (form.BindingNavigatorPositionItem.Text, form.BindingNavigatorCountItem.Text, form.Text3.Text))
    End Sub
End Class
