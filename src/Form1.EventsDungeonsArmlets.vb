' Three button handlers on the main form each show a fixed, hard-coded text listing in TextBox3
' and mark their own button as the selected one. Every handler follows the same order: it
' recolours Button1 through Button33 so that only the clicked button is red, hides TextBox4,
' clears CheckBox1, hides TabControl1 and shows TextBox3. It then builds the listing by assigning
' TextBox3.Text once and appending to it line by line. No handler reads any state, so clicking the
' same button again always produces the same text.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows entries grouped under four headings, each entry being a number, a name, a tab and a
    ''' bracketed material.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        ' Every button from Button1 to Button33 gets exactly one colour assignment here, so the
        ' clicked button ends up as the only red one however the lines are ordered. A new button
        ' added to the form must be added to this block in every handler, or it keeps whatever
        ' colour it had.
        Button1.ForeColor = Color.Black
        Button3.ForeColor = Color.Black
        Button2.ForeColor = Color.Black
        Button4.ForeColor = Color.Black
        Button6.ForeColor = Color.Black
        Button7.ForeColor = Color.Black
        Button14.ForeColor = Color.Black
        Button9.ForeColor = Color.Black
        Button11.ForeColor = Color.Black
        Button12.ForeColor = Color.Black
        Button13.ForeColor = Color.Black
        Button19.ForeColor = Color.Black
        Button8.ForeColor = Color.Black
        Button23.ForeColor = Color.Black
        Button20.ForeColor = Color.Black
        Button16.ForeColor = Color.Black
        Button24.ForeColor = Color.Black
        Button25.ForeColor = Color.Black
        Button21.ForeColor = Color.Black
        Button32.ForeColor = Color.Black
        Button17.ForeColor = Color.Black
        Button28.ForeColor = Color.Black
        Button31.ForeColor = Color.Black
        Button15.ForeColor = Color.Black
        Button18.ForeColor = Color.Black
        Button5.ForeColor = Color.Black
        Button10.ForeColor = Color.Black
        Button22.ForeColor = Color.Black
        ' The clicked button sits in the middle of the list rather than at the end, which is
        ' harmless because no button is assigned twice.
        Button26.ForeColor = Color.Red
        Button27.ForeColor = Color.Black
        Button29.ForeColor = Color.Black
        Button30.ForeColor = Color.Black
        Button33.ForeColor = Color.Black

        ' The same three state changes appear in all three handlers, so any listing starts with
        ' TextBox4 hidden and CheckBox1 unchecked, whatever the previous view left behind.
        TextBox4.Visible = False
        CheckBox1.Checked = False

        ' Hiding TabControl1 before showing TextBox3 leaves the text box as the visible content
        ' area.
        TabControl1.Visible = False
        TextBox3.Visible = True
        ' This is the only plain assignment, so it discards the text of whichever listing was
        ' shown before. Every following line appends to it. A heading ends with two line breaks,
        ' an entry with two, and the last entry of a group with four, which leaves a wider gap
        ' before the next heading.
        TextBox3.Text = "《 XII 宮（十二宮）》" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "32 風月雙環	【 物屬：羽 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "36 太陽弓 	【 物屬：水晶 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "52 圓月雙環	【 物屬：白銀 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "64 皎月法杖	【 物屬：寶石 】" & vbCrLf & vbCrLf
        ' The space before the tab belongs to the string, so the tab stop can shift relative to
        ' other rows. Keep it when editing a line.
        TextBox3.Text = TextBox3.Text & "90 翼龍槍 	【 物屬：鋼 】 " & vbCrLf & vbCrLf & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "《 卄 關（二十關）》" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "90 破滅釘錘	【 物屬：鐵 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "90 魔鷹羽飾	【 物屬：白銀 】" & vbCrLf & vbCrLf & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "《 日本京都 ● 摸彩商人》" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "32 式神綁腿	【 物屬：葉 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "36 侍魂木屐	【 物屬：木 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "40 侍魂金兜	【 物屬：赤鐵 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "40 大日神主服	【 物屬：花 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "66 侍魂鋼刀	【 物屬：鋼 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "76 女神主服	【 物屬：草 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "76 男神主服	【 物屬：草 】" & vbCrLf & vbCrLf & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "《 商城 ● 禮物福袋》" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "28 白鈴腳環	【 物屬：銀 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "56 休閒鞋  	【 物屬：尼龍 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "60 軍服		【 物屬：葉 】" & vbCrLf & vbCrLf
        ' The final entry has no trailing line break, so the text box content ends on the last
        ' entry and not on blank lines.
        TextBox3.Text = TextBox3.Text & "70 白皮長靴	【 物屬：獸皮 】"
    End Sub

    ''' <summary>
    ''' Builds a two-part listing: first seven numbered entries with bracketed materials, then a
    ''' bracketed heading followed by pairs of those item names, each pair followed by the results
    ''' it lists.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        Button1.ForeColor = Color.Black
        Button3.ForeColor = Color.Black
        Button2.ForeColor = Color.Black
        Button4.ForeColor = Color.Black
        Button6.ForeColor = Color.Black
        Button7.ForeColor = Color.Black
        Button14.ForeColor = Color.Black
        Button9.ForeColor = Color.Black
        Button11.ForeColor = Color.Black
        Button12.ForeColor = Color.Black
        Button13.ForeColor = Color.Black
        Button19.ForeColor = Color.Black
        Button8.ForeColor = Color.Black
        Button23.ForeColor = Color.Black
        Button20.ForeColor = Color.Black
        Button16.ForeColor = Color.Black
        Button24.ForeColor = Color.Black
        Button25.ForeColor = Color.Black
        Button21.ForeColor = Color.Black
        Button32.ForeColor = Color.Black
        Button17.ForeColor = Color.Black
        Button28.ForeColor = Color.Black
        Button31.ForeColor = Color.Black
        Button15.ForeColor = Color.Black
        Button18.ForeColor = Color.Black
        Button5.ForeColor = Color.Black
        Button10.ForeColor = Color.Black
        ' Only this handler's own button is set to red, and every other button is reset to black.
        Button22.ForeColor = Color.Red
        Button26.ForeColor = Color.Black
        Button27.ForeColor = Color.Black
        Button29.ForeColor = Color.Black
        Button30.ForeColor = Color.Black
        Button33.ForeColor = Color.Black

        TextBox4.Visible = False
        CheckBox1.Checked = False

        TabControl1.Visible = False
        TextBox3.Visible = True
        ' The plain assignment replaces any earlier listing; each of the seven entries ends with
        ' two line breaks, and the seventh adds two more before the second part.
        TextBox3.Text = "50 海翼頭盔	【 物屬：鑽 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "60 銅人戒 	【 物屬：銅 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "62 藍星戰腕	【 物屬：金 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "64 王者之戒	【 物屬：玉 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "64 法王之戒	【 物屬：寶 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "72 雙熾刃 	【 物屬：赤鐵 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "72 明王劍 	【 物屬：魔玉 】" & vbCrLf & vbCrLf & vbCrLf & vbCrLf
        ' In the pairing part, a pair line ends with one line break and its result line ends with
        ' two. When the results run long they are split across several appended lines, with a
        ' trailing separator on every line except the last.
        TextBox3.Text = TextBox3.Text & "【 對合產物 】" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "雙熾刃 + 王者之戒" & vbCrLf
        ' This line and the next form one result list for the pair above; only the second line
        ' carries the double break that closes the group.
        TextBox3.Text = TextBox3.Text & "42 藍晶法杖、60 金曦護手、60 波浪赤鐵劍、" & vbCrLf
        TextBox3.Text = TextBox3.Text & "46 赤鐵海賊帽、50 赤色長靴" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "雙熾刃 + 法王戒" & vbCrLf
        TextBox3.Text = TextBox3.Text & "40 赤鐵法冠、54 赤鐵鎧甲、50 赤色長靴" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "明王劍 + 王者之戒" & vbCrLf
        TextBox3.Text = TextBox3.Text & "54 晚宴禮服" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "明王劍 + 銅人戒" & vbCrLf
        TextBox3.Text = TextBox3.Text & "68 幽火" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "明王劍 + 藍星戰腕" & vbCrLf
        TextBox3.Text = TextBox3.Text & "60 和平之力" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "法王之戒 + 王者之戒" & vbCrLf
        TextBox3.Text = TextBox3.Text & "60 冰雪額冠、48 玉雷法杖" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "王者之戒 + 藍星戰腕" & vbCrLf
        TextBox3.Text = TextBox3.Text & "66 菁翠額鏈" & vbCrLf & vbCrLf
        ' A pair may repeat the same name on both sides; it is listed as its own group like any
        ' other pair.
        TextBox3.Text = TextBox3.Text & "王者之戒 + 王者之戒" & vbCrLf
        TextBox3.Text = TextBox3.Text & "48 翡翠項鍊、44 紅玉項鍊、56 聖珠鱗杖" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "銅人戒 + 王者之戒" & vbCrLf
        TextBox3.Text = TextBox3.Text & "52 青銅長靴、54 雲煙護手、56 碧雪護手、" & vbCrLf
        TextBox3.Text = TextBox3.Text & "54 波浪銅劍、56 波浪青銅劍" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "銅人戒 + 銅人戒" & vbCrLf
        TextBox3.Text = TextBox3.Text & "54 青銅三叉戟" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "藍星戰腕 + 王者之戒" & vbCrLf
        TextBox3.Text = TextBox3.Text & "52 金臂護手、56 崑崙護手" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "藍星戰腕 + 雙熾刃" & vbCrLf
        ' The last result has no trailing line break, matching how the other handlers end their
        ' text.
        TextBox3.Text = TextBox3.Text & "70 黃金羅馬頭盔"
    End Sub

    ''' <summary>
    ''' Shows a flat list with no headings: one line break per entry and a bare material name after
    ''' the tab, with no brackets, so the result is more compact than the other two listings.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        Button1.ForeColor = Color.Black
        Button3.ForeColor = Color.Black
        Button2.ForeColor = Color.Black
        Button4.ForeColor = Color.Black
        Button6.ForeColor = Color.Black
        Button7.ForeColor = Color.Black
        Button14.ForeColor = Color.Black
        Button9.ForeColor = Color.Black
        Button11.ForeColor = Color.Black
        Button12.ForeColor = Color.Black
        Button13.ForeColor = Color.Black
        Button19.ForeColor = Color.Black
        Button8.ForeColor = Color.Black
        Button23.ForeColor = Color.Black
        Button20.ForeColor = Color.Black
        Button16.ForeColor = Color.Black
        Button24.ForeColor = Color.Black
        Button25.ForeColor = Color.Black
        Button21.ForeColor = Color.Black
        Button32.ForeColor = Color.Black
        Button17.ForeColor = Color.Black
        Button28.ForeColor = Color.Black
        Button31.ForeColor = Color.Black
        Button15.ForeColor = Color.Black
        Button18.ForeColor = Color.Black
        Button5.ForeColor = Color.Black
        Button10.ForeColor = Color.Black
        Button22.ForeColor = Color.Black
        Button26.ForeColor = Color.Black
        Button27.ForeColor = Color.Black
        Button29.ForeColor = Color.Black
        Button30.ForeColor = Color.Red
        Button33.ForeColor = Color.Black

        TextBox4.Visible = False
        CheckBox1.Checked = False

        TabControl1.Visible = False
        TextBox3.Visible = True
        ' The plain assignment replaces the previous listing, and each later line appends one more
        ' entry.
        TextBox3.Text = "46 輕盈靈獸皮環	草" & vbCrLf
        TextBox3.Text = TextBox3.Text & "46 能量靈獸皮環	花" & vbCrLf
        TextBox3.Text = TextBox3.Text & "46 強襲靈獸皮環	毛" & vbCrLf
        TextBox3.Text = TextBox3.Text & "46 堅硬靈獸皮環	皮" & vbCrLf
        TextBox3.Text = TextBox3.Text & "46 附魔靈獸皮環	羽" & vbCrLf
        ' Several four-character names carry a trailing full-width space before the tab, which
        ' changes where the tab lands compared with the six-character names above. Keep these
        ' spaces when editing or adding rows.
        TextBox3.Text = TextBox3.Text & "46 威力臂環　	鈦" & vbCrLf
        TextBox3.Text = TextBox3.Text & "46 禦力增幅環	鈦" & vbCrLf
        TextBox3.Text = TextBox3.Text & "46 閃光臂環　	鈦" & vbCrLf
        TextBox3.Text = TextBox3.Text & "46 源之臂環　	鈦" & vbCrLf
        TextBox3.Text = TextBox3.Text & "50 狂氣臂環　	鈦" & vbCrLf
        TextBox3.Text = TextBox3.Text & "50 迅捷臂環　	鈦" & vbCrLf
        TextBox3.Text = TextBox3.Text & "50 堅守臂環　	鈦" & vbCrLf
        TextBox3.Text = TextBox3.Text & "50 睿智臂環　	鈦" & vbCrLf
        TextBox3.Text = TextBox3.Text & "50 靈璧臂環　	鈦" & vbCrLf
        TextBox3.Text = TextBox3.Text & "60 極戰臂環　	鈦" & vbCrLf
        TextBox3.Text = TextBox3.Text & "60 閃耀臂環　	鈦" & vbCrLf
        TextBox3.Text = TextBox3.Text & "60 細語臂環　	鈦" & vbCrLf
        ' The last entry omits the line break, so the text ends directly after the final material
        ' name.
        TextBox3.Text = TextBox3.Text & "60 鋼猛臂環　	鈦"
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs)

    End Sub
End Class
