Imports System.Configuration
Imports System.Data.Common
Imports System.IO
Imports System.Reflection
Imports Xunit

' Mono's WinForms crashes when forms are built on several threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs Form1 as the program does, over a fresh copy of the shipped database file.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' A new form per test means no grid position, selection or colour theme carries over between
    ''' tests.
    ''' </summary>
    Private ReadOnly Form As Form1

    Public Sub New()
        ' A random folder per test keeps each test's database changes away from the others.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "狂龍自訂詞庫.db"), Path.Combine(folder, "狂龍自訂詞庫.db"))
        ' Set before the seeding queries and before the form exists, so a connection string using
        ' the DataDirectory substitution resolves to this copy for both.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        ' The six values fill the ? markers row by row, giving IDs 1 to 3.
        Sql("INSERT INTO [二字詞] VALUES (1, ?, ?), (2, ?, ?), (3, ?, ?)", "天空", "ㄊㄎ", "大地", "ㄉㄉ", "天下", "ㄊㄒ")
        Sql("INSERT INTO [三四字詞] VALUES (1, ?, ?)", "天空之城", "ㄊㄎㄓㄔ")
        Sql("INSERT INTO [五至九字詞] VALUES (1, ?, ?)", "一二三四五", "ㄧㄦㄙㄙㄨ")
        Form = New Form1()
        ' Show raises the form's Load event, so whatever the form loads there is in place before
        ' the test body runs.
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    ''' <summary>Runs a query on the database file; returns its rows as "ID 詞句 編碼", joined by "|".</summary>
    Private Shared Function Sql(ByVal query As String, ByVal ParamArray values() As Object) As String
        ' The same setting and provider as the program's adapters, so the tests read and write the
        ' same database file.
        Dim setting = ConfigurationManager.ConnectionStrings("狂龍自訂詞庫ConnectionString")
        Dim factory = DbProviderFactories.GetFactory(setting.ProviderName)
        Using connection = factory.CreateConnection(), command = connection.CreateCommand()
            connection.ConnectionString = setting.ConnectionString
            connection.Open()
            command.CommandText = query
            For Each value In values
                Dim parameter = command.CreateParameter()
                parameter.Value = value
                command.Parameters.Add(parameter)
            Next
            Dim lines As New List(Of String)
            Using reader = command.ExecuteReader()
                While reader.Read()
                    lines.Add(reader(0) & " " & reader(1) & " " & reader(2))
                End While
            End Using
            Return String.Join("|", lines)
        End Using
    End Function

    Private Shared Function Stored(ByVal table As String) As String
        Return Sql("SELECT ID, 詞句, 編碼 FROM [" & table & "] ORDER BY ID")
    End Function

    Private Function Find(ByVal name As String) As Object
        ' Returns Object, so the tests reach control members by late binding without casts; only
        ' the form's direct child controls are searched by name.
        Return Form.Controls(name)
    End Function

    Private Function GridRows() As String
        Dim lines As New List(Of String)
        For Each row As DataGridViewRow In Find("DataGridView1").Rows
            lines.Add(row.Cells(0).Value & " " & row.Cells(1).Value & " " & row.Cells(2).Value)
        Next
        Return String.Join("|", lines)
    End Function

    Private Sub ClickNavigator(ByVal item As String)
        ' PerformClick raises the item's Click event as a user click would.
        Find("BindingNavigator1").Items(item).PerformClick()
    End Sub

    Private Sub ClickList(ByVal name As String, ByVal symbol As String)
        Find(name).SelectedItem = symbol
        ' ListBox has no PerformClick, so the protected OnClick is invoked by reflection after the
        ' selection is set, and the click handler sees the chosen symbol.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Find(name), {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartShowsTwoCharacterTable()
        Assert.Equal("1 天空 ㄊㄎ|2 大地 ㄉㄉ|3 天下 ㄊㄒ", GridRows())
        Assert.Equal("天空", Find("Text3").Text)
    End Sub

    <Fact>
    Public Sub ComboBoxSwitchesTable()
        Find("ComboBox1").SelectedIndex = 1
        Assert.Equal("1 天空之城 ㄊㄎㄓㄔ", GridRows())
        Assert.Equal({"1", "天空之城", "ㄊㄎㄓㄔ"}, {Find("TextBox1").Text, Find("Text3").Text, Find("Text4").Text})
        Find("ComboBox1").SelectedIndex = 2
        Assert.Equal("1 一二三四五 ㄧㄦㄙㄙㄨ", GridRows())
    End Sub

    <Fact>
    Public Sub AddPhraseStoresLargestIDPlusOneInChosenTable()
        Find("ComboBox1").SelectedIndex = 1
        Find("Text1").Text = "天空之鏡"
        Find("Text2").Text = "ㄊㄎㄓㄐ"
        Find("Button1").PerformClick()
        ' The largest stored ID is 1, so the new phrase takes 2.
        Assert.Equal("1 天空之城 ㄊㄎㄓㄔ|2 天空之鏡 ㄊㄎㄓㄐ", Stored("三四字詞"))
        Assert.Equal({"", "", "2"}, {Find("Text1").Text, Find("Text2").Text, Find("TextBox1").Text})

        ' Text2 was cleared by the previous add, so this phrase has no code and nothing is stored.
        Find("Text1").Text = "無碼"
        Find("Button1").PerformClick()
        Assert.Equal("1 天空之城 ㄊㄎㄓㄔ|2 天空之鏡 ㄊㄎㄓㄐ", Stored("三四字詞"))

        ' Deleting ID 1 leaves 2 as the largest ID, so the retried add takes 3; Text1 still holds
        ' 無碼 because the rejected add did not clear it.
        ClickNavigator("BindingNavigatorMoveFirstItem")
        ClickNavigator("BindingNavigatorDeleteItem")
        Find("Text2").Text = "ㄨㄇ"
        Find("Button1").PerformClick()
        Assert.Equal("2 天空之鏡 ㄊㄎㄓㄐ|3 無碼 ㄨㄇ", Stored("三四字詞"))
    End Sub

    <Fact>
    Public Sub UpdateStoresGridEditsOfPhraseAndID()
        Dim grid As DataGridView = Find("DataGridView1")
        grid.Rows(0).Cells(1).Value = "晴空"
        ' Changing ID 2 to 9 moves that phrase to the end of the stored order.
        grid.Rows(1).Cells(0).Value = 9
        Find("Button2").PerformClick()
        Assert.Equal("1 晴空 ㄊㄎ|3 天下 ㄊㄒ|9 大地 ㄉㄉ", Stored("二字詞"))

        ' On .NET the grid and bound text boxes open the row's edit like this before they set a value.
        ClickNavigator("BindingNavigatorMoveLastItem")
        Dim last = Find("BindingNavigator1").BindingSource.Current
        last.BeginEdit()
        last("詞句") = "大海"
        Find("Button2").PerformClick()
        Assert.Equal("1 晴空 ㄊㄎ|3 天下 ㄊㄒ|9 大海 ㄉㄉ", Stored("二字詞"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesCurrentRow()
        ClickNavigator("BindingNavigatorMoveNextItem")
        ClickNavigator("BindingNavigatorDeleteItem")
        Assert.Equal("1 天空 ㄊㄎ|3 天下 ㄊㄒ", Stored("二字詞"))
        Assert.Equal("1 天空 ㄊㄎ|3 天下 ㄊㄒ", GridRows())
    End Sub

    <Fact>
    Public Sub AddNewInsertsPlaceholderRow()
        ClickNavigator("BindingNavigatorAddNewItem")
        ' The new row takes the next ID, 4, with 新增 as both phrase and code, and it is stored at
        ' once.
        Assert.Equal("1 天空 ㄊㄎ|2 大地 ㄉㄉ|3 天下 ㄊㄒ|4 新增 新增", Stored("二字詞"))
        Assert.Equal("1 天空 ㄊㄎ|2 大地 ㄉㄉ|3 天下 ㄊㄒ|4 新增 新增", GridRows())

        ClickNavigator("BindingNavigatorMoveFirstItem")
        ClickNavigator("BindingNavigatorDeleteItem")
        ClickNavigator("BindingNavigatorAddNewItem")
        ' After ID 1 is deleted, the largest ID is still 4, so the next new row takes 5.
        Assert.Equal("2 大地 ㄉㄉ|3 天下 ㄊㄒ|4 新增 新增|5 新增 新增", Stored("二字詞"))
    End Sub

    <Fact>
    Public Sub FindMovesToMatchOrLastRow()
        Find("Text5").Text = "大地"
        Find("Button3").PerformClick()
        Assert.Equal("2", Find("TextBox1").Text)
        ' 大 alone matches no phrase exactly, so the position ends on the last row, ID 3.
        Find("Text5").Text = "大"
        Find("Button3").PerformClick()
        Assert.Equal("3", Find("TextBox1").Text)
    End Sub

    <Fact>
    Public Sub ListDuplicatesAppendsPhrasesWithPrefix()
        Find("RichTextBox1").Text = "舊" & vbNewLine
        Find("Text5").Text = "天"
        Find("Button4").PerformClick()
        ' Only phrases that start with 天 are listed, each as ID and phrase on its own line after
        ' the existing text; 大地 is left out.
        Assert.Equal("舊" & vbNewLine & "1 天空" & vbNewLine & "3 天下" & vbNewLine, Find("RichTextBox1").Text)
    End Sub

    <Fact>
    Public Sub ChangeColourAlternatesThemes()
        Find("Button5").PerformClick()
        Assert.Equal({Color.Black, Color.Yellow}, {Form.BackColor, Find("Text1").ForeColor})
        Find("Button5").PerformClick()
        Assert.Equal({Color.LemonChiffon, Color.NavajoWhite}, {Form.BackColor, Find("Text1").BackColor})
    End Sub

    <Fact>
    Public Sub SymbolListsBuildCodeUpToTenAndClear()
        ClickList("ListBox1", "ㄊ")
        ClickList("ListBox2", "ㄧ")
        Assert.Equal("ㄊㄧ", Find("Text2").Text)
        ' Ten symbols is the limit, so the next two clicks leave the code unchanged, and Ⅹ clears
        ' it.
        Find("Text2").Text = "ㄅㄅㄅㄅㄅㄅㄅㄅㄅㄅ"
        ClickList("ListBox1", "ㄆ")
        ClickList("ListBox2", "ㄨ")
        Assert.Equal("ㄅㄅㄅㄅㄅㄅㄅㄅㄅㄅ", Find("Text2").Text)
        ClickList("ListBox2", "Ⅹ")
        Assert.Equal("", Find("Text2").Text)
    End Sub
End Class
