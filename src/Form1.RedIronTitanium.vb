' Fills two text boxes with a reference list chosen by button. Each handler resets the highlight
' so that only the clicked button among Button1 to Button33 is red, hides TextBox3 and TextBox4,
' clears CheckBox1 and shows TabControl1. It then rebuilds the text of TextBox1 and TextBox2 from
' scratch. TextBox1 gets one compact line per entry, a name plus a tab-separated column of
' single-character tags. TextBox2 gets the same entries in the same order, each followed by a
' second line that starts with └ and lists parts joined by plus signs. Neither handler reads any
' field, so each click wholly replaces what the previous one wrote in both boxes.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Writes the list whose tag column starts with 赤 in every entry, 34 entries with leading
    ''' numbers from 28 to 88, into both boxes.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' The 33 ForeColor assignments that follow touch each of Button1 through Button33 exactly
        ' once, in no numeric order. All except Button5 are set to black, so whichever button was
        ' red before loses its highlight. A button added to this group needs a reset line in every
        ' handler that performs this reset, or it can keep a stale red.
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
        ' Button5 is the single exception, marked red to show which list is on screen. Each line
        ' sets a different button, so placing it in the middle of the sequence changes nothing.
        Button5.ForeColor = Color.Red
        Button10.ForeColor = Color.Black
        Button22.ForeColor = Color.Black
        Button26.ForeColor = Color.Black
        Button27.ForeColor = Color.Black
        Button29.ForeColor = Color.Black
        Button30.ForeColor = Color.Black
        Button33.ForeColor = Color.Black
        ' Hiding both extra boxes and showing the tab control gives the same visible layout
        ' whatever state the previous click left behind.
        TextBox3.Visible = False
        TextBox4.Visible = False
        ' Assigning Checked raises CheckedChanged only when the value actually changes. Any
        ' handler attached to that event runs here, before the lists are written, so text it puts
        ' into TextBox1 or TextBox2 is overwritten by the assignments below.
        CheckBox1.Checked = False
        TabControl1.Visible = True
        ' The plain assignment discards the previous list, and every later line appends with +=,
        ' which reads the whole current Text and writes it back. Each entry is a name, a tab and
        ' space-separated tags, ending in two line breaks. After this line and the next, the box
        ' holds two entries with exactly one empty line between them.
        TextBox1.Text = "28 赤紅之環" & vbTab & "赤 寶 魔" & vbNewLine & vbNewLine
        ' Entries run in non-decreasing order of their leading number and match the TextBox2 block
        ' below entry for entry. Inserting an entry means adding it at the same position in both
        ' blocks.
        TextBox1.Text += "38 黃昏輕鎧" & vbTab & "赤 銅" & vbNewLine & vbNewLine
        TextBox1.Text += "40 赤鐵法冠" & vbTab & "赤 寶" & vbNewLine & vbNewLine
        TextBox1.Text += "40 獸骨赤鐵劍" & vbTab & "赤 骨" & vbNewLine & vbNewLine
        TextBox1.Text += "40 圓刃赤鐵劍" & vbTab & "赤 木" & vbNewLine & vbNewLine
        TextBox1.Text += "40 宙血戰靴" & vbTab & "赤 草 鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "42 藍晶法杖" & vbTab & "赤 玉" & vbNewLine & vbNewLine
        ' The space after the name is part of the string, so it is displayed before the tab. The
        ' tab still advances to the next tab stop.
        TextBox1.Text += "42 赤鐵槌 " & vbTab & "赤 木" & vbNewLine & vbNewLine
        TextBox1.Text += "46 赤鐵海賊帽" & vbTab & "赤" & vbNewLine & vbNewLine
        TextBox1.Text += "48 紫紅頭盔" & vbTab & "赤 鐵" & vbNewLine & vbNewLine
        TextBox1.Text += "50 三刃赤鐵劍" & vbTab & "赤 木" & vbNewLine & vbNewLine
        TextBox1.Text += "50 赤色長靴" & vbTab & "赤" & vbNewLine & vbNewLine
        TextBox1.Text += "52 波瀾鐵劍" & vbTab & "赤 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "54 赤鐵鎧甲" & vbTab & "赤" & vbNewLine & vbNewLine
        TextBox1.Text += "56 赤紅長柄斧" & vbTab & "赤 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "58 赤鐵三叉戟" & vbTab & "赤 銅" & vbNewLine & vbNewLine
        TextBox1.Text += "60 波浪赤鐵劍" & vbTab & "赤 銅" & vbNewLine & vbNewLine
        TextBox1.Text += "60 金曦護手" & vbTab & "赤" & vbNewLine & vbNewLine
        TextBox1.Text += "60 紅王輕甲" & vbTab & "赤 皮" & vbNewLine & vbNewLine
        TextBox1.Text += "62 羅馬戰盔" & vbTab & "赤 鐵" & vbNewLine & vbNewLine
        TextBox1.Text += "62 紅鋼片鎧" & vbTab & "赤 草 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "64 赤魔火脛" & vbTab & "赤 鋼 鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "64 藍松鎧甲" & vbTab & "赤 鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "66 紫金槍 " & vbTab & "赤 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "66 赤紅刺腕" & vbTab & "赤 皮" & vbNewLine & vbNewLine
        TextBox1.Text += "68 赤焰大刀" & vbTab & "赤 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "70 赤焰鐮刀" & vbTab & "赤 鋁 結晶" & vbNewLine & vbNewLine
        TextBox1.Text += "72 旭日護額" & vbTab & "赤 鐵 鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "74 旋火劍 " & vbTab & "赤 鋼 鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "76 戰魂之槍" & vbTab & "赤 鋼 鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "78 烈紅戰戟" & vbTab & "赤 鋁 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "80 狂龍雙刃" & vbTab & "赤 銅 寶 鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "80 晴焰關刀" & vbTab & "赤 鋼 骨" & vbNewLine & vbNewLine
        ' The last entry has no trailing line breaks, so the box text ends right after its final
        ' tag. An entry appended after it needs the two vbNewLine added to this line first.
        TextBox1.Text += "88 火羽魔劍" & vbTab & "赤 鋼 銅 鈦 魔"
        ' TextBox2 is likewise reset with = and then appended to. The first line of each entry
        ' holds the name and its stat changes. The second starts with └ and ends in two line
        ' breaks. The first entry therefore occupies two text lines followed by one empty line
        ' before 38 黃昏輕鎧.
        TextBox2.Text = "28 赤紅之環" & vbTab & "ATK+8 抗封印+6%" & vbNewLine
        TextBox2.Text += "└ 18赤鐵 + 無暇藍寶石 + 18魔" & vbNewLine & vbNewLine
        TextBox2.Text += "38 黃昏輕鎧" & vbTab & "DEF+10 SPD+9" & vbNewLine
        TextBox2.Text += "└ 18赤鐵 + 銅法冠" & vbNewLine & vbNewLine
        TextBox2.Text += "40 赤鐵法冠" & vbTab & "ATK+10 MATK+10" & vbNewLine
        TextBox2.Text += "└ 18赤鐵 + 無暇藍寶石" & vbNewLine & vbNewLine
        TextBox2.Text += "40 獸骨赤鐵劍" & vbTab & "ATK+20 SPD+20" & vbNewLine
        TextBox2.Text += "└ 18赤鐵 + 狼牙 + 18赤鐵" & vbNewLine & vbNewLine
        TextBox2.Text += "40 圓刃赤鐵劍" & vbTab & "ATK+23 SPD+17" & vbNewLine
        ' A component can be another entry of this same list, such as 獸骨赤鐵劍 here. Wherever a
        ' component names an entry of this list, that entry has an equal or lower leading number,
        ' so it is already written above.
        TextBox2.Text += "└ 獸骨赤鐵劍 + 20木" & vbNewLine & vbNewLine
        TextBox2.Text += "40 宙血戰靴" & vbTab & "ATK+20" & vbNewLine
        TextBox2.Text += "└ 18赤鐵 + 18等草 + 18等鈦" & vbNewLine & vbNewLine
        TextBox2.Text += "42 藍晶法杖" & vbTab & "MATK+21 DEF+21" & vbNewLine
        TextBox2.Text += "└ 18赤鐵 + 水玉項鍊" & vbNewLine & vbNewLine
        TextBox2.Text += "42 赤鐵槌 " & vbTab & "ATK+20 DEF+22" & vbNewLine
        TextBox2.Text += "└ 獸骨赤鐵劍 + 20木" & vbNewLine & vbNewLine
        TextBox2.Text += "46 赤鐵海賊帽" & vbTab & "DEF+17 ATK+6" & vbNewLine
        TextBox2.Text += "└ 獸骨赤鐵劍 + 狼牙" & vbNewLine & vbNewLine
        TextBox2.Text += "48 紫紅頭盔" & vbTab & "DEF+14 MDEF+10" & vbNewLine
        TextBox2.Text += "└ 獸骨赤鐵劍 + 獸骨長槍" & vbNewLine & vbNewLine
        TextBox2.Text += "50 三刃赤鐵劍" & vbTab & "ATK+25 SPD+25" & vbNewLine
        ' Components are joined with " + " and may mix list entries, plain counts written as a
        ' number and a character, and other named items. None of them is checked against anything;
        ' the text is only concatenated.
        TextBox2.Text += "└ 赤鐵槌 + 21木 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "50 赤色長靴" & vbTab & "DEF+18 ATK+7" & vbNewLine
        TextBox2.Text += "└ 獸骨赤鐵劍 + 魔法手套 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "52 波瀾鐵劍" & vbTab & "ATK+26 SPD+26" & vbNewLine
        TextBox2.Text += "└ 藍晶法杖 + 獸骨鋼鐵劍 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "54 赤鐵鎧甲" & vbTab & "DEF+23 MATK+4" & vbNewLine
        TextBox2.Text += "└ 獸骨赤鐵劍 + 巫師手套 + 獸骨赤鐵劍 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "56 赤紅長柄斧" & vbTab & "ATK+59 SPD-3" & vbNewLine
        TextBox2.Text += "└ 赤鐵海賊帽 + 水靈護手 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "58 赤鐵三叉戟" & vbTab & "ATK+58" & vbNewLine
        TextBox2.Text += "└ 三刃赤鐵劍 + 搏鬥頭盔" & vbNewLine & vbNewLine
        TextBox2.Text += "60 波浪赤鐵劍" & vbTab & "ATK+30 SPD+30" & vbNewLine
        TextBox2.Text += "└ 三刃赤鐵劍 + 搏鬥頭盔 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "60 金曦護手" & vbTab & "MDEF+20 MATK+10" & vbNewLine
        TextBox2.Text += "└ 三刃赤鐵劍 + 黑玉 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "60 紅王輕甲" & vbTab & "ATK+16 SPD+14" & vbNewLine
        TextBox2.Text += "└ 三刃赤鐵劍 + 白衣主教帽 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "62 羅馬戰盔" & vbTab & "DEF+16 ATK+15" & vbNewLine
        TextBox2.Text += "└ 三刃赤鐵劍 + 獸人王戟 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "62 紅鋼片鎧" & vbTab & "DEF+20 ATK+11" & vbNewLine
        TextBox2.Text += "└ 三刃赤鐵劍 + 靈草法帽 + 騎士長靴" & vbNewLine & vbNewLine
        TextBox2.Text += "64 赤魔火脛" & vbTab & "MATK+20 DEF+12" & vbNewLine
        TextBox2.Text += "└ 金曦護手 + 黑羽之仗 + 藍鋼甲" & vbNewLine & vbNewLine
        TextBox2.Text += "64 藍松鎧甲" & vbTab & "SPD+26 MDEF+6" & vbNewLine
        TextBox2.Text += "└ 赤鐵鎧甲 + 法王冠 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "66 紫金槍 " & vbTab & "ATK+66" & vbNewLine
        TextBox2.Text += "└ 赤鐵鎧甲 + 邪龍毒刀 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "66 赤紅刺腕" & vbTab & "ATK+17 DEF+16" & vbNewLine
        TextBox2.Text += "└ 赤鐵鎧甲 + 綠龍皮腕 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "68 赤焰大刀" & vbTab & "ATK+40 DEF+28" & vbNewLine
        TextBox2.Text += "└ 赤鐵鎧甲 + 邪龍毒刀 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "70 赤焰鐮刀" & vbTab & "ATK+35 DEF+35" & vbNewLine
        TextBox2.Text += "└ 羅馬戰盔 + 黃霞頭盔 + 極地之爪" & vbNewLine & vbNewLine
        TextBox2.Text += "72 旭日護額" & vbTab & "ATK+18 DEF+18" & vbNewLine
        TextBox2.Text += "└ 羅馬戰盔 + 淺藍戰斧 + 藍鋼刺腕 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "74 旋火劍 " & vbTab & "ATK+55 DEF+19 " & vbNewLine
        TextBox2.Text += "└ 金曦護手 + 精銳騎士長靴 + 黑羽之杖 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "76 戰魂之槍" & vbTab & "ATK+60 DEF+16" & vbNewLine
        TextBox2.Text += "└ 紫金槍 + 刺擊西洋劍 + 寒雪盔 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "78 烈紅戰戟" & vbTab & "ATK+54 DEF+24" & vbNewLine
        TextBox2.Text += "└ 赤焰大刀 + 炙鷹護額 + 擊刺西洋劍 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "80 狂龍雙刃" & vbTab & "ATK+48 SPD+32" & vbNewLine
        ' The longest recipe in this handler has five components on the single └ line, which stays
        ' one line however many parts it lists.
        TextBox2.Text += "└ 雙熾刀 + 青銅長劍 + 天翼法杖 + 霸者之劍 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "80 晴焰關刀" & vbTab & "ATK+50 DEF+30" & vbNewLine
        TextBox2.Text += "└ 雙熾刀 + 精銳西洋劍 + 艾爾獸骨刀 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "88 火羽魔劍" & vbTab & "MATK+45 SPD+43" & vbNewLine
        ' The final recipe line carries no line break, matching the last entry of TextBox1, so
        ' neither box ends in empty lines. One component here, 焰藍鎧甲, is an entry of the list
        ' written by Button18_Click, so references can cross between lists.
        TextBox2.Text += "└ 狂龍雙刃 + 皇羽頭盔 + 藍光戰腕 + 焰藍鎧甲 + 御幣"
    End Sub
    ''' <summary>
    ''' Follows the same steps as Button5_Click but highlights Button18 and writes the list whose
    ''' tag column always starts with 鈦, 38 entries with leading numbers from 38 to 88. The handlers
    ''' differ only in the red button and the text, so a change to the shared reset steps must be
    ''' made in both.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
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
        ' Only Button18 turns red. Button5, which the other handler leaves red, is set back to
        ' black on the next line.
        Button18.ForeColor = Color.Red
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
        ' Several entries share a leading number, for example four at 52. They keep the same
        ' relative order as in the TextBox2 block below, not any order by name.
        TextBox1.Text = "38 強守戰甲" & vbTab & "鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "40 黃昏角盔" & vbTab & "鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "42 藍翼十字槍" & vbTab & "鈦 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "44 戮靈巨劍" & vbTab & "鈦 木" & vbNewLine & vbNewLine
        TextBox1.Text += "44 長柄斧 " & vbTab & "鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "48 灰鋼護手" & vbTab & "鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "50 神力權杖" & vbTab & "鈦 晶 魔" & vbNewLine & vbNewLine
        TextBox1.Text += "52 水瓶額冠" & vbTab & "鈦 玉" & vbNewLine & vbNewLine
        TextBox1.Text += "52 榮耀之冠" & vbTab & "鈦 魔" & vbNewLine & vbNewLine
        TextBox1.Text += "52 精銳戰甲" & vbTab & "鈦 銅 鐵" & vbNewLine & vbNewLine
        TextBox1.Text += "52 惡天使魔杖" & vbTab & "鈦 金 晶" & vbNewLine & vbNewLine
        TextBox1.Text += "54 大天使權杖" & vbTab & "鈦 金 晶" & vbNewLine & vbNewLine
        TextBox1.Text += "54 法王冠 " & vbTab & "鈦 魔" & vbNewLine & vbNewLine
        TextBox1.Text += "54 草鋼護手" & vbTab & "鈦 花" & vbNewLine & vbNewLine
        TextBox1.Text += "54 蒼海重靴" & vbTab & "鈦 鐵 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "56 尊王法杖" & vbTab & "鈦 金 晶" & vbNewLine & vbNewLine
        ' Short names like this one get a second vbTab, which pushes the tags one tab stop further
        ' right, roughly in line with longer names. The same double tab is used for this name in
        ' TextBox2.
        TextBox1.Text += "56 蒼紫" & vbTab & vbTab & "鈦 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "56 天守王冠" & vbTab & "鈦 魔" & vbNewLine & vbNewLine
        TextBox1.Text += "58 黑羽之杖" & vbTab & "鈦 玉" & vbNewLine & vbNewLine
        TextBox1.Text += "58 紅月" & vbTab & vbTab & "鈦 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "58 尊王之冠" & vbTab & "鈦 魔" & vbNewLine & vbNewLine
        TextBox1.Text += "58 蒼海戰甲" & vbTab & "鈦 鐵 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "62 龍鬚盔 " & vbTab & "鈦 金" & vbNewLine & vbNewLine
        TextBox1.Text += "62 混沌護手" & vbTab & "鈦 金" & vbNewLine & vbNewLine
        TextBox1.Text += "62 藍鋼刺腕" & vbTab & "鈦 玉" & vbNewLine & vbNewLine
        TextBox1.Text += "64 死神鐮刀" & vbTab & "鈦 銅 鐵" & vbNewLine & vbNewLine
        TextBox1.Text += "64 赤龍盔 " & vbTab & "鈦 金" & vbNewLine & vbNewLine
        TextBox1.Text += "66 寒雪盔 " & vbTab & "鈦 金" & vbNewLine & vbNewLine
        TextBox1.Text += "68 紫鱗護額" & vbTab & "鈦 金 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "68 戰王重靴" & vbTab & "鈦 金 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "70 霸者之劍" & vbTab & "鈦 金 寶" & vbNewLine & vbNewLine
        TextBox1.Text += "72 戰王鎧甲" & vbTab & "鈦 金 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "72 十字槍 " & vbTab & "鈦 鋼 銅" & vbNewLine & vbNewLine
        TextBox1.Text += "76 雪靈額盔" & vbTab & "鈦 寶" & vbNewLine & vbNewLine
        TextBox1.Text += "78 藍月雙刃" & vbTab & "鈦 鐵 赤 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "80 焰藍鎧甲" & vbTab & "鈦 鋼 錫" & vbNewLine & vbNewLine
        TextBox1.Text += "86 翠月雙刃" & vbTab & "鈦 鋼 鋁 寶" & vbNewLine & vbNewLine
        ' As in the other handler, the last entry has no trailing line breaks.
        TextBox1.Text += "88 皇龍雙龍刀" & vbTab & "鈦 金 銅 鋼 骨"
        ' The same 38 entries follow in the same order as TextBox1, each as a stat line and a └
        ' recipe line. An entry added to one box without the other breaks the entry-for-entry
        ' match.
        TextBox2.Text = "38 強守戰甲" & vbTab & "DEF+25 SPD-6" & vbNewLine
        TextBox2.Text += "└ 灰狼護腕 + 灰狼護腕" & vbNewLine & vbNewLine
        TextBox2.Text += "40 黃昏角盔" & vbTab & "DEF+23 MDEF-3" & vbNewLine
        TextBox2.Text += "└ 灰狼護腕 + 灰狼護腕" & vbNewLine & vbNewLine
        TextBox2.Text += "42 藍翼十字槍" & vbTab & "ATK+21 DEF+21" & vbNewLine
        TextBox2.Text += "└ 強守戰甲 + 海藍鱗甲" & vbNewLine & vbNewLine
        TextBox2.Text += "44 戮靈巨劍" & vbTab & "ATK+30 DEF+14" & vbNewLine
        ' This recipe line holds two alternative component sets on one line. A full-width space, a
        ' slash and another full-width space separate them, and they are still followed by the
        ' usual two line breaks.
        TextBox2.Text += "└ 強守戰甲 + 19木　/　黃昏角盔+20木" & vbNewLine & vbNewLine
        TextBox2.Text += "44 長柄斧 " & vbTab & "ATK+55 SPD-11" & vbNewLine
        TextBox2.Text += "└ 黃昏角盔 + 桃太郎之斧" & vbNewLine & vbNewLine
        TextBox2.Text += "48 灰鋼護手" & vbTab & "MDEF+24" & vbNewLine
        TextBox2.Text += "└ 戮靈巨劍 + 黑玉（初階）" & vbNewLine & vbNewLine
        TextBox2.Text += "50 神力權杖" & vbTab & " MATK+25 MDEF+25" & vbNewLine
        TextBox2.Text += "└ 戮靈巨劍 + 魔玉石 + 黃石戒指 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "52 水瓶額冠" & vbTab & "SPD+26" & vbNewLine
        TextBox2.Text += "└ 戮靈巨劍 + 紅玉項鍊" & vbNewLine & vbNewLine
        TextBox2.Text += "52 榮耀之冠" & vbTab & "DEF+13 MDEF+13" & vbNewLine
        TextBox2.Text += "└ 戮靈巨劍 + 魔玉石 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "52 精銳戰甲" & vbTab & "DEF+32 MDEF-6" & vbNewLine
        TextBox2.Text += "└ 戮靈巨劍 + 青銅皮靴 + 獸人戟" & vbNewLine & vbNewLine
        TextBox2.Text += "52 惡天使魔杖" & vbTab & "MATK+26 SPD+26" & vbNewLine
        TextBox2.Text += "└ 水瓶額冠 + 金臂護手 + 青魅戒指" & vbNewLine & vbNewLine
        TextBox2.Text += "54 大天使權杖" & vbTab & "MATK+27 SPD+27" & vbNewLine
        TextBox2.Text += "└ 水瓶額冠 + 金臂護手 + 青魅戒指" & vbNewLine & vbNewLine
        TextBox2.Text += "54 法王冠 " & vbTab & "MATK+27" & vbNewLine
        TextBox2.Text += "└ 戮靈巨劍 + 魔玉石 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "54 草鋼護手" & vbTab & "SPD+18 DEF+9" & vbNewLine
        TextBox2.Text += "└ 灰鋼護手 + 金屬絲袍 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "54 蒼海重靴" & vbTab & "DEF+19 SPD+8" & vbNewLine
        TextBox2.Text += "└ 灰鋼護手 + 騎士長靴 + 鋼鐵護手 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "56 尊王法杖" & vbTab & "MATK+28 SPD+28" & vbNewLine
        TextBox2.Text += "└ 水瓶額冠 + 金臂護手 + 青魅戒指" & vbNewLine & vbNewLine
        TextBox2.Text += "56 蒼紫" & vbTab & vbTab & "ATK+40 DEF+16" & vbNewLine
        TextBox2.Text += "└ 灰鋼護手 + 騎士長靴 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "56 天守王冠" & vbTab & "DEF+14 MDEF+14" & vbNewLine
        TextBox2.Text += "└ 戮靈巨劍 + 魔玉石 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "58 黑羽之杖" & vbTab & "MATK+40 ATK+18" & vbNewLine
        TextBox2.Text += "└ 水瓶額冠 + 黑玉 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "58 紅月" & vbTab & vbTab & "ATK+43 SPD+15" & vbNewLine
        TextBox2.Text += "└ 灰鋼護手 + 騎士長靴 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "58 尊王之冠" & vbTab & "ATK+18 SPD+11" & vbNewLine
        TextBox2.Text += "└ 法王冠 + 晚宴禮服" & vbNewLine & vbNewLine
        ' Stat columns are free text. Besides the paired attribute values used elsewhere, this
        ' entry uses MaxHp. The strings are only concatenated here and never parsed, so any format
        ' is accepted.
        TextBox2.Text += "58 蒼海戰甲" & vbTab & "DEF+19 MaxHp+100" & vbNewLine
        TextBox2.Text += "└ 水瓶額冠 + 獸人王戟 + 夜叉鬼刀" & vbNewLine & vbNewLine
        TextBox2.Text += "62 龍鬚盔 " & vbTab & "SPD+22 MDEF+9" & vbNewLine
        TextBox2.Text += "└ 水瓶額冠 + 金臂護手 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "62 混沌護手" & vbTab & "DEF+25 SPD+6" & vbNewLine
        TextBox2.Text += "└ 水瓶額冠 + 金臂護手 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "62 藍鋼刺腕" & vbTab & "ATK+23 MaxHp+80" & vbNewLine
        TextBox2.Text += "└ 水瓶額冠 + 黑玉 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "64 死神鐮刀" & vbTab & "ATK+64" & vbNewLine
        TextBox2.Text += "└ 水瓶額冠 + 碧藍頭盔 + 青銅長靴 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "64 赤龍盔 " & vbTab & "ATK+18 SPD+14" & vbNewLine
        TextBox2.Text += "└ 水瓶額冠 + 金臂護手 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "66 寒雪盔 " & vbTab & "MDEF+21 DEF+12" & vbNewLine
        ' As in the other list, a component naming an entry of this list, here 天守王冠, refers to one
        ' with a lower leading number.
        TextBox2.Text += "└ 天守王冠 + 昆侖護手 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "68 紫鱗護額" & vbTab & "SPD+24 ATK+10" & vbNewLine
        TextBox2.Text += "└ 赤龍盔 + 勇者赤冠 + 黃魔戰服 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "68 戰王重靴" & vbTab & "DEF+34" & vbNewLine
        TextBox2.Text += "└ 天守王冠 + 鋼鐵鎧甲 + 昆侖護手 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "70 霸者之劍" & vbTab & "ATK+50 DEF+20" & vbNewLine
        TextBox2.Text += "└ 龍須盔 + 置金蒙面裝 + 冰雪額冠 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "72 戰王鎧甲" & vbTab & "DEF+36" & vbNewLine
        TextBox2.Text += "└ 赤龍盔 + 黃魔戰服 + 狂戰鎧甲 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "72 十字槍 " & vbTab & "ATK+72" & vbNewLine
        TextBox2.Text += "└ 黑羽之仗 + 藍鋼甲 + 青銅凱甲 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "76 雪靈額盔" & vbTab & "DEF+26 SPD+12" & vbNewLine
        TextBox2.Text += "└ 赤龍盔 + 法王之戒 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "78 藍月雙刃" & vbTab & "ATK+35 SPD+43" & vbNewLine
        TextBox2.Text += "└ 寒雪盔 + 西洋劍 + 赤紅刺腕 + 勇者赤冠+  書" & vbNewLine & vbNewLine
        TextBox2.Text += "80 焰藍鎧甲" & vbTab & "DEF+40" & vbNewLine
        TextBox2.Text += "└ 雪靈額盔 + 刺刃鋼腕 + 聖光法杖 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "86 翠月雙刃" & vbTab & "ATK+48 DEF+38" & vbNewLine
        TextBox2.Text += "└ 藍月雙刃 + 刺刃鋼腕 + 暗珠護腕 + 白銀之星 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "88 皇龍雙龍刀" & vbTab & "ATK+50 SPD+38" & vbNewLine
        ' The closing entry ends without a line break, like the last line of TextBox1. Its first
        ' component, 焰藍鎧甲, is an entry of this same list at leading number 80.
        TextBox2.Text += "└ 焰藍鎧甲 + 黃金巨劍 + 闇影戰甲 + 皇羽頭盔 + 弒神鐮刀"
    End Sub
End Class
