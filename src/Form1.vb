''' <summary>
''' Builds a recommended PC parts list from a typed budget, and lets combo boxes fix some parts
''' while the rest are chosen automatically. Load fills paired name and price arrays. It lists
''' entries 1 up in each combo box after an automatic item at position 0, so a combo box's selected
''' index is also the array index. Button1's click handler then picks parts in a fixed order: CPU,
''' board, memory, disk, case, power, cooler, graphics card, monitor. Each pick's name and price go
''' into slot 0 of that part's arrays, later picks read earlier ones through slot 0 and the shared
''' index j, and the sum and text boxes are filled from slot 0 alone.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Paired arrays: a part's name and its price in the ...Price array share an index. Entries
    ''' from 1 up are the catalogue. Index 0 holds the current pick, and the sums and output read
    ''' only that slot. Prices never assigned stay 0.
    ''' </summary>
    Public cpu(30) As String
    Public cpuPrice(30) As Long
    Public gpu(30) As String
    Public gpuPrice(30) As Long
    Public ram(20) As String
    Public ramPrice(20) As Long
    Public mb(20) As String
    Public mbPrice(20) As Long
    Public power(20) As String
    Public powerPrice(20) As Long
    Public lcd(20) As String
    Public lcdPrice(20) As Long
    Public box(20) As String
    Public boxPrice(20) As Long
    Public hdd(20) As String
    Public hddPrice(20) As Long
    Public ssd(20) As String
    Public ssdPrice(20) As Long
    Public fan(20) As String
    Public fanPrice(20) As Long
    ''' <summary>
    ''' Total of the slot-0 prices. It is recomputed after several steps, and the recomputation just
    ''' before the output, covering every part, is the one shown.
    ''' </summary>
    Public sum As Long
    ''' <summary>
    ''' Budget less a partial sum, read by the graphics card and monitor fitting loops.
    ''' </summary>
    Public remainder As Long
    ''' <summary>
    ''' Fields without As are Object. budget holds the typed text, and i, j, p and sc hold array
    ''' indexes. j is reused by each step in turn.
    ''' </summary>
    Private p
    ''' <summary>
    ''' Starts at 0, and the click handler writes its results only while it is 0.
    ''' </summary>
    Private a = 0
    Private budget
    Private i
    Private j
    Public flag = 1
    ''' <summary>
    ''' Smallest non-negative leftover found so far in a fitting loop. It is reset to Long.MaxValue
    ''' before each loop.
    ''' </summary>
    Private min As Long
    Private sc
    ''' <summary>
    ''' Leftover for the candidate under test in a fitting loop.
    ''' </summary>
    Private t As Long
    Private z

    Private area


    ''' <summary>
    ''' Fills the catalogue arrays and, when the CPU list is still empty, the combo boxes. On Error
    ''' Resume Next makes a failing statement skip to the next one instead of stopping the load.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        On Error Resume Next

        ' Each name's price sits at the same index in the matching ...Price array, and the click
        ' handler refers to entries by these indexes, so the two lists must stay in step.
        cpu(1) = "Intel 奔腾 G620（盒）"
        cpu(2) = "Intel 酷睿i3 2100（盒）"
        cpu(3) = "Intel 酷睿i5 2300或2310或2320（盒）"
        cpu(4) = "Intel 酷睿i7 2600（盒）"
        cpu(5) = "Intel 酷睿i7 2600K（盒）"
        cpu(6) = "Intel 赛扬 D 336 2.8G 64位（散）"
        cpu(7) = "Intel 酷睿i7 980X（至尊版）/散"
        cpu(8) = "Intel 酷睿i7 990X（至尊版）/盒"
        cpu(9) = "Intel 酷睿i3 2100（散）"
        cpu(10) = "Intel 酷睿i5 2300（散）"
        cpu(11) = "Intel 酷睿i5 2500K"
        cpu(12) = "AMD 羿龙II X4 955（黑盒）"
        cpu(13) = "AMD 羿龙II X6 1055T（盒）"
        cpu(14) = "AMD 羿龙II X6 1100T（盒）"
        cpu(15) = "AMD 羿龙II X6 1090T（盒）"
        cpu(16) = "AMD FX-8120"
        cpu(17) = "AMD FX-4100"
        cpu(18) = "AMD A8 3850（盒） "
        cpu(19) = "AMD A6 3650 CPU"
        cpu(20) = "AMD FX-6100 "
        cpu(21) = "AMD A6 3500 CPU"



        cpuPrice(1) = 490
        cpuPrice(2) = 750
        cpuPrice(3) = 1180
        cpuPrice(4) = 1920
        cpuPrice(5) = 2060
        cpuPrice(6) = 80
        cpuPrice(7) = 6300
        cpuPrice(8) = 8000
        cpuPrice(9) = 710
        cpuPrice(10) = 1065
        cpuPrice(11) = 1559
        cpuPrice(16) = 1700
        cpuPrice(17) = 860
        cpuPrice(18) = 1050
        cpuPrice(19) = 820
        cpuPrice(20) = 1280
        cpuPrice(21) = 560


        mb(1) = "斯巴达克MIH61M-DU3-LF "
        mb(2) = "华硕P8H61-M LE "
        mb(3) = "微星PH67S-C43(B3) "
        mb(4) = "华硕p8h67  "
        mb(5) = "华硕 P8z68-v "
        mb(6) = "华硕 P8z68-v pro "
        mb(7) = "技嘉 GA-G31M-ES2C "
        mb(8) = "华硕 Rampage III Black Edition "
        mb(9) = "技嘉GA-970A-D3"
        mb(10) = "华硕M5A97 PRO "
        mb(11) = "微星A75MA-G55 主板"
        mb(12) = "华擎A75 PRO4 "
        mb(13) = "昂达A75T魔固版 "
        mb(14) = "七彩虹战斧C.A75 X5 V14 "

        mbPrice(1) = 399
        mbPrice(2) = 499
        mbPrice(3) = 799
        mbPrice(4) = 999
        mbPrice(5) = 1599
        mbPrice(6) = 1799
        mbPrice(7) = 399
        mbPrice(8) = 4999
        mbPrice(9) = 899
        mbPrice(10) = 799
        mbPrice(11) = 699
        mbPrice(12) = 839
        mbPrice(13) = 499
        mbPrice(14) = 599

        ram(1) = "威刚 2GB DDR3 1333（万紫千红）"
        ram(2) = "金士顿 4GB DDR3 1333"
        ram(3) = "威刚 4GB DDR3 1333（万紫千红） "
        ram(4) = "金士顿 4GB DDR3 1333 ×2"
        ram(5) = "三星 金条4GB DDR3 1333"
        ram(6) = "威刚 4GB DDR3 1600G（游戏威龙双通道）"
        ram(7) = "金士顿 HyperX 6GB DDR3 1600（三通道)*2"
        ram(8) = "海盗船 CMG6GX3M3A2000C7(三通道装) "
        ram(9) = "海盗船 TW3X4G2000C9DF × 3"
        ram(10) = "威刚 4GB DDR3 1333（万紫千红）*2"


        ramPrice(1) = 80
        ramPrice(2) = 145
        ramPrice(3) = 140
        ' Derived from entry 2, so it must come after it: 145 × 2 = 290.
        ramPrice(4) = ramPrice(2) * 2
        ramPrice(5) = 290
        ramPrice(6) = 320
        ramPrice(7) = 1120
        ramPrice(8) = 5699
        ramPrice(9) = 22500
        ramPrice(10) = ramPrice(3) * 2


        hdd(1) = "希捷 500GB 7200.12 16M（串口/散）ST3"
        hdd(2) = "WD WD5000AAKX 500GB蓝盘"
        hdd(3) = "希捷Barracuda 1TB SATA 6Gb/s 32M 7200.12"
        hdd(4) = "日立 P7K500 250GB 7200转 8MB"
        hdd(5) = "日立 T7K500 320GB 7200转 16MB"
        hdd(6) = "希捷 1TB SATA2 32M 7200.12/ST3100052"
        hdd(7) = "日立 7K1000.C 1TB 7200转 32MB"
        hdd(8) = "希捷 Barracuda XT 3TB（ST33000651AS）"
        hdd(9) = "希捷 Barracuda XT 3TB（ST33000651AS）×4"
        hdd(10) = "日立 P7K500 500GB 7200转 16MB"
        hdd(11) = "WD 1TB 7200转 64M（串口WD10EURS） "

        hddPrice(1) = 250
        hddPrice(2) = 285
        hddPrice(3) = 350
        ' Nothing assigned to a Long stores 0, so this entry is priced 0.
        hddPrice(4) = Nothing
        hddPrice(5) = 250
        hddPrice(6) = Nothing
        hddPrice(7) = 325
        hddPrice(8) = 1270
        ' Derived from entry 8, so it must come after it: 1270 × 4 = 5080.
        hddPrice(9) = hddPrice(8) * 4
        hddPrice(10) = 260
        hddPrice(11) = 375


        gpu(1) = "微星R6850 hawk"
        gpu(2) = "影驰GTX550Ti 黑将"
        gpu(3) = "影驰GTX560 Ti黑将"
        gpu(4) = "蓝宝 HD5670 512M GDDR5 至尊版"
        gpu(5) = "蓝宝HD6790 1GB GDDR5 白金版 "
        gpu(6) = "微星 R6790 至尊 1G"
        gpu(7) = "影驰 GTX570 黑将"
        gpu(8) = "索泰 GTX590 极速版"
        gpu(9) = "华硕 ENGTX590/3DIS/3GD5"
        gpu(10) = "华硕 ENGTX590/3DIS/3GD5 *2"
        gpu(11) = "华硕 ARES/2DIS/4GD5"
        gpu(12) = "华硕 ARES/2DIS/4GD5*2"
        gpu(13) = "华硕MATRIX GTX580 P/2DIS/1536MD5"
        gpu(14) = "华硕MATRIX GTX580 P/2DIS/1536MD5*4"
        gpu(15) = "影驰 GT430虎将 D5"
        gpu(16) = "索泰 GTX550Ti-1GD5雷霆版"
        gpu(17) = "影驰 GTS450黑将"
        gpu(18) = "影驰GTX460黑将版"
        gpu(19) = "影驰 GT430黑将"
        gpu(20) = "七彩虹 iGame450 烈焰战神 U 1024M(鲨鱼仿生学)"
        gpu(21) = "镭风 HD6850 Xstorm 1GB"
        gpu(22) = "集成"


        gpuPrice(1) = 1099
        gpuPrice(2) = 899
        gpuPrice(3) = 1699
        gpuPrice(4) = 499
        gpuPrice(5) = 999
        gpuPrice(6) = 1099
        gpuPrice(7) = 2299
        gpuPrice(8) = 6999
        gpuPrice(9) = 7999
        ' Multi-card entries are priced from their single-card entry: 7999 × 2 = 15998, 9999 × 2 =
        ' 19998, and entry 14 is 5299 × 4 = 21196.
        gpuPrice(10) = gpuPrice(9) * 2
        gpuPrice(11) = 9999
        gpuPrice(12) = gpuPrice(11) * 2
        gpuPrice(13) = 5299
        gpuPrice(14) = gpuPrice(13) * 4
        gpuPrice(15) = 499
        gpuPrice(16) = Nothing
        gpuPrice(17) = 799
        gpuPrice(18) = 1399
        gpuPrice(19) = 599
        gpuPrice(20) = 799
        gpuPrice(21) = 1399
        gpuPrice(22) = Nothing

        box(1) = " 酷冷至尊霹雳战神（TC-230-KKP1）"
        box(2) = "先马 冰麒麟i9"
        box(3) = "酷冷至尊 特警430"
        box(4) = "自选"

        boxPrice(1) = 190
        boxPrice(2) = 399
        boxPrice(3) = 329
        boxPrice(4) = 300

        power(1) = "机箱自带"
        power(2) = " 航嘉多核DH6"
        power(3) = "航嘉冷静王钻石2.3+版"
        power(4) = "航嘉冷静王至尊版"
        power(5) = "ANTEC VP550P"
        power(6) = "鑫谷 GP700G"
        power(7) = "酷冷至尊 Silent Pro Gold 1200W"
        power(8) = "Tt ToughPower 1500W（W0171）"
        power(9) = "阿尔萨斯 EPS 1500ELA（80+）"

        ' Entry 1 is priced 0. The power step uses it when the case chosen is entry 1 or 3.
        powerPrice(1) = Nothing
        powerPrice(2) = 368
        powerPrice(3) = 248
        powerPrice(4) = 419
        powerPrice(5) = 449
        powerPrice(6) = 859
        powerPrice(7) = 2399
        powerPrice(8) = 2480
        powerPrice(9) = 3480

        lcd(1) = "AOC 919SW+"
        lcd(2) = "三星E2220W 液晶显示器        "
        lcd(3) = "LG E1948S"
        lcd(4) = "AOC e2343F（LED屏）"
        lcd(5) = "AOC E941S（LED屏）"
        lcd(6) = "三星S23A300B 液晶显示器"
        lcd(7) = "三星 S24A350H"
        lcd(8) = "三星 PX2370 "
        lcd(9) = "戴尔 U2711"
        lcd(10) = "戴尔 U3011"
        lcd(11) = "三星 EX1920W"
        lcd(12) = "优冠科技 VIEWG A2056"
        lcd(13) = "三星 S27A950D "

        lcdPrice(1) = 650
        lcdPrice(2) = 960
        lcdPrice(3) = 828
        lcdPrice(4) = 1080
        lcdPrice(5) = 730
        lcdPrice(6) = 1299
        lcdPrice(7) = 1670
        lcdPrice(8) = 2200
        lcdPrice(9) = 7500
        lcdPrice(10) = 8600
        lcdPrice(11) = 819
        lcdPrice(12) = 588
        lcdPrice(13) = 4239

        fan(1) = "超频三Q版青蛇 10版（PA-803AL-1/-A"
        fan(2) = "九州风神 冰凌400 黑玉至尊"
        fan(3) = "猫头鹰 NH-D14"
        fan(4) = "酷冷至尊 V10"
        fan(5) = "超频三 红海10静音版（HP-9219）"
        fan(6) = "超频三 红海至尊版 "

        fanPrice(1) = 25
        fanPrice(2) = 169
        fanPrice(3) = 580
        fanPrice(4) = 1219
        fanPrice(5) = 93
        fanPrice(6) = 165

        '初始化下拉列表
        If ComboBox1.Items.Count = 0 Then
            ' Position 0 of each list is the automatic choice and the entries follow from 1, so
            ' SelectedIndex equals the array index the click handler reads.
            ComboBox1.Items.Add("自动选择")
            For z = 1 To 21 Step 1
                ComboBox1.Items.Add(cpu(z))
            Next

            ComboBox2.Items.Add("自动选择")
            For z = 1 To 14 Step 1
                ComboBox2.Items.Add(mb(z))
            Next

            ComboBox3.Items.Add("自动选择")
            For z = 1 To 10 Step 1
                ComboBox3.Items.Add(ram(z))
            Next

            ComboBox4.Items.Add("自动选择")
            For z = 1 To 11 Step 1
                ComboBox4.Items.Add(hdd(z))
            Next

            ComboBox5.Items.Add("自动选择")
            For z = 1 To 21 Step 1
                ComboBox5.Items.Add(gpu(z))
            Next


            ComboBox7.Items.Add("自动选择")
            For z = 1 To 4 Step 1
                ComboBox7.Items.Add(box(z))
            Next

            ComboBox6.Items.Add("自动选择")
            For z = 1 To 13 Step 1
                ComboBox6.Items.Add(lcd(z))
            Next

            ComboBox8.Items.Add("自动选择")
            For z = 1 To 6 Step 1
                ComboBox8.Items.Add(fan(z))
            Next

            ComboBox10.Items.Add("自动选择")
            For z = 1 To 9 Step 1
                ComboBox10.Items.Add(power(z))
            Next


            ' Starting at position 0 leaves every part automatic until the user picks one.
            ComboBox1.SelectedIndex = 0
            ComboBox2.SelectedIndex = 0
            ComboBox3.SelectedIndex = 0
            ComboBox4.SelectedIndex = 0
            ComboBox5.SelectedIndex = 0
            ComboBox6.SelectedIndex = 0
            ComboBox7.SelectedIndex = 0
            ComboBox8.SelectedIndex = 0
            ComboBox10.SelectedIndex = 0

        End If
    End Sub

    ''' <summary>
    ''' Builds the list. Each step either takes a combo box's own index or, at position 0, derives
    ''' one from the budget, and then copies that entry into slot 0. The order matters because later
    ''' steps read j and slot-0 values left by earlier ones.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' A runtime error, such as budget text that cannot be converted to a number, jumps to
        ' label 10, which shows a message and leaves.
        On Error GoTo 10
        ' budget keeps the raw text. Each comparison below converts it to a number.
        budget = TextBox1.Text
        '智能分配
        If ComboBox1.SelectedIndex = 0 Then
            ' With the box clear, the CPU comes from entries 1 to 8 by budget band. For example,
            ' 4000 falls in the 3000 to 5000 band and picks entry 2 (750).
            If CheckBox1.Checked = False Then

                If budget <= 2000 Then
                    i = 6
                ElseIf budget > 2000 And budget <= 3000 Then
                    i = 1
                ElseIf budget > 3000 And budget <= 5000 Then
                    i = 2
                ElseIf budget > 5000 And budget <= 7000 Then
                    i = 3
                ElseIf budget > 7000 And budget <= 10000 Then
                    i = 4
                ElseIf budget > 10000 And budget <= 20000 Then
                    i = 5
                ElseIf budget > 20000 Then
                    i = 8
                End If
            Else

                ' With the box checked, the choice is among entries 16 to 21. For example, 6000
                ' picks entry 20 (1280).
                If budget < 3000 Then
                    i = 21
                ElseIf budget >= 3000 And budget < 5000 Then
                    i = 19
                ElseIf budget >= 5000 And budget < 8000 Then
                    i = 20
                Else
                    i = 16

                End If
            End If
        Else


            i = ComboBox1.SelectedIndex
        End If


        ' Slot 0 now holds the chosen CPU, which the board, cooler and output steps read.
        cpu(0) = cpu(i)
        cpuPrice(0) = cpuPrice(i)

        ' Parts not yet chosen on this click still hold their slot-0 values from the last click,
        ' or 0 on the first. This sum therefore mixes old and new picks, and only the sum before
        ' the output covers this click's choices.
        sum = cpuPrice(0) + gpuPrice(0) + ramPrice(0) + mbPrice(0) + powerPrice(0) + lcdPrice(0) + boxPrice(0) + hddPrice(0) + ssdPrice(0)
        remainder = budget - sum

        '智能推荐主板
        If ComboBox2.SelectedIndex = 0 Then


            ' A hand-picked AMD CPU (entries from 12 up) takes the AMD boards even with the box clear.
            If CheckBox1.Checked = False And i < 12 Then
                ' The board follows the CPU entry. For example, entry 3 or 10 maps to board 3
                ' (799), and entry 5 maps to board 6 (1799).
                If i = 6 Then
                    j = 7
                ElseIf i = 1 Then
                    j = 2
                ElseIf (i = 2 Or i = 9) Then
                    j = 2
                ElseIf (i = 3 Or i = 10) Then
                    j = 3
                ElseIf i = 4 Then
                    j = 4
                ElseIf i = 5 Then
                    j = 6
                ElseIf (i = 8 Or i = 7) Then
                    j = 8
                ElseIf i = 11 Then
                    j = 5
                End If
            Else
                ' Reached when the CPU box is checked or the CPU index is 12 or more. Entries 21,
                ' 19 and 20 get boards 14, 11 and 10, and every other index gets board 9.
                If (i = 21) Then

                    j = 14
                ElseIf i = 19 Then

                    j = 11
                ElseIf i = 20 Then
                    j = 10
                Else
                    j = 9
                End If

            End If
        Else
            j = ComboBox2.SelectedIndex
        End If
        ' The board slot is filled, so j is free for the next step to reuse.
        mb(0) = mb(j)
        mbPrice(0) = mbPrice(j)
        sum = cpuPrice(0) + gpuPrice(0) + ramPrice(0) + mbPrice(0) + powerPrice(0) + lcdPrice(0) + boxPrice(0) + hddPrice(0) + ssdPrice(0)


        '智能推荐内存
        If ComboBox3.SelectedIndex = 0 Then
            ' Memory by budget band. For example, 6500 is over 6000 and picks entry 4, priced at
            ' twice entry 2, which is 290.
            If budget <= 2000 Then
                j = 1
            ElseIf budget > 2000 And budget <= 6000 Then
                j = 3
            ElseIf budget > 6000 Then
                j = 4

            End If
        Else
            j = ComboBox3.SelectedIndex
        End If
        ram(0) = ram(j)
        ramPrice(0) = ramPrice(j)
        sum = cpuPrice(0) + gpuPrice(0) + ramPrice(0) + mbPrice(0) + powerPrice(0) + lcdPrice(0) + boxPrice(0) + hddPrice(0) + ssdPrice(0)


        '智能推荐硬盘
        If ComboBox4.SelectedIndex = 0 Then

            ' Disk by budget band. A budget over 40000 takes entry 9, priced at four times entry 8
            ' (5080).
            If budget <= 4000 Then
                j = 2
            ElseIf budget > 4000 And budget <= 8000 Then
                j = 11
            ElseIf budget > 8000 And budget <= 40000 Then
                j = 8
            Else
                j = 9
            End If
        Else
            j = ComboBox4.SelectedIndex
        End If
        hdd(0) = hdd(j)
        hddPrice(0) = hddPrice(j)
        sum = cpuPrice(0) + gpuPrice(0) + ramPrice(0) + mbPrice(0) + powerPrice(0) + lcdPrice(0) + boxPrice(0) + hddPrice(0) + ssdPrice(0)


        ' This sum also counts the cooler, which at this point still holds the last click's value.
        sum = cpuPrice(0) + gpuPrice(0) + ramPrice(0) + mbPrice(0) + powerPrice(0) + lcdPrice(0) + boxPrice(0) + hddPrice(0) + ssdPrice(0) + fanPrice(0)

        '智能推荐机箱
        If ComboBox7.SelectedIndex = 0 Then
            ' Case by budget band. The power step reads the j left here right after, so nothing
            ' may reassign j between the two steps.
            If budget <= 2000 Then
                j = 1
            ElseIf budget > 2000 And budget <= 3000 Then
                j = 3
            ElseIf budget > 3000 And budget <= 5000 Then
                j = 4
            ElseIf budget > 5000 Then
                j = 2
            End If
        Else
            j = ComboBox7.SelectedIndex
        End If
        box(0) = box(j)
        boxPrice(0) = boxPrice(j)

        '智能推荐电源
        If ComboBox10.SelectedIndex = 0 Then

            ' When the case is entry 1 or 3, whether chosen automatically or picked, power entry 1
            ' (priced 0) is used. Any other case gets a power supply by budget band; for example,
            ' 8000 picks entry 6 (859).
            If j <> 1 And j <> 3 Then

                If budget <= 3000 Then
                    p = 3
                ElseIf budget > 3000 And budget <= 5000 Then
                    p = 2
                ElseIf budget > 5000 And budget <= 7000 Then
                    p = 5
                ElseIf budget > 7000 And budget <= 10000 Then
                    p = 6
                ElseIf budget > 10000 And budget <= 20000 Then
                    p = 7
                ElseIf budget > 20000 And budget <= 50000 Then
                    p = 8
                Else
                    p = 9
                End If

            Else
                p = 1
            End If

        Else

            p = ComboBox10.SelectedIndex

        End If
        power(0) = power(p)
        powerPrice(0) = powerPrice(p)

        '智能推荐散热风扇
        If ComboBox8.SelectedIndex = 0 Then
            ' InStr returns 0 when the marker is absent, which counts as False. The cooler is then
            ' auto-picked only for CPUs whose name has the marker; any other CPU gets none. The
            ' bands are 500 or less, 500 to below 1800, and 1800 or more.
            If InStr(cpu(0), "散") Then

                ' Cooler by CPU price. For example, CPU entry 9 at 710 lies between 500 and 1800
                ' and picks entry 2 (169).
                If cpuPrice(0) <= 500 Then
                    j = 1
                ElseIf cpuPrice(0) > 500 And cpuPrice(0) < 1800 Then
                    j = 2
                Else
                    j = 3
                End If
            Else
                ' Slot 0 is cleared and j is set to 0, so the copy below writes the cleared values
                ' back. No cooler is then listed, and it adds 0.
                fan(0) = Nothing
                fanPrice(0) = Nothing
                j = 0
            End If
        Else
            j = ComboBox8.SelectedIndex
        End If
        fan(0) = fan(j)
        fanPrice(0) = fanPrice(j)


        '智能推荐显卡
        If CheckBox2.Checked = True Then
            If ComboBox5.SelectedIndex = 0 Then
                ' With the box checked, the card goes by budget band. A budget up to 2000 gives j
                ' = 0, which becomes integrated graphics below; for example, 4500 picks entry 1
                ' (1099).
                If budget <= 2000 Then
                    j = 0
                ElseIf budget > 2000 And budget <= 2500 Then
                    j = 15
                ElseIf budget > 2500 And budget <= 3000 Then
                    j = 19
                ElseIf budget > 3000 And budget <= 4000 Then
                    j = 20
                ElseIf budget > 4000 And budget <= 5000 Then
                    j = 1
                ElseIf budget > 5000 And budget <= 6000 Then
                    j = 18
                ElseIf budget > 6000 And budget <= 7000 Then
                    j = 3
                ElseIf budget > 7000 And budget <= 10000 Then
                    j = 7
                ElseIf budget > 10000 And budget <= 20000 Then
                    j = 13
                ElseIf budget > 20000 Then
                    j = 9
                End If
            Else
                j = ComboBox5.SelectedIndex
            End If
        Else
            ' The remaining budget is the typed amount less the parts chosen so far. The card and
            ' monitor in slot 0 are still those of the last click, so they are left out.
            sum = cpuPrice(0) + ramPrice(0) + mbPrice(0) + powerPrice(0) + boxPrice(0) + hddPrice(0) + ssdPrice(0) + fanPrice(0)
            remainder = budget - sum

            ' Long.MaxValue marks "nothing fitted"; any remainder beats it.
            min = Long.MaxValue

            ' Without the monitor box checked, the card is the one among entries 1 to 13 that
            ' leaves the smallest non-negative remainder. With 2000 left, entry 3 (1699) wins, leaving
            ' 301. On a tie, strict < keeps the lower index.
            For sc = 1 To 13
                t = remainder - gpuPrice(sc)
                If t >= 0 And t < min Then
                    min = t
                    j = sc
                End If

            Next
            ' No card fits the remaining budget, so the cheapest, entry 4, is used.
            If min = Long.MaxValue Then
                j = 4
            End If

        End If

        ' A j of 0 stands for integrated graphics: the name is set directly and the price to 0.
        ' Any other j copies that catalogue entry.
        If j = 0 Then
            gpu(0) = "集成"
            gpuPrice(0) = Nothing
        Else

            gpu(0) = gpu(j)
            gpuPrice(0) = gpuPrice(j)

        End If


        '智能推荐显示器
        If CheckBox2.Checked = True Then
            ' The monitor is chosen only while the box is checked. Otherwise none is listed.
            If ComboBox6.SelectedIndex = 0 Then


                ' The monitor in slot 0 is still that of the last click, so it is left out.
                sum = cpuPrice(0) + gpuPrice(0) + ramPrice(0) + mbPrice(0) + powerPrice(0) + boxPrice(0) + hddPrice(0) + ssdPrice(0) + fanPrice(0)
                ' For example, with 1000 left, entry 2 (960) leaves 40, the least of the entries
                ' that fit, so it is chosen.
                remainder = budget - sum

                min = Long.MaxValue
                For sc = 1 To 13
                    t = remainder - lcdPrice(sc)
                    If t >= 0 And t < min Then
                        min = t
                        j = sc
                    End If
                Next
                If min = Long.MaxValue Then
                    ' Nothing fits, so entry 12, the cheapest at 588, is used.
                    j = 12
                End If

            Else

                j = ComboBox6.SelectedIndex

            End If

            lcd(0) = lcd(j)
            lcdPrice(0) = lcdPrice(j)
        Else
            ' Clearing slot 0 keeps an earlier click's monitor out of the total and the output.
            lcd(0) = Nothing
            lcdPrice(0) = Nothing
        End If


        ' ssdPrice is never filled in this code, so it always adds 0.
        sum = cpuPrice(0) + gpuPrice(0) + ramPrice(0) + mbPrice(0) + powerPrice(0) + lcdPrice(0) + boxPrice(0) + hddPrice(0) + ssdPrice(0) + fanPrice(0)
        ' Each part's name goes into one text box with a label prefix, and its price into a paired
        ' box.
        If a = 0 Then
            TextBox2.Text = "CPU  " + cpu(0)
            ' The price with the currency suffix, for example 490 shows as "490元".
            TextBox11.Text = cpuPrice(0) & "元"

            TextBox3.Text = "主板  " + mb(0)
            TextBox12.Text = mbPrice(0) & "元"

            TextBox4.Text = "内存  " + ram(0)
            TextBox13.Text = ramPrice(0) & "元"

            TextBox5.Text = "硬盘  " + hdd(0)
            TextBox14.Text = hddPrice(0) & "元"

            TextBox6.Text = "显卡  " + gpu(0)
            TextBox15.Text = gpuPrice(0) & "元"

            TextBox7.Text = "LCD  " + lcd(0)
            TextBox16.Text = lcdPrice(0) & "元"

            TextBox8.Text = "机箱  " + box(0)
            TextBox17.Text = boxPrice(0) & "元"

            TextBox9.Text = "散热器  " + fan(0)
            TextBox18.Text = fanPrice(0) & "元"

            TextBox10.Text = "电源  " + power(0)
            TextBox20.Text = powerPrice(0) & "元"

            ' The total adds every slot-0 price, so parts priced 0 (none chosen, integrated
            ' graphics, or power entry 1) add nothing.
            Label11.Text = "合计金额：" & sum & "元"

        Else
10:
            ' Reached through the error jump set at the top of the handler.
            MsgBox("没有找到您需要的配置")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Starts explorer through Shell with a fixed argument. The process id that Shell returns is
    ''' not used.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Shell("explorer http//www.example")
    End Sub
End Class
