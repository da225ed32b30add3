' Fills the form with a fixed reference listing when Button28 is clicked. The handler first
' recolors the whole Button1 to Button33 row so that only Button28 shows red. It then hides
' TextBox3 and TextBox4, clears CheckBox1 and shows TabControl1. Last, it writes the same 46
' entries, in the same ascending order of their leading number, into two text boxes. TextBox1 gets
' a short form (number, name, materials) and TextBox2 a detailed form (number, name, stat changes,
' then a recipe line). All data is hard-coded string literals, so changing the listing means
' editing both text blocks in step.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every click of Button28 and rebuilds all of its output from scratch, so clicking it
    ''' again gives the same result. The steps are recolor buttons, set visibility and check state,
    ''' then fill TextBox1 and TextBox2. The steps share no values, so their order does not change
    ''' the final state.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        ' Every one of Button1 through Button33 is assigned a color here, in no numeric order.
        ' Each button is set black except Button28. A button added to the row must get its own
        ' line here, or it keeps whatever color it had before.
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
        ' Button28 is the only button set to red, so the red button matches the handler that ran.
        Button28.ForeColor = Color.Red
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

        ' TextBox3 and TextBox4 are hidden, while TabControl1 is shown a few lines below. That
        ' leaves TextBox1 and TextBox2 as the text boxes this handler fills.
        TextBox3.Visible = False
        TextBox4.Visible = False
        ' Setting Checked to False raises CheckBox1's CheckedChanged event only when the box was
        ' checked before. Any handler attached to that event therefore runs before the text boxes
        ' below are filled.
        CheckBox1.Checked = False
        TabControl1.Visible = True

        ' Plain assignment, not concatenation, so the earlier contents of TextBox1 are discarded.
        ' Each following line appends one entry as level number, space, name, tab, then
        ' space-separated materials. Each entry ends in two newlines, which leaves a blank line
        ' between entries. The entries are in non-decreasing order of the leading number, from 40
        ' to 86, so a new entry should go after the last one with the same or a lower number.
        TextBox1.Text = "40 黑曜鋼鞋" & vbTab & "鋼 銅" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "42 獸骨鋼鐵劍" & vbTab & "鋼 骨" & vbNewLine & vbNewLine
        ' Short names get a second vbTab so that the materials column lines up with longer names
        ' at the default tab stops. The same doubled tab is used for 鋼槌 and 王冠, and again for
        ' these three names in TextBox2.
        TextBox1.Text = TextBox1.Text & "42 闊斧" & vbTab & vbTab & "鋼 木" & vbNewLine & vbNewLine
        ' The space before the tab belongs to the name literal. Any code that matches names in
        ' this text would have to include that space.
        TextBox1.Text = TextBox1.Text & "42 鋼法冠 " & vbTab & "鋼 寶" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "44 鋼槌" & vbTab & vbTab & "鋼 木" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "44 王冠" & vbTab & vbTab & "鋼 鑽" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "46 水靈護手" & vbTab & "鋼 鐵" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "48 狼牙鐵棒" & vbTab & "鋼 木" & vbNewLine & vbNewLine
        ' Every materials list in TextBox1 begins with 鋼. Some entries, like this one, list it
        ' alone.
        TextBox1.Text = TextBox1.Text & "48 鋼鍊海賊帽" & vbTab & "鋼" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "48 騎士長靴" & vbTab & "鋼" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "50 夜叉鬼刀" & vbTab & "鋼 木" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "50 夜影重槌" & vbTab & "鋼 銅 鐵" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "50 羽織法仗" & vbTab & "鋼 玉 魔" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "52 三刃鋼鐵劍" & vbTab & "鋼 鐵" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "54 邪龍毒刀" & vbTab & "鋼 木" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "56 玄鐵長柄斧" & vbTab & "鋼 鈦" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "56 鋼鐵鎧甲" & vbTab & "鋼" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "58 藍鋼甲 " & vbTab & "鋼" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "58 騎士戰靴" & vbTab & "鋼" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "60 晴空戰鎧" & vbTab & "鋼 皮" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "60 精銳騎士長靴" & vbTab & "鋼" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "60 鋼鐵三叉戟" & vbTab & "鋼 鐵" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "60 守護者之劍" & vbTab & "鋼 銅" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "60 紫魅鬥冠" & vbTab & "鋼 鐵 赤" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "62 長柄鐮刀" & vbTab & "鋼 鐵" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "62 波浪鋼鐵劍" & vbTab & "鋼 鐵" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "62 海藍金兜" & vbTab & "鋼 鐵" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "62 黑鋼戰靴" & vbTab & "鋼 鐵" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "64 勇者赤冠" & vbTab & "鋼 玉" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "64 狂戰鎧甲" & vbTab & "鋼" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "64 迅捷十字槍" & vbTab & "鋼 鐵 鈦" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "66 擊刺西洋劍" & vbTab & "鋼 銅" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "66 鋼鐵羅馬盔" & vbTab & "鋼" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "66 赤侯鎧甲" & vbTab & "鋼 鈦" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "68 海王尖槍" & vbTab & "鋼 鈦" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "68 精銳西洋劍" & vbTab & "鋼 鐵" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "68 黑鋼護甲" & vbTab & "鋼 金" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "70 巨戰長槍" & vbTab & "鋼 鐵 金" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "72 鷹翼護額" & vbTab & "鋼 赤 寶" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "74 刺刃鋼腕" & vbTab & "鋼 鐵" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "76 暗紫鎧甲" & vbTab & "鋼 鐵 鈦" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "78 森羅鎧甲" & vbTab & "鋼 銅 鈦" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "78 空鳴長劍" & vbTab & "鋼 銅" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "80 皇羽頭盔" & vbTab & "鋼 金 鐵" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "82 霸者護腕" & vbTab & "鋼 鐵" & vbNewLine & vbNewLine
        ' The final entry has no trailing newlines, so the text ends right after the last material
        ' instead of after a blank line.
        TextBox1.Text = TextBox1.Text & "86 戰慄狂斧" & vbTab & "鋼 鈦 銅 赤 鋁"

        ' Also a plain assignment, which replaces any earlier TextBox2 contents. Each entry here
        ' takes two lines. The first holds the level, name, a tab and stat changes written as code
        ' plus a signed amount, such as ATK+21 or SPD-3. A single newline leads to a second line
        ' starting with └, which lists the components joined by " + ", and then a blank line
        ' follows. Entries appear in the same order and with the same number and name as in
        ' TextBox1, so the two blocks have to be edited together.
        TextBox2.Text = "40 黑曜鋼鞋" & vbTab & "DEF+20" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 海藍鱗甲 + 銅法冠" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "42 獸骨鋼鐵劍" & vbTab & "ATK+21 SPD+21" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 海藍鎧甲 + 海藍鎧甲 + 狼牙" & vbNewLine & vbNewLine
        ' Stat amounts can be negative, as SPD-3 shows here. Several stats on one line are
        ' separated by single spaces.
        TextBox2.Text = TextBox2.Text & "42 闊斧" & vbTab & vbTab & "ATK+45 SPD-3" & vbNewLine
        ' A component may itself be an entry in this list. For example, 42 闊斧 is built from 獸骨鋼鐵劍,
        ' which is the 42 entry two lines above. When that base entry is renamed, every recipe
        ' line that names it must change too.
        TextBox2.Text = TextBox2.Text & "└ 獸骨鋼鐵劍 + 21木" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "42 鋼法冠 " & vbTab & "DEF+13 MDEF+8" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 海藍鱗甲 + 無暇紅寶石" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "44 鋼槌" & vbTab & vbTab & "ATK+21 DEF+23" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 獸骨鋼鐵劍 + 21木" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "44 王冠" & vbTab & vbTab & "SPD+17 DEF+5" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 獸骨鋼鐵劍 + 高密度鑽石" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "46 水靈護手" & vbTab & "DEF+18 MDEF+5" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 獸骨鋼鐵劍 + 步兵頭盔" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "48 狼牙鐵棒" & vbTab & "ATK+23 DEF+25" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 獸骨鋼鐵劍 + 21木" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "48 鋼鍊海賊帽" & vbTab & "DEF+24" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 獸骨鋼鐵劍 + 獸骨鋼鐵劍" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "48 騎士長靴" & vbTab & "SPD+24" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 獸骨鋼鐵劍 + 獸骨鋼鐵劍" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "50 夜叉鬼刀" & vbTab & "ATK+25 DEF+25" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 獸骨鋼鐵劍 + 21木 + 書" & vbNewLine & vbNewLine
        ' SPD-99 is written as a literal string like every other stat. Nothing here computes or
        ' checks these values.
        TextBox2.Text = TextBox2.Text & "50 夜影重槌" & vbTab & "ATK+55 SPD-99" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 水靈護手 + 青銅皮靴 + 精銳獸人戟" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "50 羽織法仗" & vbTab & "MATK+35 SPD+15" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 海藍鎧甲 + 水玉項鍊 + 魔法粉晶 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "52 三刃鋼鐵劍" & vbTab & "ATK+26 SPD+26" & vbNewLine
        ' Components can point upward in the list as well. 52 三刃鋼鐵劍 uses 王冠, the 44 entry, so
        ' recipe order does not follow list position.
        TextBox2.Text = TextBox2.Text & "└ 王冠 + 獸人戟 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "54 邪龍毒刀" & vbTab & "ATK+28 DEF+26" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 獸骨鋼鐵劍 + 21木 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "56 玄鐵長柄斧" & vbTab & "DEF+37 ATK+19" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 鋼錘 + 戮靈巨劍 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "56 鋼鐵鎧甲" & vbTab & "DEF+28" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 騎士長靴 + 翡翠項鍊 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "58 藍鋼甲 " & vbTab & "DEF+19 MDEF+10" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 騎士長靴 + 翡翠項鍊 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "58 騎士戰靴" & vbTab & "DEF+31 SPD-2" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 騎士長靴 + 翡翠項鍊 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "60 晴空戰鎧" & vbTab & "SPD+20 DEF+10" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 夜叉鬼刀 + 獸人護手 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "60 精銳騎士長靴" & vbTab & "MDEF+20 MATK+10" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 夜叉鬼刀 + 黑玉 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "60 鋼鐵三叉戟" & vbTab & "ATK+60" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 邪龍毒刀 + 天空戰靴" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "60 守護者之劍" & vbTab & "ATK+32 DEF+28" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 邪龍毒刀 + 青銅長柄斧" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "60 紫魅鬥冠" & vbTab & "DEF+18 ATK+12" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 邪龍毒刀 + 天空戰靴 + 赤鐵鎧甲" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "62 長柄鐮刀" & vbTab & "ATK+62" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 鋼鐵鎧甲 + 三叉鐵戟 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "62 波浪鋼鐵劍" & vbTab & "ATK+31 SPD+31" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 鋼鐵鎧甲 + 三叉鐵戟" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "62 海藍金兜" & vbTab & "DEF+22 MDEF+9" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 邪龍毒刀 + 天空戰靴" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "62 黑鋼戰靴" & vbTab & "DEF+33 SPD-2" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 騎士戰靴 + 波浪鐵劍" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "64 勇者赤冠" & vbTab & "ATK+16 SPD+16" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 鋼鐵鎧甲 + 聖珠鱗杖" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "64 狂戰鎧甲" & vbTab & "DEF+28 ATK+4" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 鋼鐵鎧甲 + 聖珠鱗杖 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "64 迅捷十字槍" & vbTab & "SPD+36 ATK+30" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 三刃鋼鐵劍 + 水瓶額冠 + 碧藍頭盔 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "66 擊刺西洋劍" & vbTab & "ATK+34 SPD+32" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 鋼鐵鎧甲 + 璧雪護手 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "66 鋼鐵羅馬盔" & vbTab & "DEF+38 SPD-5" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 鋼鐵鎧甲 + 三叉鐵戟 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "66 赤侯鎧甲" & vbTab & "DEF+25 SPD+8" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 鋼鐵鎧甲 + 天守王冠 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "68 海王尖槍" & vbTab & "ATK+68" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 鋼鐵鎧甲 + 天守王冠 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "68 精銳西洋劍" & vbTab & "ATK+36 SPD+32" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 鋼鐵鎧甲 + 三叉鐵戟 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "68 黑鋼護甲" & vbTab & "DEF+34" & vbNewLine
        ' This recipe line starts directly after └ with no space. Unlike the other recipe lines,
        ' it will show without a gap in the text box.
        TextBox2.Text = TextBox2.Text & "└騎士戰靴 + 昆侖護手 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "70 巨戰長槍" & vbTab & "ATK+78 SPD-8" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 鋼鐵鎧甲 + 三叉鐵戟 + 昆侖護手 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "72 鷹翼護額" & vbTab & "ATK+22 SPD+14" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 守護者之劍 + 金曦護手 + 冰雪額冠 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "74 刺刃鋼腕" & vbTab & "DEF+24 ATK+13" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 勇者赤冠 + 武士鎧甲 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "76 暗紫鎧甲" & vbTab & "DEF+38" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 勇者赤冠 + 西洋劍 + 赤龍盔" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "78 森羅鎧甲" & vbTab & "DEF+33 ATK+6" & vbNewLine
        ' This line joins its last two components with "+" and no spaces. Code that splits recipes
        ' on " + " would treat 翡翠戰甲+書 as a single component.
        TextBox2.Text = TextBox2.Text & "└ 勇者赤冠 + 死神鐮刀 + 翡翠戰甲+書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "78 空鳴長劍" & vbTab & "ATK+45 SPD+33" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 勇者赤冠 + 翡翠戰甲 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "80 皇羽頭盔" & vbTab & "ATK+20 DEF+20" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 刺刃鋼腕 + 黃金戰槍 + 紅鷹皮甲 + 書" & vbNewLine & vbNewLine
        TextBox2.Text = TextBox2.Text & "82 霸者護腕" & vbTab & "DEF+28 ATK+13" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 刺刃鋼腕 + 紅鷹皮甲 + 書" & vbNewLine & vbNewLine
        ' The last entry lists more materials in TextBox1 and more components here than any other
        ' entry, and the recipe line that follows has five parts.
        TextBox2.Text = TextBox2.Text & "86 戰慄狂斧" & vbTab & "ATK+46 DEF+40" & vbNewLine
        ' The last recipe line ends with no newline. TextBox2 therefore ends without the blank
        ' line that separates the earlier entries, the same way TextBox1 does.
        TextBox2.Text = TextBox2.Text & "└ 霸者護腕 + 焰藍鎧甲 + 闇影戰甲 + 狂龍雙刃 + 暗珠護腕"

    End Sub

End Class
