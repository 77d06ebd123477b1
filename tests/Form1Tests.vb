''' <summary>
''' Drives Form1 as a user does: show it, set the controls, press 查看, read the list.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Searches nested containers too and takes the first match, so a missing name throws on the
    ''' empty result and a control of another type fails the cast.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function Open() As Form1
        Dim f As New Form1()
        ' Showing the form runs its Load handling, which the first test expects to fill the
        ' drop-downs; a form that is only constructed would not have done that yet.
        f.Show()
        Return f
    End Function

    ''' <summary>Types the budget, presses 查看 and returns the list: name and price of each row, then the total.</summary>
    Private Shared Function Look(ByVal f As Form1, ByVal budget As String) As String()
        Find(Of TextBox)(f, "TextBox1").Text = budget
        Find(Of Button)(f, "Button1").PerformClick()
        Dim rows As New List(Of String)
        ' TextBox1 holds the budget, so the names start at 2; the price boxes skip 19, so the
        ' ninth row's price is read from TextBox20.
        Dim names = {2, 3, 4, 5, 6, 7, 8, 9, 10}
        Dim prices = {11, 12, 13, 14, 15, 16, 17, 18, 20}
        For k = 0 To 8
            rows.Add(Find(Of TextBox)(f, "TextBox" & names(k)).Text & " | " & Find(Of TextBox)(f, "TextBox" & prices(k)).Text)
        Next
        ' The total is appended last, so it is always at index 9 of the returned array, after the
        ' nine part rows at indices 0 to 8.
        rows.Add(Find(Of Label)(f, "Label11").Text)
        Return rows.ToArray()
    End Function

    <Fact>
    Public Sub OpeningFillsTheNineDropDownsOnAutoSelect()
        Using f = Open()
            Assert.Equal("攒机助手", f.Text)
            Assert.NotNull(f.Icon)
            ' The counts pair by position with the box numbers on the next line; ComboBox9 is not
            ' among the nine boxes checked.
            Dim counts = {22, 15, 11, 12, 22, 14, 5, 7, 10}
            Dim names = {1, 2, 3, 4, 5, 6, 7, 8, 10}
            For k = 0 To 8
                Dim box = Find(Of ComboBox)(f, "ComboBox" & names(k))
                Assert.Equal(counts(k), box.Items.Count)
                Assert.Equal("自动选择", box.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub IntelBudgetGivesTheWholeListAndTotal()
        Using f = Open()
            ' The nine prices add up to the total: 750+499+140+375+1099+1299+300+0+368 = 4830.
            Assert.Equal({"CPU  Intel 酷睿i3 2100（盒） | 750元",
                          "主板  华硕P8H61-M LE  | 499元",
                          "内存  威刚 4GB DDR3 1333（万紫千红）  | 140元",
                          "硬盘  WD 1TB 7200转 64M（串口WD10EURS）  | 375元",
                          "显卡  微星R6850 hawk | 1099元",
                          "LCD  三星S23A300B 液晶显示器 | 1299元",
                          "机箱  自选 | 300元",
                          "散热器   | 0元",
                          "电源   航嘉多核DH6 | 368元",
                          "合计金额：4830元"}, Look(f, "5000"))
            ' A second click gives the same list.
            Assert.Equal("合计金额：4830元", Look(f, "5000")(9))
            ' The monitor leaving the smallest remainder is the dearest when all leave over 100000.
            Assert.Equal("LCD  戴尔 U3011 | 8600元", Look(f, "150000")(5))
        End Using
    End Sub

    <Fact>
    Public Sub AmdBoxTakesCpuAndBoardFromTheAmdBands()
        Using f = Open()
            Find(Of CheckBox)(f, "CheckBox1").Checked = True
            Dim list = Look(f, "5000")
            Assert.Equal("CPU  AMD FX-6100  | 1280元", list(0))
            Assert.Equal("主板  华硕M5A97 PRO  | 799元", list(1))
            ' A hand-picked AMD CPU gets an AMD board with the box clear too.
            Find(Of CheckBox)(f, "CheckBox1").Checked = False
            ' Clearing the box first makes sure only the hand-picked CPU, and not the AMD setting,
            ' can account for the AMD board.
            Find(Of ComboBox)(f, "ComboBox1").SelectedIndex = 19
            Assert.Equal("主板  微星A75MA-G55 主板 | 699元", Look(f, "5000")(1))
        End Using
    End Sub

    <Fact>
    Public Sub HandPicksReplaceTheAutoPicks()
        Using f = Open()
            Find(Of ComboBox)(f, "ComboBox1").SelectedIndex = 11
            Find(Of ComboBox)(f, "ComboBox6").SelectedIndex = 9
            Find(Of ComboBox)(f, "ComboBox10").SelectedIndex = 6
            Dim list = Look(f, "5000")
            Assert.Equal("CPU  Intel 酷睿i5 2500K | 1559元", list(0))
            ' The board follows the hand-picked CPU.
            Assert.Equal("主板  华硕 P8z68-v  | 1599元", list(1))
            Assert.Equal("LCD  戴尔 U2711 | 7500元", list(5))
            Assert.Equal("电源  鑫谷 GP700G | 859元", list(8))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutMonitorTheCardLeavesTheSmallestRemainder()
        Using f = Open()
            ' This first click, with the monitor still wanted, selects a card and a monitor, so
            ' the loop below can check that they do not carry over to later clicks.
            Look(f, "6000")
            Find(Of CheckBox)(f, "CheckBox2").Checked = False
            ' The other parts come to 3342, leaving 2658: card entry 7 (2299) leaves the least. The
            ' card and monitor of an earlier click count for nothing.
            For Each list In {Look(f, "6000"), Look(f, "6000")}
                Assert.Equal("显卡  影驰 GTX570 黑将 | 2299元", list(4))
                Assert.Equal("LCD   | 0元", list(5))
                ' 3342 for the other parts plus 2299 for the card gives 5641, with nothing added
                ' for the monitor.
                Assert.Equal("合计金额：5641元", list(9))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub BudgetThatIsNoNumberShowsTheMessageAndNoList()
        Using f = Open()
            Dim shown As New List(Of String)
            ' A message box runs its own message loop, so the Tick handler still runs on the UI
            ' thread while the box is open. It closes the box about 200 ms later, which lets the
            ' click inside Look return.
            Using closer As New Timer With {.Interval = 200}
                AddHandler closer.Tick, Sub()
                                            ' The list is copied before the loop because closing a
                                            ' form removes it from OpenForms while the loop is
                                            ' still going through it. The form under test is
                                            ' skipped so that it stays open.
                                            For Each other In Application.OpenForms.Cast(Of Form)().Where(Function(o) o IsNot f).ToList()
                                                shown.Add(other.GetType().Name)
                                                other.Close()
                                            Next
                                        End Sub
                closer.Start()
                Dim list = Look(f, "abc")
                Assert.Equal({"MessageBoxForm"}, shown)
                ' Each row being just the separator means both its name box and its price box are
                ' empty.
                Assert.All(list.Take(9), Sub(row) Assert.Equal(" | ", row))
                Assert.Equal("", list(9))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AuthorLinkHandsTheAddressToExplorer()
        Dim log = IO.Path.GetTempFileName()
        ' The variable is set before the form is opened, and the file it names is where the
        ' launched explorer process is expected to write the address it was given.
        Environment.SetEnvironmentVariable("EXPLORER_LOG", log)
        Using f = Open()
            Dim link = Find(Of LinkLabel)(f, "LinkLabel2")
            ' OnLinkClicked is protected, so it is called through reflection with the first link,
            ' raising LinkClicked the same way a mouse click would.
            GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
            ' The launch is asynchronous, so the file is polled for up to 50 × 100 ms, about five
            ' seconds, before the test compares its contents.
            For k = 1 To 50
                If IO.File.ReadAllText(log) <> "" Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.Equal("http//www.example" & vbLf, IO.File.ReadAllText(log))
        End Using
    End Sub

    <Fact>
    Public Sub SmallBudgetRules()
        Using f = Open()
            Dim list = Look(f, "2000")
            ' Budgets of 2000 or less get integrated graphics at no cost.
            Assert.Equal("显卡  集成 | 0元", list(4))
            ' Case entry 1 brings power entry 1, the case's own.
            Assert.Equal("电源  机箱自带 | 0元", list(8))
            ' A CPU whose name has 散 gets its cooler by price band: 80 is in the lowest.
            Assert.Equal("散热器  超频三Q版青蛇 10版（PA-803AL-1/-A | 25元", list(7))
        End Using
    End Sub

    <Fact>
    Public Sub CoolerBandsFollowTheCpuPrice()
        Using f = Open()
            Dim cpuBox = Find(Of ComboBox)(f, "ComboBox1")
            ' CPU entries 9 and 7 are priced in different bands, so each one brings a different
            ' cooler.
            cpuBox.SelectedIndex = 9
            Assert.Equal("散热器  九州风神 冰凌400 黑玉至尊 | 169元", Look(f, "5000")(7))
            cpuBox.SelectedIndex = 7
            Assert.Equal("散热器  猫头鹰 NH-D14 | 580元", Look(f, "5000")(7))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutMonitorAndNoCardThatFitsTheCheapestIsTaken()
        Using f = Open()
            Find(Of CheckBox)(f, "CheckBox2").Checked = False
            ' A budget of 2100 is just above the 2000 limit for integrated graphics, so a card
            ' must be bought; when no card fits the remainder, the cheapest card is taken.
            Assert.Equal("显卡  蓝宝 HD5670 512M GDDR5 至尊版 | 499元", Look(f, "2100")(4))
        End Using
    End Sub
End Class
