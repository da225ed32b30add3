' Each test opens Form1 as the program does (New, then Show) and works it through its own controls.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new Form1Tests for every test, so each test works on its own freshly built
    ''' Form1.
    ''' </summary>
    Private ReadOnly form As New Form1

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the list first, because closing a form removes it from
        ' Application.OpenForms while that collection is being enumerated.
        For Each about In Application.OpenForms.OfType(Of Form2)().ToList()
            about.Close()
        Next
        form.Close()
    End Sub

    ' A Button or ToolStripItem of Form1 by its designer name.
    Private Function Item(name As String) As Object
        ' A name with no matching non-public instance property makes GetProperty return Nothing,
        ' so GetValue throws and the test fails.
        Return GetType(Form1).GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form)
    End Function

    Private Function RedButtons() As String()
        ' A red fore color marks the selected button; the tests expect at most one such name
        ' across both group boxes.
        Return form.GroupBox1.Controls.OfType(Of Button)().Concat(form.GroupBox2.Controls.OfType(Of Button)()).
            Where(Function(b) b.ForeColor = Color.Red).Select(Function(b) b.Name).ToArray()
    End Function

    <Fact>
    Public Sub StartsWithItsResources()
        Assert.True(form.Visible)
        Assert.NotNull(form.Icon)
        Assert.NotNull(form.ToolStripButton1.Image)
        Assert.Empty(RedButtons())
    End Sub

    <Fact>
    Public Sub MaterialCategoryReplacesBothTabs()
        form.Button1.PerformClick()
        form.Button3.PerformClick()
        ' Button1's entries, whose first item is 賢者法帽, must be gone from both boxes, so Button3
        ' replaces the texts rather than appending to them.
        Assert.StartsWith("38 網革護腕" & vbTab & "草 皮", form.TextBox1.Text)
        Assert.StartsWith("38 網革護腕" & vbTab & "SPD+19", form.TextBox2.Text)
        Assert.DoesNotContain("賢者法帽", form.TextBox1.Text)
        Assert.DoesNotContain("賢者法帽", form.TextBox2.Text)
        Assert.Equal({"Button3"}, RedButtons())
        Assert.True(form.TabControl1.Visible)
        Assert.False(form.TextBox3.Visible)
    End Sub

    <Theory>
    <InlineData("Button27", "【 鐵系 】")>
    <InlineData("Button29", "水衣服 - 皮")>
    <InlineData("Button33", "【 物品掉落 】")>
    <InlineData("ToolStripButton1", "～～～～～～☆【ATK】☆～～～～～～")>
    <InlineData("ToolStripMenuItem5", "2019-04-25 更新 Ver2.6.5")>
    <InlineData("Button22", "50 海翼頭盔")>
    <InlineData("Button26", "《 XII 宮（十二宮）》")>
    <InlineData("Button30", "46 輕盈靈獸皮環")>
    <InlineData("更新の新裝備ToolStripMenuItem", "※ 僅顯示近期前三次更新之裝備 ※")>
    Public Sub PageShowsInTextBox3(name As String, firstLine As String)
        ' Button1 first shows the tab view, so each page must swap it for TextBox3.
        form.Button1.PerformClick()
        Item(name).PerformClick()
        Assert.StartsWith(firstLine, form.TextBox3.Lines(0))
        Assert.True(form.TextBox3.Visible)
        Assert.False(form.TabControl1.Visible)
        ' A second click must leave the text unchanged, so the page replaces TextBox3's contents
        ' rather than adding to them.
        Dim once = form.TextBox3.Text
        Item(name).PerformClick()
        Assert.Equal(once, form.TextBox3.Text)
    End Sub

    <Fact>
    Public Sub OtherButtonTurnsRedUntilACategoryIsChosen()
        form.Button22.PerformClick()
        ' Button22 is not a category yet still takes the red marker, until Button1 takes it over.
        Assert.Equal({"Button22"}, RedButtons())
        form.Button1.PerformClick()
        Assert.Equal({"Button1"}, RedButtons())
    End Sub

    <Fact>
    Public Sub AboutOpensOneForm2()
        form.ToolStripMenuItem6.PerformClick()
        form.ToolStripMenuItem6.PerformClick()
        Dim about = Assert.Single(Application.OpenForms.OfType(Of Form2)())
        Assert.True(about.Visible)
        Assert.Equal("關於程式", about.Text)
    End Sub

    Private Sub AssertSize(size As Integer)
        ' CSng matches the Single type of Font.Size, so a size of 12 is compared as 12.0F.
        Assert.Equal(size.ToString(), form.Label2.Text)
        For Each box In {form.TextBox1, form.TextBox2, form.TextBox3}
            Assert.Equal(CSng(size), box.Font.Size)
        Next
    End Sub

    <Fact>
    Public Sub FontSizeButtonSetsTen()
        ' PerformButtonClick raises the split button's own click, not its dropdown.
        form.ToolStripSplitButton1.PerformButtonClick()
        AssertSize(10)
    End Sub

    <Theory>
    <InlineData("ToolStripMenuItem7", 12)>
    <InlineData("ToolStripMenuItem3", 16)>
    Public Sub FontSizeItemSetsItsSizeUntilTheButtonResets(name As String, size As Integer)
        Item(name).PerformClick()
        AssertSize(size)
        Dim sizes = {form.ToolStripMenuItem7, form.ToolStripMenuItem9, form.ToolStripMenuItem3}
        ' The two sequences are compared element by element: the clicked item alone is hidden,
        ' e.g. ToolStripMenuItem3 gives {True, True, False}.
        Assert.Equal(sizes.Select(Function(i) i.Name <> name), sizes.Select(Function(i) i.Available))
        form.ToolStripSplitButton1.PerformButtonClick()
        AssertSize(10)
        Assert.All(sizes, Sub(i) Assert.True(i.Available))
    End Sub

    <Fact>
    Public Sub CheckingSearchShowsTheSearchView()
        form.Button1.PerformClick()
        ' Setting Checked raises the change handler as a click would; search mode clears the red
        ' marker.
        form.CheckBox1.Checked = True
        Assert.Empty(RedButtons())
        Assert.True(form.TextBox4.Visible And form.Label1.Visible And form.TextBox3.Visible)
        Assert.False(form.TabControl1.Visible)
        ' TextBox3 moves to top 125 with height 293, keeping its bottom at 418, the same as 34 +
        ' 384 outside search mode.
        Assert.Equal(New Rectangle(206, 125, 530, 293), form.TextBox3.Bounds)
        Assert.Equal("★無法使用任意字搜尋★", form.TextBox3.Lines(0))
    End Sub

    <Fact>
    Public Sub UncheckingSearchRestoresTextBox3AndEmptiesBoth()
        form.CheckBox1.Checked = True
        form.TextBox4.Text = "赤"
        ' Unchecking empties both boxes, discarding the text typed into TextBox4.
        form.CheckBox1.Checked = False
        Assert.False(form.TextBox4.Visible Or form.Label1.Visible)
        Assert.Equal(New Rectangle(206, 34, 530, 384), form.TextBox3.Bounds)
        Assert.Equal("", form.TextBox3.Text)
        Assert.Equal("", form.TextBox4.Text)
    End Sub

    <Fact>
    Public Sub CategoryLeavesSearchModeAndFillsTheTabs()
        form.CheckBox1.Checked = True
        ' Choosing a category while searching unchecks CheckBox1 and hides every search control.
        form.Button1.PerformClick()
        Assert.False(form.CheckBox1.Checked Or form.TextBox4.Visible Or form.Label1.Visible Or form.TextBox3.Visible)
        Assert.True(form.TabControl1.Visible)
        Assert.StartsWith("40 賢者法帽", form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub HighestValuesKeepsItsListWhenLeavingSearchMode()
        form.CheckBox1.Checked = True
        ' ToolStripButton1 also leaves search mode yet keeps its own list in TextBox3, not the
        ' empty text that unchecking leaves.
        form.ToolStripButton1.PerformClick()
        Assert.False(form.CheckBox1.Checked)
        Assert.Equal("～～～～～～☆【ATK】☆～～～～～～", form.TextBox3.Lines(0))
    End Sub
End Class
