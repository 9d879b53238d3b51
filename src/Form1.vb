''' <summary>
''' Keeps two word tables in one DataSet behind a single binding source, and ComboBox1 picks which
''' table it shows. Every add, save, delete and search branch first checks ComboBox1.Text and then
''' uses the matching table adapter. Rows are written either by Insert with a computed ID or by
''' Update of edited rows, and each write is followed by Fill so the grid matches the database. The
''' two search buttons step the shared binding source row by row, reading Text3 and TextBox1 as the
''' current row's fields and using the class-level counters. Button5 switches between two colour
''' schemes tracked by Change_Color_cmp, and the list boxes build Text2 from the items clicked.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Row count of the table being searched, read before the walk so the loop makes exactly that
    ''' many MoveNext steps.
    ''' </summary>
    Dim DataBase_Count1 As Long
    Dim DataBase_Count2 As Long
    ''' <summary>
    ''' Number of MoveNext steps taken in a search; it is set to 0 before each walk and again after
    ''' a walk that finds no exact match.
    ''' </summary>
    Dim Counter1 As Long
    ''' <summary>
    ''' Holds the start of Text3 cut to the search text's length, for the prefix test in
    ''' Button4_Click.
    ''' </summary>
    Dim Find_Doubel As String
    Dim Word_Len As Long
    ''' <summary>
    ''' 0 means the light scheme is showing and the next Button5 click applies the dark one; 1 means
    ''' the reverse. As a Long field it starts at 0.
    ''' </summary>
    Dim Change_Color_cmp As Long
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are loaded at startup so either can be counted, searched or given a next ID
        ' without first changing ComboBox1.
        Me.二字詞TableAdapter.Fill(Me.選擇詞句記錄檔DataSet.二字詞)
        Me.三_四字詞TableAdapter.Fill(Me.選擇詞句記錄檔DataSet._三_四字詞)
        ComboBox1.ForeColor = Color.Black
        Text1.ForeColor = Color.Black
        Text2.ForeColor = Color.Black
        Text3.ForeColor = Color.Black
        Text4.ForeColor = Color.Black
        Text5.ForeColor = Color.Black
        TextBox1.ForeColor = Color.Black
        RichTextBox1.ForeColor = Color.Black
        ListBox1.ForeColor = Color.Black
        ListBox2.ForeColor = Color.Black
        Label1.ForeColor = Color.Black
        Label2.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label6.ForeColor = Color.Black
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox1.Text = "二字詞" Then
            ' Both inputs must be non-empty, otherwise the click does nothing and the fields keep
            ' their text.
            If Not Text1.Text = "" And Not Text2.Text = "" Then
                ' The new ID is one more than the largest ID loaded, or 1 in an empty table, so it
                ' stays free after a delete. Fill then reloads the table so the grid shows it.
                Me.二字詞TableAdapter.Insert(Val(Me.選擇詞句記錄檔DataSet.二字詞.Compute("Max(ID)", "").ToString) + 1, Text1.Text, Text2.Text)
                Me.二字詞TableAdapter.Fill(Me.選擇詞句記錄檔DataSet.二字詞)
                ' The inputs are cleared only after the insert and reload have run.
                Text1.Text = ""
                Text2.Text = ""
                二字詞BindingSource.MoveLast()
            Else
            End If  '判斷輸入資料是否都有填入
        ElseIf ComboBox1.Text = "三四字詞" Then
            If Not Text1.Text = "" And Not Text2.Text = "" Then
                ' This uses the same ID rule as the two-character branch, on the
                ' three/four-character table.
                Me.三_四字詞TableAdapter.Insert(Val(Me.選擇詞句記錄檔DataSet._三_四字詞.Compute("Max(ID)", "").ToString) + 1, Text1.Text, Text2.Text)
                Me.三_四字詞TableAdapter.Fill(Me.選擇詞句記錄檔DataSet._三_四字詞)
                Text1.Text = ""
                Text2.Text = ""
                二字詞BindingSource.MoveLast()
            Else
            End If  '判斷輸入資料是否都有填入
        Else
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComboBox1.Text = "二字詞" Then
            二字詞BindingSource.MoveNext()
            ' The MoveNext above ends the edit on the row being left, so changes typed into bound
            ' controls are in the DataSet when Update writes the table; Fill then reloads it.
            Me.二字詞TableAdapter.Update(Me.選擇詞句記錄檔DataSet.二字詞)
            Me.二字詞TableAdapter.Fill(Me.選擇詞句記錄檔DataSet.二字詞)
        ElseIf ComboBox1.Text = "三四字詞" Then
            二字詞BindingSource.MoveNext()
            ' The same binding source is moved here too, because after a switch in ComboBox1 it
            ' serves the three/four-character table.
            Me.三_四字詞TableAdapter.Update(Me.選擇詞句記錄檔DataSet._三_四字詞)
            Me.三_四字詞TableAdapter.Fill(Me.選擇詞句記錄檔DataSet._三_四字詞)
        Else
        End If
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If ComboBox1.Text = "二字詞" Then
            ' The text in TextBox1 is the argument passed to Delete, so the row removed is the one
            ' whose value shows there; Fill then drops it from the DataSet as well.
            Me.二字詞TableAdapter.Delete(TextBox1.Text)
            Me.二字詞TableAdapter.Fill(Me.選擇詞句記錄檔DataSet.二字詞)
        ElseIf ComboBox1.Text = "三四字詞" Then
            Me.三_四字詞TableAdapter.Delete(TextBox1.Text)
            Me.三_四字詞TableAdapter.Fill(Me.選擇詞句記錄檔DataSet._三_四字詞)
        Else
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        If ComboBox1.Text = "二字詞" Then
            ' Adds a placeholder row with 新增 in both text columns, using the same Max(ID)+1 rule
            ' for its ID.
            Me.二字詞TableAdapter.Insert(Val(Me.選擇詞句記錄檔DataSet.二字詞.Compute("Max(ID)", "").ToString) + 1, "新增", "新增")
            Me.二字詞TableAdapter.Fill(Me.選擇詞句記錄檔DataSet.二字詞)
        ElseIf ComboBox1.Text = "三四字詞" Then
            Me.三_四字詞TableAdapter.Insert(Val(Me.選擇詞句記錄檔DataSet._三_四字詞.Compute("Max(ID)", "").ToString) + 1, "新增", "新增")
            Me.三_四字詞TableAdapter.Fill(Me.選擇詞句記錄檔DataSet._三_四字詞)
        Else
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ComboBox1.Text = "二字詞" Then
            If Not Text5.Text = "" Then
                Counter1 = 0
                ' The count comes from the table named by ComboBox1, while the walk moves the
                ' shared binding source, which ComboBox1_SelectedIndexChanged pointed at that
                ' table.
                DataBase_Count1 = Me.選擇詞句記錄檔DataSet.二字詞.Count
                二字詞BindingSource.MoveFirst()
                ' Without this guard an empty table would enter the post-tested loop, raise
                ' Counter1 to 1, and never reach the Until test against 0.
                If DataBase_Count1 > 0 Then
                    Do
                        ' A match leaves the binding source on that row and exits at once,
                        ' skipping the Counter1 reset below. With no match the walk ends on the
                        ' last row, because MoveNext stays there.
                        If Text5.Text = Text3.Text Then
                            Exit Sub
                        Else
                        End If
                        二字詞BindingSource.MoveNext()
                        Counter1 = Counter1 + 1
                    Loop Until Counter1 = DataBase_Count1
                Else
                End If
                Counter1 = 0
            Else
            End If
        Else
            If ComboBox1.Text = "三四字詞" Then
                If Not Text5.Text = "" Then
                    Counter1 = 0
                    ' The same exact-match walk, run on the three/four-character table.
                    DataBase_Count1 = Me.選擇詞句記錄檔DataSet._三_四字詞.Count
                    二字詞BindingSource.MoveFirst()
                    If DataBase_Count1 > 0 Then
                        Do
                            If Text5.Text = Text3.Text Then
                                Exit Sub
                            Else
                            End If
                            二字詞BindingSource.MoveNext()
                            Counter1 = Counter1 + 1
                        Loop Until Counter1 = DataBase_Count1
                    Else
                    End If
                    Counter1 = 0
                Else
                End If
            Else
            End If

        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If ComboBox1.Text = "二字詞" Then
            If Not Text5.Text = "" Then
                Counter1 = 0
                DataBase_Count1 = Me.選擇詞句記錄檔DataSet.二字詞.Count
                二字詞BindingSource.MoveFirst()
                If DataBase_Count1 > 0 Then
                    Do
                        ' Example: Text5 = 天 gives Word_Len 1, so a Text3 of 天下 yields 天 and
                        ' matches. Text5 = 天下第一 gives 4, and Mid returns all of a shorter Text3
                        ' such as 天下, which then fails the comparison.
                        Word_Len = Len(Text5.Text)
                        Find_Doubel = Mid(Text3.Text, 1, Word_Len)
                        If Text5.Text = Find_Doubel Then
                            ' Each match appends TextBox1, a space and Text3 as one line.
                            ' RichTextBox1 is never cleared here, so repeated searches pile up,
                            ' and unlike Button3 the walk always runs to the last row.
                            RichTextBox1.Text = RichTextBox1.Text & TextBox1.Text & " " & Text3.Text & vbCrLf
                            二字詞BindingSource.MoveNext()
                        Else
                            二字詞BindingSource.MoveNext()
                        End If
                        Counter1 = Counter1 + 1
                    Loop Until Counter1 = DataBase_Count1
                Else
                End If
                Counter1 = 0
            Else
            End If
        Else
            If ComboBox1.Text = "三四字詞" Then
                If Not Text5.Text = "" Then
                    Counter1 = 0
                    ' The same prefix walk on the three/four-character table, with the same guard
                    ' against an empty table.
                    DataBase_Count1 = Me.選擇詞句記錄檔DataSet._三_四字詞.Count
                    二字詞BindingSource.MoveFirst()
                    If DataBase_Count1 > 0 Then
                        Do
                            Word_Len = Len(Text5.Text)
                            Find_Doubel = Mid(Text3.Text, 1, Word_Len)
                            If Text5.Text = Find_Doubel Then
                                RichTextBox1.Text = RichTextBox1.Text & TextBox1.Text & " " & Text3.Text & vbCrLf
                                二字詞BindingSource.MoveNext()
                            Else
                                二字詞BindingSource.MoveNext()
                            End If
                            Counter1 = Counter1 + 1
                        Loop Until Counter1 = DataBase_Count1
                    Else
                    End If
                    Counter1 = 0
                Else
                End If
            Else
            End If

        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Only 0 and 1 are ever stored, and each branch sets the other value, so clicks alternate
        ' between the two schemes.
        If Change_Color_cmp = 0 Then
            DataGridView1.DefaultCellStyle.BackColor = Color.Black
            DataGridView1.DefaultCellStyle.ForeColor = Color.Yellow
            DataGridView1.ColumnHeadersDefaultCellStyle.BackColor = Color.Black
            DataGridView1.ColumnHeadersDefaultCellStyle.ForeColor = Color.Yellow
            DataGridView1.RowHeadersDefaultCellStyle.BackColor = Color.Black
            DataGridView1.RowHeadersDefaultCellStyle.ForeColor = Color.Yellow
            Me.BackColor = Color.Black
            Me.ForeColor = Color.Yellow
            BindingNavigator1.BackColor = Color.Black
            ListBox1.BackColor = Color.Black
            ListBox1.ForeColor = Color.Yellow
            ListBox2.BackColor = Color.Black
            ListBox2.ForeColor = Color.Yellow

            ComboBox1.BackColor = Color.Black
            ComboBox1.ForeColor = Color.Yellow
            Label4.BackColor = Color.Black
            Label4.ForeColor = Color.Yellow
            Text1.BackColor = Color.Black
            Text1.ForeColor = Color.Yellow
            Label5.BackColor = Color.Black
            Label5.ForeColor = Color.Yellow
            Text2.BackColor = Color.Black
            Text2.ForeColor = Color.Yellow
            Label6.BackColor = Color.Black
            Label6.ForeColor = Color.Yellow
            TextBox1.BackColor = Color.Black
            TextBox1.ForeColor = Color.Yellow
            Label2.BackColor = Color.Black
            Label2.ForeColor = Color.Yellow
            Text3.BackColor = Color.Black
            Text3.ForeColor = Color.Yellow
            Label1.BackColor = Color.Black
            Label1.ForeColor = Color.Yellow
            Text4.BackColor = Color.Black
            Text4.ForeColor = Color.Yellow
            Label3.BackColor = Color.Black
            Label3.ForeColor = Color.Yellow
            Text5.BackColor = Color.Black
            Text5.ForeColor = Color.Yellow
            RichTextBox1.BackColor = Color.Black
            RichTextBox1.ForeColor = Color.Yellow
            Change_Color_cmp = 1
        Else
            If Change_Color_cmp = 1 Then
                ' Restores the light scheme, which uses different colours for labels, text boxes
                ' and the list boxes.
                DataGridView1.DefaultCellStyle.BackColor = Color.LemonChiffon
                DataGridView1.DefaultCellStyle.ForeColor = Color.Black
                DataGridView1.ColumnHeadersDefaultCellStyle.BackColor = Color.LemonChiffon
                DataGridView1.ColumnHeadersDefaultCellStyle.ForeColor = Color.Black
                DataGridView1.RowHeadersDefaultCellStyle.BackColor = Color.LemonChiffon
                DataGridView1.RowHeadersDefaultCellStyle.ForeColor = Color.Black
                Me.BackColor = Color.LemonChiffon
                Me.ForeColor = Color.Black
                BindingNavigator1.BackColor = Color.PaleGreen
                ListBox1.BackColor = Color.PaleGreen
                ListBox1.ForeColor = Color.Black
                ListBox2.BackColor = Color.PaleGreen
                ListBox2.ForeColor = Color.Black
                ComboBox1.BackColor = Color.PaleGreen
                ComboBox1.ForeColor = Color.Black
                Label4.BackColor = Color.Yellow
                Label4.ForeColor = Color.Black
                Text1.BackColor = Color.NavajoWhite
                Text1.ForeColor = Color.Black
                Label5.BackColor = Color.Yellow
                Label5.ForeColor = Color.Black
                Text2.BackColor = Color.NavajoWhite
                Text2.ForeColor = Color.Black
                Label6.BackColor = Color.Yellow
                Label6.ForeColor = Color.Black
                TextBox1.BackColor = Color.NavajoWhite
                TextBox1.ForeColor = Color.Black
                Label2.BackColor = Color.Yellow
                Label2.ForeColor = Color.Black
                Text3.BackColor = Color.NavajoWhite
                Text3.ForeColor = Color.Black
                Label1.BackColor = Color.Yellow
                Label1.ForeColor = Color.Black
                Text4.BackColor = Color.NavajoWhite
                Text4.ForeColor = Color.Black
                Label3.BackColor = Color.Yellow
                Label3.ForeColor = Color.Black
                Text5.BackColor = Color.NavajoWhite
                Text5.ForeColor = Color.Black
                RichTextBox1.BackColor = Color.Yellow
                RichTextBox1.ForeColor = Color.Black
                Change_Color_cmp = 0
            Else
            End If
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Mono's grid fails when the current row lies past the end of the table switched to, so the
        ' switch starts from the first row, as the new table would.
        Me.二字詞BindingSource.MoveFirst()
        ' Each switch reloads the chosen table, so the grid shows current database contents rather
        ' than the copy loaded at startup.
        If ComboBox1.Text = "二字詞" Then
            Me.二字詞BindingSource.DataMember = "二字詞"
            Me.二字詞TableAdapter.Fill(Me.選擇詞句記錄檔DataSet.二字詞)
            DataGridView1.Focus()

        Else
            If ComboBox1.Text = "三四字詞" Then
                ' DataMember takes the table's name within the DataSet, so it is written with 、
                ' here while the typed property is _三_四字詞.
                Me.二字詞BindingSource.DataMember = "三、四字詞"
                Me.三_四字詞TableAdapter.Fill(Me.選擇詞句記錄檔DataSet._三_四字詞)
                DataGridView1.Focus()
            Else
            End If
        End If
    End Sub

    Private Sub ListBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.Click
        ' The length cap is checked before appending, so Text2 can pass 10 characters. For
        ' example, at 9 characters a two-character item makes it 11, and after that further clicks
        ' do nothing.
        If Len(Text2.Text) < 10 Then
            Text2.Text = Text2.Text & ListBox1.Text
            ' Moves the caret after the appended text so typing continues at the end.
            Text2.SelectionStart = Len(Text2.Text)
        Else
        End If
    End Sub

    Private Sub ListBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.Click
        If Len(Text2.Text) < 10 Then
            ' The item Ⅹ empties Text2 instead of being appended.
            If ListBox2.Text = "Ⅹ" Then
                Text2.Text = ""
            Else
                Text2.Text = Text2.Text & ListBox2.Text
                Text2.SelectionStart = Len(Text2.Text)
            End If
        Else
            ' At or past the cap only the Ⅹ item still acts, so the field can be emptied and built
            ' again.
            If ListBox2.Text = "Ⅹ" Then
                Text2.Text = ""
            Else
            End If
        End If
    End Sub
End Class
