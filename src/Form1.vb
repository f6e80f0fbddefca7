''' <summary>
''' Edits three tables of one DataSet, 二字詞, 三四字詞 and 五至九字詞, through a single binding source whose
''' DataMember ComboBox1 switches, so each data handler first checks ComboBox1.Text and acts only on
''' the matching table. Adds and deletes go straight through each table's TableAdapter and are
''' followed by a Fill so the DataSet shows the database again, while edits are committed with
''' EndEdit and written back with Update before the same reload. Two search buttons walk the binding
''' source row by row, one stopping at an exact match and one listing prefix matches in
''' RichTextBox1. The remaining handlers toggle a colour theme and let the list boxes build the text
''' in Text2.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Loop limit and loop counter shared by the two search handlers; each handler sets both before
    ''' its loop, so values left from an earlier search, including one that stopped early at a
    ''' match, do not carry over.
    ''' </summary>
    Dim DataBase_Count1, Counter1 As Long
    ''' <summary>
    ''' Holds the leading part of the current row's Text3 that Button4 compares with the search
    ''' text.
    ''' </summary>
    Dim Find_Doubel As String
    ''' <summary>
    ''' Length of the search text in Text5, used by Button4 as the prefix length.
    ''' </summary>
    Dim Word_Len As Long
    ''' <summary>
    ''' Theme flag for Button5: 0 means the next click applies the dark colours, 1 means it applies
    ''' the light ones; as a Long field it starts at 0, so the first click goes dark.
    ''' </summary>
    Dim Change_Color_cmp As Long
    ''' <summary>
    ''' Loads all three tables before any handler runs, so counts and searches see data whichever
    ''' table ComboBox1 selects, then sets the text colour of the input controls to black.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.二字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.二字詞)
        Me.三四字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.三四字詞)
        Me.五至九字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.五至九字詞)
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
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Inserts only when a table is chosen and both Text1 and Text2 hold text; otherwise
        ' nothing happens and the boxes keep their contents. Text1 and Text2 fill the two value
        ' columns after the ID.
        If ComboBox1.Text = "二字詞" And Text1.Text <> "" And Text2.Text <> "" Then
            ' The new ID is the largest ID plus one, so a table holding IDs 1, 3 and 5 gets ID 6
            ' and an empty one gets ID 1. It is read from the DataSet, which is why every insert is
            ' followed by a Fill. Without it, the next insert would see a stale ID.
            Me.二字詞TableAdapter.Insert(Me.狂龍自訂詞庫DataSet.二字詞.NextID, Text1.Text, Text2.Text)
            '向資料庫二字庫新增詞 會直接同步測試資料庫 所以連同後面的 資料庫更新 與 資料表讀取 是不必要的
            Me.二字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.二字詞)  '會直接同步測試資料庫 所以連同後面的 資料庫更新 與 資料表讀取 是不必要的
            ' Clearing both boxes after the reload readies the form for the next entry; MoveLast
            ' then puts the shared binding source on its last row.
            Text1.Text = ""
            Text2.Text = ""
            二字詞BindingSource.MoveLast()
            Exit Sub
        End If
        ' Same steps for 三四字詞; 二字詞BindingSource is still the one to move because ComboBox1 has
        ' pointed its DataMember at this table.
        If ComboBox1.Text = "三四字詞" And Text1.Text <> "" And Text2.Text <> "" Then
            Me.三四字詞TableAdapter.Insert(Me.狂龍自訂詞庫DataSet.三四字詞.NextID, Text1.Text, Text2.Text)
            Me.三四字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.三四字詞)  '會直接同步測試資料庫 所以連同後面的 資料庫更新 與 資料表讀取 是不必要的
            Text1.Text = ""
            Text2.Text = ""
            二字詞BindingSource.MoveLast()
            Exit Sub
        End If
        If ComboBox1.Text = "五至九字詞" And Text1.Text <> "" And Text2.Text <> "" Then
            Me.五至九字詞TableAdapter.Insert(Me.狂龍自訂詞庫DataSet.五至九字詞.NextID, Text1.Text, Text2.Text)
            Me.五至九字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.五至九字詞)  '會直接同步測試資料庫 所以連同後面的 資料庫更新 與 資料表讀取 是不必要的
            Text1.Text = ""
            Text2.Text = ""
            二字詞BindingSource.MoveLast()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Saves edits made through the bound controls: the current row is committed to the DataSet,
    ''' Update writes the DataSet's changed rows to the database, and Fill reloads the table.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComboBox1.Text = "二字詞" Then
            二字詞BindingSource.MoveNext() '更新可以改變 ID順序 然後測試先將單位順序 依關連式更新 所以使用這方式將ID順序錯置
            ' MoveNext cannot leave the last row, so EndEdit commits the edit of the current row.
            二字詞BindingSource.EndEdit()
            ' EndEdit has to come before Update, or the row still being edited would not yet count
            ' as changed and its edit would not be written.
            Me.二字詞TableAdapter.Update(Me.狂龍自訂詞庫DataSet.二字詞) '實際不會直接進入實體資料庫 所以後續 資料庫更新 與 資料表讀取 是必須的
            Me.二字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.二字詞)
            Exit Sub
        End If
        If ComboBox1.Text = "三四字詞" Then
            二字詞BindingSource.MoveNext()  '更新可以改變 ID順序 然後測試先將單位順序 依關連式更新 所以使用這方式將ID順序錯置
            二字詞BindingSource.EndEdit()
            Me.三四字詞TableAdapter.Update(Me.狂龍自訂詞庫DataSet.三四字詞)  '實際不會直接進入實體資料庫 所以後續 資料庫更新 與 資料表讀取 是必須的
            Me.三四字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.三四字詞)
            Exit Sub
        End If
        If ComboBox1.Text = "五至九字詞" Then
            二字詞BindingSource.MoveNext()  '更新可以改變 ID順序 然後測試先將單位順序 依關連式更新 所以使用這方式將ID順序錯置
            二字詞BindingSource.EndEdit()
            Me.五至九字詞TableAdapter.Update(Me.狂龍自訂詞庫DataSet.五至九字詞)  '實際不會直接進入實體資料庫 所以後續 資料庫更新 與 資料表讀取 是必須的
            Me.五至九字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.五至九字詞)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Deletes through the chosen table's TableAdapter with the text of TextBox1 as the argument,
    ''' then reloads so the removed row leaves the DataSet. Nothing happens unless ComboBox1 names
    ''' one of the three tables.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        '刪除已更名 已不是ID 直接使用資料庫ID還是 使用單位順序ID 所以才使用 更新 這項功能來更新ID順序
        'http://msdn.microsoft.com/zh-tw/library/7s1bash2(v=vs.71).aspx 原來版本TextBox1.Text就開啟為 String 不用 Cstr 轉陣列
        'http://support.microsoft.com/zh-tw/kb/821268
        '刪除再加入改為自動生成功能 新增資料離開前請使用刪除->更新 nubmer 更變時後分 大64小32 或者自動化測試依ID順序先將結果變成大數順序
        'http://support.microsoft.com/kb/128567
        '儲存資料的ADO及顯示資料的ADO .NET Dataset是有所不同的，VB實際上在執行TableAdapter裏Insert, Delete, 或 Update函式時，所改變只有 ADO的record，其實ADO.NET DataSet並不知道ADO record的改變，必須重新將ADO資料庫載入ADO .NET DataSet，正確的 VB程式為：
        '例2: 實際刪除測試資料庫 並且更新表的關連 所以後續 資料庫更新 與 資料表讀取 是不必要的
        'http://msdn.microsoft.com/zh-tw/library/ms186086.aspx
        If ComboBox1.Text = "二字詞" Then
            Me.二字詞TableAdapter.Delete(TextBox1.Text)  '刪掉 實際有直接使用實體 更新測試資料庫 加速 就必須從果使用其他 更新資料庫功能 不一定是刪除 主題式都會更新限制式順序ID 刪除的方式不會造成某幾組無應按照ID搜尋而造成的誤差 單位順序ID當都不一樣時 使用ID搜尋就當刪除ID零的組合 所以更新可改變比較優
            Me.二字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.二字詞)  '會直接同步測試資料庫 所以連同後面的 資料庫更新 與 資料表讀取 是不必要的
            Exit Sub
        End If
        If ComboBox1.Text = "三四字詞" Then
            Me.三四字詞TableAdapter.Delete(TextBox1.Text)  '刪掉 實際有直接使用實體 更新測試資料庫 加速 就必須從果使用其他 更新資料庫功能 不一定是刪除 主題式都會更新限制式順序ID 刪除的方式不會造成某幾組無應按照ID搜尋而造成的誤差 單位順序ID當都不一樣時 使用ID搜尋就當刪除ID零的組合 所以更新可改變比較優
            Me.三四字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.三四字詞)  '會直接同步測試資料庫 所以連同後面的 資料庫更新 與 資料表讀取 是不必要的
            Exit Sub
        End If
        If ComboBox1.Text = "五至九字詞" Then
            Me.五至九字詞TableAdapter.Delete(TextBox1.Text)  '刪掉 實際有直接使用實體 更新測試資料庫 加速 就必須從果使用其他 更新資料庫功能 不一定是刪除 主題式都會更新限制式順序ID 刪除的方式不會造成某幾組無應按照ID搜尋而造成的誤差 單位順序ID當都不一樣時 使用ID搜尋就當刪除ID零的組合 所以更新可改變比較優
            Me.五至九字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.五至九字詞)  '會直接同步測試資料庫 所以連同後面的 資料庫更新 與 資料表讀取 是不必要的
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Inserts a placeholder row straight into the database for the chosen table and reloads it, so
    ''' the row shows up ready to be overwritten and then saved with Button2.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        'New 先新的後更資料庫 在按新的新增其實是加上我們自動生成器添入資料在更新資料庫 然後實際讀取資料庫是必須做一樣動作 快速方法 將 實體資料更新 和 資料庫讀取再次往下複製 更快速更新資料庫順序ID
        If ComboBox1.Text = "二字詞" Then
            ' This adds a placeholder row with 新增 as both phrase and code, using the same largest
            ' ID plus one rule as Button1.
            Me.二字詞TableAdapter.Insert(Me.狂龍自訂詞庫DataSet.二字詞.NextID, "新增", "新增")  '實際有直接使用實體 更新測試資料庫 加速 先別按新的
            Me.二字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.二字詞)  '會直接同步測試資料庫 就必須讀取資料庫
            Exit Sub
        End If
        If ComboBox1.Text = "三四字詞" Then
            Me.三四字詞TableAdapter.Insert(Me.狂龍自訂詞庫DataSet.三四字詞.NextID, "新增", "新增")  '實際有直接使用實體 更新測試資料庫 加速 先別按新的
            Me.三四字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.三四字詞)  '會直接同步測試資料庫 就必須讀取資料庫
            Exit Sub
        End If
        If ComboBox1.Text = "五至九字詞" Then
            Me.五至九字詞TableAdapter.Insert(Me.狂龍自訂詞庫DataSet.五至九字詞.NextID, "新增", "新增")  '實際有直接使用實體 更新測試資料庫 加速 先別按新的
            Me.五至九字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.五至九字詞)  '會直接同步測試資料庫 就必須讀取資料庫
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Searches the chosen table for the first row whose Text3 equals Text5. It starts at the first
    ''' row and moves one row per pass, at most Count times; on a match it returns with the binding
    ''' source left on that row. With 3 rows and no match, the passes compare rows 1, 2 and 3 and
    ''' the position ends on the last row, since MoveNext does not go past the end.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ComboBox1.Text = "二字詞" And Text5.Text <> "" Then
            Counter1 = 0
            DataBase_Count1 = Me.狂龍自訂詞庫DataSet.二字詞.Count
            二字詞BindingSource.MoveFirst() '讀取資料庫令資料庫位置ID於第一個
            ' An empty table skips the loop; without this check Loop Until, tested only after the
            ' first pass, would see Counter1 at 1, 2, 3 and so on and never reach 0.
            If (DataBase_Count1 > 0) Then
                Do
                    ' Only MoveNext changes between passes, so this comparison can change only
                    ' through Text3 following the current row of the binding source.
                    If Text5.Text = Text3.Text Then
                        Exit Sub
                    End If
                    二字詞BindingSource.MoveNext() '資料庫位置ID加一
                    Counter1 = Counter1 + 1
                Loop Until Counter1 = DataBase_Count1
            End If
            Counter1 = 0
            Exit Sub
        End If
        If ComboBox1.Text = "三四字詞" And Text5.Text <> "" Then
            Counter1 = 0
            DataBase_Count1 = Me.狂龍自訂詞庫DataSet.三四字詞.Count
            二字詞BindingSource.MoveFirst() '讀取資料庫令資料庫位置ID於第一個
            If (DataBase_Count1 > 0) Then
                Do
                    If Text5.Text = Text3.Text Then
                        Exit Sub
                    End If
                    二字詞BindingSource.MoveNext() '資料庫位置ID加一
                    Counter1 = Counter1 + 1
                Loop Until Counter1 = DataBase_Count1
            End If
            Counter1 = 0
            Exit Sub
        End If
        If ComboBox1.Text = "五至九字詞" And Text5.Text <> "" Then
            Counter1 = 0
            DataBase_Count1 = Me.狂龍自訂詞庫DataSet.五至九字詞.Count
            二字詞BindingSource.MoveFirst() '讀取資料庫令資料庫位置ID於第一個
            If (DataBase_Count1 > 0) Then
                Do
                    If Text5.Text = Text3.Text Then
                        Exit Sub
                    End If
                    二字詞BindingSource.MoveNext() '資料庫位置ID加一
                    Counter1 = Counter1 + 1
                Loop Until Counter1 = DataBase_Count1
            End If
            Counter1 = 0
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Lists every row of the chosen table whose Text3 begins with Text5, appending TextBox1 and
    ''' Text3 of each match as one line to RichTextBox1; earlier results stay, since the box is
    ''' never cleared here.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If ComboBox1.Text = "二字詞" And Text5.Text <> "" Then
            Counter1 = 0
            DataBase_Count1 = Me.狂龍自訂詞庫DataSet.二字詞.Count
            二字詞BindingSource.MoveFirst() '讀取資料庫令資料庫位置ID於第一個
            If (DataBase_Count1 > 0) Then
                Do
                    Word_Len = Len(Text5.Text)
                    ' Mid takes the first Word_Len characters: with Text5 "ab", a Text3 of "abc"
                    ' gives "ab" and matches, while a Text3 of "a" is shorter and comes back
                    ' whole, so it does not match.
                    Find_Doubel = Mid(Text3.Text, 1, Word_Len)
                    ' Both branches move to the next row, so a match changes only the output, and
                    ' each of the Count passes reads the next row in turn.
                    If Text5.Text = Find_Doubel Then
                        RichTextBox1.Text = RichTextBox1.Text & TextBox1.Text & " " & Text3.Text & vbNewLine
                        二字詞BindingSource.MoveNext() '資料庫位置ID加一
                    Else
                        二字詞BindingSource.MoveNext() '資料庫位置ID加一
                    End If
                    Counter1 = Counter1 + 1
                Loop Until Counter1 = DataBase_Count1
            End If
            Counter1 = 0
            Exit Sub
        End If
        If ComboBox1.Text = "三四字詞" And Text5.Text <> "" Then
            Counter1 = 0
            DataBase_Count1 = Me.狂龍自訂詞庫DataSet.三四字詞.Count
            二字詞BindingSource.MoveFirst() '讀取資料庫令資料庫位置ID於第一個
            If (DataBase_Count1 > 0) Then
                Do
                    Word_Len = Len(Text5.Text)
                    Find_Doubel = Mid(Text3.Text, 1, Word_Len)
                    If Text5.Text = Find_Doubel Then
                        RichTextBox1.Text = RichTextBox1.Text & TextBox1.Text & " " & Text3.Text & vbNewLine
                        二字詞BindingSource.MoveNext() '資料庫位置ID加一
                    Else
                        二字詞BindingSource.MoveNext() '資料庫位置ID加一
                    End If
                    Counter1 = Counter1 + 1
                Loop Until Counter1 = DataBase_Count1
            End If
            Counter1 = 0
            Exit Sub
        End If
        If ComboBox1.Text = "五至九字詞" And Text5.Text <> "" Then
            Counter1 = 0
            DataBase_Count1 = Me.狂龍自訂詞庫DataSet.五至九字詞.Count
            二字詞BindingSource.MoveFirst() '讀取資料庫令資料庫位置ID於第一個
            If (DataBase_Count1 > 0) Then
                Do
                    Word_Len = Len(Text5.Text)
                    Find_Doubel = Mid(Text3.Text, 1, Word_Len)
                    If Text5.Text = Find_Doubel Then
                        RichTextBox1.Text = RichTextBox1.Text & TextBox1.Text & " " & Text3.Text & vbNewLine
                        二字詞BindingSource.MoveNext() '資料庫位置ID加一
                    Else
                        二字詞BindingSource.MoveNext() '資料庫位置ID加一
                    End If
                    Counter1 = Counter1 + 1
                Loop Until Counter1 = DataBase_Count1
            End If
            Counter1 = 0
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Switches between a dark theme of black backgrounds with yellow text and a light theme of
    ''' LemonChiffon, PaleGreen, Yellow and NavajoWhite backgrounds with black text, covering the
    ''' grid cells and headers, the form, the navigator and each list, label and text box.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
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
            ' Setting the flag last makes the next click take the other branch; since only 0 and 1
            ' are ever stored, exactly one branch runs per click.
            Change_Color_cmp = 1
        ElseIf Change_Color_cmp = 1 Then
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
        End If
    End Sub

    ''' <summary>
    ''' Points the one shared binding source at the table named by the selection, which is how the
    ''' 二字詞BindingSource calls in every other handler reach that table, then reloads it and moves
    ''' focus to DataGridView1. Any other text leaves the binding unchanged.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text = "二字詞" Then
            二字詞BindingSource.DataMember = "二字詞"
            二字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.二字詞)
            DataGridView1.Focus()
            Exit Sub
        End If
        If ComboBox1.Text = "三四字詞" Then
            二字詞BindingSource.DataMember = "三四字詞"
            三四字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.三四字詞)
            DataGridView1.Focus()
            Exit Sub
        End If
        If ComboBox1.Text = "五至九字詞" Then
            二字詞BindingSource.DataMember = "五至九字詞"
            五至九字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.五至九字詞)
            DataGridView1.Focus()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Appends the clicked item to Text2 only while Text2 is shorter than 10 characters and puts
    ''' the caret at the end. The length is checked before the append, so a box at 9 characters
    ''' still takes a longer item and can pass 10; from 10 on, clicks are ignored.
    ''' </summary>
    Private Sub ListBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.Click
        If Len(Text2.Text) < 10 Then
            Text2.Text = Text2.Text & ListBox1.Text
            Text2.SelectionStart = Len(Text2.Text)
        End If
    End Sub

    ''' <summary>
    ''' Works like ListBox1 except that the item Ⅹ clears Text2 instead of being appended.
    ''' </summary>
    Private Sub ListBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.Click
        If Len(Text2.Text) < 10 Then
            If ListBox2.Text = "Ⅹ" Then
                Text2.Text = ""
            Else
                Text2.Text = Text2.Text & ListBox2.Text
                Text2.SelectionStart = Len(Text2.Text)
            End If
        Else
            ' Ⅹ must still work when Text2 is full, so clearing is checked again on this branch;
            ' any other item is ignored here.
            If ListBox2.Text = "Ⅹ" Then
                Text2.Text = ""
            End If
        End If
    End Sub
End Class
