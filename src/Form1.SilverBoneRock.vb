' Fills two text boxes with a fixed catalogue of entries for one category whenever one of four
' category buttons is clicked, and marks that button as the current choice. Each handler runs the
' same sequence: repaint all thirty-three numbered buttons black with the clicked one red, hide
' TextBox3 and TextBox4, clear CheckBox1, show TabControl1, then rebuild TextBox1 and TextBox2
' from string literals. TextBox1 gets one entry per item: a leading number, the name, a tab and a
' space-separated material list whose first token is the same for every entry of that handler.
' TextBox2 gets the same entries in the same order, each with a stat line and a second line
' beginning with └ that joins its parts with plus signs. No state is shared beyond the form's
' controls, so the last button clicked decides what both boxes show.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the category whose TextBox1 material lists all begin with 白: ten entries, ordered by
    ''' their leading number from 36 to 82.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        ' Resets the highlight by painting every button from Button1 to Button33 black. The list
        ' is in no numeric order but names each of the 33 once, so whichever button was red from
        ' an earlier click turns black here.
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
        ' The clicked button is the only one left red, which is how the form shows the active
        ' category. A new category button would have to be added to this block in every handler,
        ' or its red highlight would never be cleared.
        Button24.ForeColor = Color.Red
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
        Button30.ForeColor = Color.Black
        Button33.ForeColor = Color.Black
        ' Hides the two extra text boxes and clears CheckBox1 before showing TabControl1, so the
        ' catalogue view comes back in the same state whatever the previous view had turned on.
        TextBox3.Visible = False
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = True
        ' The first assignment replaces the whole text instead of appending to it, which discards
        ' the previous category's list. Each later line reads TextBox1.Text back and adds one
        ' entry plus vbCrLf twice, leaving a blank line between entries.
        TextBox1.Text = "36 白銀翼靴" + vbTab + "白 金" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "42 輕皮白銀靴" + vbTab + "白 皮" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "46 聖獸魔杖" + vbTab + "白 晶 魔" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "48 欲望魔杖" + vbTab + "白 晶 魔" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "50 白銀護手" + vbTab + "白 赤" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "54 白銀之盔" + vbTab + "白 鋼" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "58 秘銀護腕" + vbTab + "白" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "66 耀眼鎧甲" + vbTab + "白" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "74 白銀鋼腕" + vbTab + "白 鐵 鋼" + vbCrLf + vbCrLf
        ' The final entry has no trailing line break, so the box ends on the last material list
        ' rather than on empty lines.
        TextBox1.Text = TextBox1.Text + "82 炫橘鎧甲" + vbTab + "白 銀 赤 鋼 雪"
        ' TextBox2 is rebuilt the same way, but with two lines per entry: first the name with a
        ' tab and its stat changes, then a single vbCrLf.
        TextBox2.Text = "36 白銀翼靴" + vbTab + "DEF+9 MATK+9" + vbCrLf
        ' Each second line starts with └ and joins the entry's parts with plus signs, followed by
        ' two vbCrLf to separate it from the next entry.
        TextBox2.Text = TextBox2.Text + "└ 白銀戒指 + 金條" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "42 輕皮白銀靴" + vbTab + "SPD+12 DEF+9" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 18白銀 + 風魔手套 " + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "46 聖獸魔杖" + vbTab + "MATK+23 ATK+23" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 18白銀 + 18魔玉 + 18水晶 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "48 欲望魔杖" + vbTab + "MATK+24 MDEF+24" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 18白銀 + 18魔玉 + 18水晶 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "50 白銀護手" + vbTab + "ATK+15 SPD+10" + vbCrLf
        ' The entry at 50 lists the entry at 42 from this same list as a part, and the entries at
        ' 54 and 58 in turn list the entry at 50.
        TextBox2.Text = TextBox2.Text + "└ 輕皮白銀靴 + 藍晶法杖 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "54 白銀之盔" + vbTab + "DEF+27" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 白銀護手 + 夜叉鬼刀" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "58 秘銀護腕" + vbTab + "DEF+20 ATK+9" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 白銀護手 + 黑玉 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "66 耀眼鎧甲" + vbTab + "DEF+26 SPD+7" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 秘銀護腕 + 聖珠鱗杖 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "74 白銀鋼腕" + vbTab + "DEF+28 ATK+9 " + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 耀眼鎧甲 + 西洋劍 + 狂戰鎧甲 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "82 炫橘鎧甲" + vbTab + "DEF+41" + vbCrLf
        ' The last parts line names the entry at 74 as its first part and, like the last TextBox1
        ' entry, ends without a line break.
        TextBox2.Text = TextBox2.Text + "└ 白銀鋼腕 + 星羽法杖 + 旋火劍 + 刺刃鋼腕 + 翠鷹護額"
    End Sub

    ''' <summary>
    ''' Shows the category whose TextBox1 material lists all begin with 銀: eighteen entries numbered
    ''' from 28 to 90, built with the same reset-then-rebuild sequence as Button24_Click.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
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
        ' Only Button16 is set red here, while the other 32 repeat the reset from Button24_Click.
        ' The handlers must be kept in step when buttons are added or removed.
        Button16.ForeColor = Color.Red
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
        Button30.ForeColor = Color.Black
        Button33.ForeColor = Color.Black
        TextBox3.Visible = False
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = True
        ' Assigning without concatenation empties the box first. With eighteen entries, TextBox1
        ' ends up holding 35 lines: 18 entries with a blank line between each pair.
        TextBox1.Text = "28 白鈴腳環" + vbTab + "銀 鋁 寶 魔" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "42 惡魔法杖" + vbTab + "銀 晶 魔" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "44 精靈法杖" + vbTab + "銀 魔 晶" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "46 白銀之斧" + vbTab + "銀 木" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "50 銀貓頭飾" + vbTab + "銀 毛" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "52 銀翼法杖" + vbTab + "銀 玉" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "54 雲翼聖杖" + vbTab + "銀 金 玉" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "56 藍鷹法杖" + vbTab + "銀 玉" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "58 天翔羽杖" + vbTab + "銀 玉" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "60 嵐銀額鏈" + vbTab + "銀 玉" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "62 和平象徵" + vbTab + "銀 錫 魔" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "66 寶珠額鏈" + vbTab + "銀 玉" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "70 翔羽法杖" + vbTab + "銀 玉 鈦" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "74 星羽法杖" + vbTab + "銀 玉 魔" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "80 銀玉耳環" + vbTab + "銀 玉 白" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "82 皓月聖杖" + vbTab + "銀 鐵 鋼 玉 寶" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "88 火神法杖" + vbTab + "銀 赤 鋼 鈦 魔" + vbCrLf + vbCrLf
        ' This is the last entry, so no vbCrLf follows it.
        TextBox1.Text = TextBox1.Text + "90 工匠發條" + vbTab + "銀 銅 玉 魔 晶"
        ' TextBox2 lists the same eighteen names in the same order as TextBox1, so a change to one
        ' list needs the matching change to the other to keep the two boxes aligned.
        TextBox2.Text = "28 白鈴腳環" + vbTab + "SPD+8 抗封印+6%" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 18銀 + 無暇藍寶石 + 飛機掌舵裝置 + 18魔" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "42 惡魔法杖" + vbTab + "MATK+34 DEF+8 " + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 18銀 + 18魔 + 18水" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "44 精靈法杖" + vbTab + "MATK+30 SPD+14" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 18銀 + 18魔 + 18水" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "46 白銀之斧" + vbTab + "ATK+49 SPD-3" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 惡魔法杖 + 21木" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "50 銀貓頭飾" + vbTab + "SPD+18 MDEF+7" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 惡魔法杖 + 魔皮帽" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "52 銀翼法杖" + vbTab + "MATK+32 DEF+20" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 精靈法杖 + 紅玉項鍊 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "54 雲翼聖杖" + vbTab + "MATK+54" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 精靈法杖 + 黃金權杖 + 紅玉項鍊 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "56 藍鷹法杖" + vbTab + "SPD+34 MDEF+22" + vbCrLf
        ' The entries at 56, 58 and 60 each list the entry at 52 as their first part, so the parts
        ' lines chain back to earlier entries of this list.
        TextBox2.Text = TextBox2.Text + "└ 銀翼法杖 + 黑玉" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "58 天翔羽杖" + vbTab + "MATK+29 SPD+29" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 銀翼法杖 + 黑玉" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "60 嵐銀額鏈" + vbTab + "SPD+20 MATK+10" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 銀翼法杖 + 黑玉 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "62 和平象徵" + vbTab + "MDEF+35 MATK+27" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 藍鷹法杖 + 金鬱魔杖 + 晚宴禮服 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "66 寶珠額鏈" + vbTab + "MATK+33" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 天翔羽杖 + 聖珠鱗杖 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "70 翔羽法杖" + vbTab + "MATK+48 SPD+22" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 寶珠額鏈 + 黑妖戒指 + 藍鋼刺腕 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "74 星羽法杖" + vbTab + "MATK+43 MDEF+31" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 寶珠額鏈 + 菁翠額鏈 + 紫光劍 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "80 銀玉耳環" + vbTab + "MDEF+20 MATK+20" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 寶珠額鏈 + 菁翠額鏈 + 耀眼鎧甲 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "82 皓月聖杖" + vbTab + "MATK+60 MDEF+22" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 銀玉耳環 + 精神勳章 + 空鳴長劍 + 炙鷹法杖 + 黃金法杖" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "88 火神法杖" + vbTab + "MATK+65 MDEF+23" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 銀玉耳環 + 狂龍雙刃 + 皇羽頭盔 + 焰藍鎧甲 + 御幣" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "90 工匠發條" + vbTab + "SPD+55 MDEF-10" + vbCrLf
        ' The final entry at 90 lists the entry at 88 first and has no trailing break, matching
        ' the end of TextBox1.
        TextBox2.Text = TextBox2.Text + "└ 火神法杖 + 暗瞑鎧甲 + 幻雪法杖 + 弒神陰陽服 + 弒神方天戟"
    End Sub

    ''' <summary>
    ''' Shows the category whose TextBox1 material lists all start with 骨: eleven entries from 48 to
    ''' 88, with the leading number stepping by four each time.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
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
        ' Button32 is marked red while all other buttons are repainted black by the same 32
        ' assignments used in the other handlers.
        Button32.ForeColor = Color.Red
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
        Button30.ForeColor = Color.Black
        Button33.ForeColor = Color.Black
        TextBox3.Visible = False
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = True
        ' Replaces TextBox1's contents, and each later line appends one entry followed by a blank
        ' line.
        TextBox1.Text = "48 冰龍之爪" + vbTab + "骨 鋼" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "52 獨角獸之刃" + vbTab + "骨 木 鋼" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "56 冰牙之爪" + vbTab + "骨 鈦" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "60 蒙面盔甲" + vbTab + "骨 鋼 鐵" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "64 死寂鐮刀" + vbTab + "骨 鑽 鈦" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "68 艾爾獸骨刀" + vbTab + "骨 鋼 鈦" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "72 狂暴之爪" + vbTab + "骨 鋼 赤" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "76 貓爪鞋 " + vbTab + "骨 皮 羽 水 魔" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "80 弒神鐮刀" + vbTab + "骨 銅 鋼 鈦" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "84 寒冰雙龍刃" + vbTab + "骨 銅 鐵 鋼 鈦" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "88 魔影鐮刀" + vbTab + "骨 銅 赤 鋼 鈦"
        ' TextBox2 also starts over, holding a stat line and a └ parts line for each of the same
        ' eleven entries.
        TextBox2.Text = "48 冰龍之爪" + vbTab + "ATK+23 SPD+25" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 狼牙 + 獸骨鋼鐵劍 + 狼牙" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "52 獨角獸之刃" + vbTab + "ATK+26 DEF+26" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 狼牙 + 20木 + 桃太郎之斧 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "56 冰牙之爪" + vbTab + "ATK+28 SPD+28" + vbCrLf
        ' The entry at 56 names the entry at 48 as its first part. The entries at 60, 64, 68 and
        ' 72 do the same with the entries at 52 and 60.
        TextBox2.Text = TextBox2.Text + "└ 冰龍之爪 + 戮靈巨劍 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "60 蒙面盔甲" + vbTab + "DEF+20 SPD+10" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 獨角獸之刃 + 三刃鋼鐵劍 + 碧藍頭盔 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "64 死寂鐮刀" + vbTab + "ATK+64" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 獨角獸之刃 + 海翼頭盔 + 水瓶額冠 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "68 艾爾獸骨刀" + vbTab + "ATK+38 DEF+30" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 蒙面盔甲 + 藍鋼戰甲 + 黑羽法仗 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "72 狂暴之爪" + vbTab + "ATK+42 SPD+30" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 蒙面盔甲 + 精銳騎士長靴 + 金曦護手 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "76 貓爪鞋 " + vbTab + "MATK+30 MDEF+8" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 狂爆之爪 + 迅狼鬥服 + 聖法皮靴 + 蔚藍長筒靴 + 明王劍" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "80 弒神鐮刀" + vbTab + "ATK+40 DEF+40" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└艾爾獸骨刀 + 精銳西洋劍 + 紫鱗護額 + 黃銅獸甲 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "84 寒冰雙龍刃" + vbTab + "ATK+50 SPD+34" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 弒神鐮刀 + 闇影戰甲 + 神聖勳章 + 皇羽頭盔 + 焰藍鎧甲" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "88 魔影鐮刀" + vbTab + "ATK+60 SPD+28" + vbCrLf
        ' This is the last parts line. It shares four of its five parts with the line for 84 and
        ' ends without a line break.
        TextBox2.Text = TextBox2.Text + "└ 弒神鐮刀 + 闇影戰甲 + 晴焰關刀 + 皇羽頭盔 + 焰藍鎧甲"
    End Sub

    ''' <summary>
    ''' Shows the category whose TextBox1 material lists all start with 石: ten entries from 36 to
    ''' 84, built through the same steps as the other three handlers.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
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
        ' Button17 becomes the red, selected button. Because each assignment sets a different
        ' control's colour, the order of these 33 lines does not affect the result.
        Button17.ForeColor = Color.Red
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
        Button30.ForeColor = Color.Black
        Button33.ForeColor = Color.Black
        ' The same hide, uncheck and show steps run before the text is built, so both boxes are
        ' filled while TabControl1 is already visible.
        TextBox3.Visible = False
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = True
        ' The first assignment clears TextBox1. Entries with a single material, such as those at
        ' 38, 52 and 60, still get the tab before it.
        TextBox1.Text = "36 泥濘之靴" + vbTab + "石 皮" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "38 湛藍耳環" + vbTab + "石" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "44 玄岩重錘" + vbTab + "石 鐵" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "52 碧藍耳環" + vbTab + "石" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "56 白石法冠" + vbTab + "石 魔" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "60 聖法之戒" + vbTab + "石" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "64 藍月之鎧" + vbTab + "石 銅" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "68 鬼石斬破劍" + vbTab + "石 鐵 鋼" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "76 黑曜之鎧" + vbTab + "石 鐵 鈦" + vbCrLf + vbCrLf
        TextBox1.Text = TextBox1.Text + "84 暗影之爪" + vbTab + "石 鋼 鈦 骨"
        ' TextBox2 is rebuilt from scratch in the same entry order as TextBox1.
        TextBox2.Text = "36 泥濘之靴" + vbTab + "MDEF+12 SPD+6" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 18石 + 18皮" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "38 湛藍耳環" + vbTab + "MATK+19" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 18石 + 無內屬" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "44 玄岩重錘" + vbTab + "ATK+54 SPD-10" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 18石 + 鐵麻鞋 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "52 碧藍耳環" + vbTab + "MATK+26" + vbCrLf
        ' The entries at 52 and 56 list the entry at 44 first, and the entries at 60 and 64 both
        ' list the entry at 52, so later parts lines build on earlier lines of this same list.
        TextBox2.Text = TextBox2.Text + "└ 玄岩重錘 + 紅玉項鍊 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "56 白石法冠" + vbTab + "MDEF+20 DEF+8" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 玄岩重錘 + 魔玉石 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "60 聖法之戒" + vbTab + "MATK+30" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 碧藍耳環 + 黑玉 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "64 藍月之鎧" + vbTab + "DEF+32" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 碧藍耳環 + 青銅長靴 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "68 鬼石斬破劍" + vbTab + "ATK+52 DEF+16" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 聖法之戒 + 淺藍戰斧 + 精銳騎士長靴 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "76 黑曜之鎧" + vbTab + "DEF+30 SPD+8" + vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 鬼石斬破劍 + 血珠護腕 + 赤侯鎧甲 + 書" + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "84 暗影之爪" + vbTab + "ATK+48 SPD+36" + vbCrLf
        ' The final line opens with the entry at 76 and ends without a line break, like the last
        ' TextBox1 entry.
        TextBox2.Text = TextBox2.Text + "└ 黑曜之鎧 + 鷹翼護額 + 十字槍 + 狂暴之爪 + 書"
    End Sub

End Class
