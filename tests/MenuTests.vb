''' <summary>
''' Drives Login and Menu1 through the program's My.Forms default instances, as a user would.
''' Every field is filled in each case, so Menu1's modal warning box never opens.
''' </summary>
Public Class MenuTests
    Implements IDisposable

    ''' <summary>
    ''' Suffix that the generate buttons add to the end of each line they build. The expected
    ''' strings below end with it.
    ''' </summary>
    Private Const Comment As String = "// Code created by Architect"

    ''' <summary>
    ''' Shows Login, clicks its button and returns Menu1 on the given tab.
    ''' </summary>
    Private Shared Function OpenMenu(ByVal page As String) As JagexHouseBreaker_Lite.Menu1
        ' My.Forms gives one default instance per form until Dispose clears it. OpenMenu and the
        ' tests therefore all act on the same Login and Menu1 within one test.
        Dim forms = JagexHouseBreaker_Lite.My.MyProject.Forms
        forms.Login.Show()
        forms.Login.Button1.PerformClick()
        ' TabPages is looked up by the tab page's name, so the page argument must match a page
        ' name exactly.
        forms.Menu1.TabControl1.SelectedTab = forms.Menu1.TabControl1.TabPages(page)
        Return forms.Menu1
    End Function

    ''' <summary>
    ''' The values in the output line follow the order in which the boxes are filled. For example,
    ''' "Rock Crab" with "No" gives 1265, 3200, 3400, 0, then walk 0 at index 4, then 10, 50, 40 and
    ''' Crab.
    ''' </summary>
    Private Shared Function SpawnNpc(ByVal menu As JagexHouseBreaker_Lite.Menu1, ByVal npc As String, ByVal walk As String) As String
        menu.ComboBox1.Text = npc
        menu.ComboBox2.Text = walk
        menu.TextBox1.Text = "3200"
        menu.TextBox2.Text = "3400"
        menu.TextBox3.Text = "0"
        menu.TextBox4.Text = "10"
        menu.TextBox5.Text = "50"
        menu.TextBox6.Text = "40"
        menu.TextBox7.Text = "Crab"
        menu.Button1.PerformClick()
        ' The result is read back from the output box. If Generate leaves that box alone, the
        ' caller gets the earlier line; UnknownNameLeavesThePreviousLine depends on this.
        Return menu.TextBox8.Text
    End Function

    ''' <summary>
    ''' For example, Bank with East and "Solid floor item" at 3090, 3500 produces the call with
    ''' 2213, 3090, 3500, 3, 10.
    ''' </summary>
    Private Shared Function SpawnObject(ByVal menu As JagexHouseBreaker_Lite.Menu1, ByVal objectName As String, ByVal facing As String, ByVal type As String) As String
        menu.ComboBox4.Text = objectName
        menu.ComboBox5.Text = facing
        menu.ComboBox7.Text = type
        menu.TextBox11.Text = "3090"
        menu.TextBox10.Text = "3500"
        menu.Button9.PerformClick()
        Return menu.TextBox9.Text
    End Function

    ''' <summary>
    ''' xUnit disposes each test's class instance after the test runs. Setting the default instances
    ''' to Nothing makes the next OpenMenu build fresh forms instead of reusing closed or
    ''' already-filled ones.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        JagexHouseBreaker_Lite.My.MyProject.Forms.Menu1 = Nothing
        JagexHouseBreaker_Lite.My.MyProject.Forms.Login = Nothing
    End Sub

    <Fact>
    Public Sub LoginButtonShowsMenu()
        Dim menu = OpenMenu("Architect")
        Assert.True(menu.Visible)
        Assert.False(JagexHouseBreaker_Lite.My.MyProject.Forms.Login.Visible)
    End Sub

    <Fact>
    Public Sub GenerateBuildsNpcSpawnLine()
        Dim menu = OpenMenu("SpawnNPC")
        Dim line = SpawnNpc(menu, "Rock Crab", "No")
        ' The NPC line is tab-separated and has seven spaces before the suffix.
        Assert.Equal(String.Join(vbTab, "spawn = 1265", "3200", "3400", "0", "0", "10", "50", "40", "Crab") & "       " & Comment, line)
        Assert.Contains("Spawn-config.cfg", menu.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub GenerateBuildsObjectSpawnCall()
        Dim menu = OpenMenu("SpawnObject")
        Dim line = SpawnObject(menu, "Bank", "East", "Solid floor item")
        ' The object call has five spaces before its suffix.
        Assert.Equal("c.getPA().checkObjectSpawn(2213, 3090, 3500, 3, 10);     " & Comment, line)
        Assert.Contains("ObjectManager.java", menu.RichTextBox2.Text)
    End Sub

    <Fact>
    Public Sub EachCloseClosesMenuAndLogin()
        For Each page In {"Architect", "SpawnNPC", "SpawnObject"}
            Dim menu = OpenMenu(page)
            Dim login = JagexHouseBreaker_Lite.My.MyProject.Forms.Login
            ' Single fails if a tab has no button captioned "Close" or more than one, so each tab
            ' must have exactly one.
            Dim close = menu.TabControl1.TabPages(page).Controls.OfType(Of System.Windows.Forms.Button)().Single(Function(b) b.Text = "Close")
            close.PerformClick()
            Assert.True(menu.IsDisposed, page)
            Assert.True(login.IsDisposed, page)
        Next
        ' The title bar's close button closes Menu1 without any of its buttons.
        Dim titleBarMenu = OpenMenu("Architect")
        Dim hiddenLogin = JagexHouseBreaker_Lite.My.MyProject.Forms.Login
        ' Closing Menu1 directly, as the title bar's close button does, must still dispose the
        ' hidden Login.
        titleBarMenu.Close()
        Assert.True(hiddenLogin.IsDisposed)
    End Sub

    <Fact>
    Public Sub WalkYesWritesOneAndNoWritesZero()
        Dim menu = OpenMenu("SpawnNPC")
        ' Walk is the field at index 4 after splitting on tabs. Each call rewrites the output box,
        ' so the two calls are checked independently.
        Assert.Equal("1", SpawnNpc(menu, "Rock Crab", "Yes").Split(vbTab)(4))
        Assert.Equal("0", SpawnNpc(menu, "Rock Crab", "No").Split(vbTab)(4))
    End Sub

    <Fact>
    Public Sub FacingAndTypeMapToTheirNumbers()
        Dim menu = OpenMenu("SpawnObject")
        ' Facing names map to numbers: North 2, East 3, South 0, West 1. Wall/Door keeps the type
        ' at 0.
        For Each pair In {"North 2", "East 3", "South 0", "West 1"}
            Dim facing = pair.Split(" "c)
            Assert.StartsWith("c.getPA().checkObjectSpawn(2213, 3090, 3500, " & facing(1) & ", 0);", SpawnObject(menu, "Bank", facing(0), "Wall/Door"))
        Next
        ' The pairs are split on "|" because the type names contain spaces and a slash.
        For Each pair In {"Wall/Door|0", "Item on the wall|5", "Solid floor item|10"}
            Dim type = pair.Split("|"c)
            Assert.StartsWith("c.getPA().checkObjectSpawn(2213, 3090, 3500, 2, " & type(1) & ");", SpawnObject(menu, "Bank", "North", type(0)))
        Next
    End Sub

    <Fact>
    Public Sub UnknownNameLeavesThePreviousLine()
        Dim menu = OpenMenu("SpawnNPC")
        Dim npcLine = SpawnNpc(menu, "Rock Crab", "Yes")
        ' An unrecognised NPC name leaves the earlier "Yes" line in place.
        Assert.Equal(npcLine, SpawnNpc(menu, "Nobody", "No"))
        ' The test switches to the object tab, then checks that an unknown object name also keeps
        ' the previous call.
        menu.TabControl1.SelectedTab = menu.SpawnObject
        Dim objectLine = SpawnObject(menu, "Bank", "East", "Wall/Door")
        Assert.Equal(objectLine, SpawnObject(menu, "Nothing", "West", "Solid floor item"))
    End Sub
End Class
