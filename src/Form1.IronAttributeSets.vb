' Shows reference text in the form's text areas, with one click handler per view. Each handler
' turns every numbered button's text black and its own button red, so the red one marks the active
' view. Each then sets which panel is visible: TabControl1 for the listing in TextBox1 and
' TextBox2, or TextBox3 for a plain text view. It then rebuilds that panel's text from literals,
' starting with "=" and adding to it with "&=". The views share only these controls, so a handler
' must set the visibility of every panel it affects and cannot rely on the state left by the
' previous click.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the tabbed view with two parallel listings of the same 51 entries. TextBox1 gets one
    ''' line per entry, and TextBox2 gets a header line and a component line per entry. Both are
    ''' built in full on every click, so repeated clicks give the same text and nothing accumulates.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' All 33 buttons, Button1 through Button33, are reset here in a fixed order, and the other
        ' handlers repeat the same list. A button added to the form must be added to every
        ' handler, or it keeps whatever color it last had.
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
        ' The clicked button is set red in the middle of the list rather than last. This is
        ' harmless because no later line touches Button15 again.
        Button15.ForeColor = Color.Red
        Button18.ForeColor = Color.Black
        Button5.ForeColor = Color.Black
        Button10.ForeColor = Color.Black
        Button22.ForeColor = Color.Black
        Button26.ForeColor = Color.Black
        Button27.ForeColor = Color.Black
        Button29.ForeColor = Color.Black
        Button30.ForeColor = Color.Black
        Button33.ForeColor = Color.Black

        ' These four steps are the reverse of the other two handlers' settings. They hide both
        ' text boxes and clear the check box before showing TabControl1, so this view is not left
        ' overlaid by TextBox3 from an earlier click.
        TextBox3.Visible = False
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = True


        ' The plain "=" discards the previous contents, and each later line appends with "&=".
        ' Each entry is a number, a name, a tab, then space-separated tokens, followed by a blank
        ' line. The numbers rise from 38 to 88, and every entry's token list begins with 鐵.
        TextBox1.Text = "38 精銳闊刃槍" & vbTab & "鐵 木" & vbNewLine & vbNewLine
        TextBox1.Text &= "38 新月刀 " & vbTab & "鐵 木" & vbNewLine & vbNewLine
        TextBox1.Text &= "38 獸骨鐵劍" & vbTab & "鐵 骨" & vbNewLine & vbNewLine
        TextBox1.Text &= "38 藍晶頭盔" & vbTab & "鐵 晶" & vbNewLine & vbNewLine
        TextBox1.Text &= "38 鐵法冠 " & vbTab & "鐵 寶" & vbNewLine & vbNewLine
        TextBox1.Text &= "40 獸骨長槍" & vbTab & "鐵 木 骨" & vbNewLine & vbNewLine
        TextBox1.Text &= "40 彎月鋼鐵刀" & vbTab & "鐵 木" & vbNewLine & vbNewLine
        ' The name here is only two characters long, so a second vbTab is added to push the tokens
        ' to the same tab stop as the longer names.
        TextBox1.Text &= "40 鐵槌" & vbTab & vbTab & "鐵 木" & vbNewLine & vbNewLine
        TextBox1.Text &= "40 水晶頭盔" & vbTab & "鐵 晶" & vbNewLine & vbNewLine
        TextBox1.Text &= "40 密銀甲 " & vbTab & "鐵 皮" & vbNewLine & vbNewLine
        TextBox1.Text &= "42 精銳獸骨長槍" & vbTab & "鐵 木 骨" & vbNewLine & vbNewLine
        TextBox1.Text &= "42 阿拉伯彎刀" & vbTab & "鐵 木" & vbNewLine & vbNewLine
        TextBox1.Text &= "42 步兵頭盔" & vbTab & "鐵" & vbNewLine & vbNewLine
        TextBox1.Text &= "42 騎士頭盔" & vbTab & "鐵 白" & vbNewLine & vbNewLine
        TextBox1.Text &= "44 獸人戟 " & vbTab & "鐵 木" & vbNewLine & vbNewLine
        TextBox1.Text &= "44 海賊彎刃刀" & vbTab & "鐵 木" & vbNewLine & vbNewLine
        TextBox1.Text &= "44 遊俠頭盔" & vbTab & "鐵 鋁" & vbNewLine & vbNewLine
        TextBox1.Text &= "46 精銳獸人戟" & vbTab & "鐵 木" & vbNewLine & vbNewLine
        TextBox1.Text &= "46 太初武士刀" & vbTab & "鐵 木" & vbNewLine & vbNewLine
        TextBox1.Text &= "48 獸人戰戟" & vbTab & "鐵 木" & vbNewLine & vbNewLine
        TextBox1.Text &= "48 蒼月之刀" & vbTab & "鐵 木" & vbNewLine & vbNewLine
        TextBox1.Text &= "48 三刃鐵劍" & vbTab & "鐵 木" & vbNewLine & vbNewLine
        TextBox1.Text &= "48 鋼鐵護手" & vbTab & "鐵 花" & vbNewLine & vbNewLine
        TextBox1.Text &= "50 獸人王戟" & vbTab & "鐵 木" & vbNewLine & vbNewLine
        TextBox1.Text &= "52 碧藍頭盔" & vbTab & "鐵 鈦" & vbNewLine & vbNewLine
        TextBox1.Text &= "54 天空戰靴" & vbTab & "鐵" & vbNewLine & vbNewLine
        TextBox1.Text &= "56 三叉鐵戟" & vbTab & "鐵" & vbNewLine & vbNewLine
        TextBox1.Text &= "56 鎖子甲 " & vbTab & "鐵 皮" & vbNewLine & vbNewLine
        TextBox1.Text &= "58 波浪鐵劍" & vbTab & "鐵" & vbNewLine & vbNewLine
        TextBox1.Text &= "58 制式羅馬盔" & vbTab & "鐵 花" & vbNewLine & vbNewLine
        TextBox1.Text &= "58 紅鷹護手" & vbTab & "鐵" & vbNewLine & vbNewLine
        TextBox1.Text &= "58 重裝甲 " & vbTab & "鐵 皮" & vbNewLine & vbNewLine
        TextBox1.Text &= "60 淺藍戰斧" & vbTab & "鐵 鋼" & vbNewLine & vbNewLine
        TextBox1.Text &= "62 武士鎧甲" & vbTab & "鐵 銅" & vbNewLine & vbNewLine
        TextBox1.Text &= "64 西洋劍 " & vbTab & "鐵 銅" & vbNewLine & vbNewLine
        TextBox1.Text &= "66 巨刃劍 " & vbTab & "鐵 赤 鋼" & vbNewLine & vbNewLine
        TextBox1.Text &= "68 血珠護腕" & vbTab & "鐵 鋼" & vbNewLine & vbNewLine
        TextBox1.Text &= "68 闇月關刀" & vbTab & "鐵 木 鋼" & vbNewLine & vbNewLine
        TextBox1.Text &= "70 白金皮甲" & vbTab & "鐵 白 皮" & vbNewLine & vbNewLine
        TextBox1.Text &= "70 冰雪巨劍" & vbTab & "鐵 鋼 銅" & vbNewLine & vbNewLine
        TextBox1.Text &= "72 蔚藍皮甲" & vbTab & "鐵 皮" & vbNewLine & vbNewLine
        TextBox1.Text &= "72 防禦勳章" & vbTab & "鐵 銀" & vbNewLine & vbNewLine
        TextBox1.Text &= "74 紅鷹皮甲" & vbTab & "鐵 皮" & vbNewLine & vbNewLine
        TextBox1.Text &= "74 攻擊勳章" & vbTab & "鐵 銀" & vbNewLine & vbNewLine
        TextBox1.Text &= "76 全身鎧甲" & vbTab & "鐵 皮" & vbNewLine & vbNewLine
        TextBox1.Text &= "76 榮譽勳章" & vbTab & "鐵 銀" & vbNewLine & vbNewLine
        TextBox1.Text &= "78 精神勳章" & vbTab & "鐵 銀" & vbNewLine & vbNewLine
        TextBox1.Text &= "80 神聖勳章" & vbTab & "鐵 銀" & vbNewLine & vbNewLine
        TextBox1.Text &= "80 狂者之怒" & vbTab & "鐵 金 赤" & vbNewLine & vbNewLine
        TextBox1.Text &= "84 蒼龍護腕" & vbTab & "鐵 鈦 骨" & vbNewLine & vbNewLine
        ' The final entry has no trailing newlines, so the box does not end with an empty line.
        TextBox1.Text &= "88 斬龍刀 " & vbTab & "鐵 赤 鋼 鈦 骨"

        ' TextBox2 lists the same entries in the same order as TextBox1, so the two boxes line up
        ' entry for entry. Each entry uses two lines: the number, name and stat text after a tab,
        ' then an indented line.
        TextBox2.Text = "38 精銳闊刃槍" & vbTab & "ATK+38" & vbNewLine
        ' The line starting with └ names the parts of the entry above it, joined by " + ". Only
        ' one vbNewLine ends the header line, so the header and its └ line stay together, and the
        ' doubled newline separates one entry from the next.
        TextBox2.Text &= "└ 獸骨鐵劍 + 18木" & vbNewLine & vbNewLine
        TextBox2.Text &= "38 新月刀 " & vbTab & "ATK+19 DEF+19" & vbNewLine
        TextBox2.Text &= "└ 獸骨鐵劍 + 18木" & vbNewLine & vbNewLine
        TextBox2.Text &= "38 獸骨鐵劍" & vbTab & "ATK+19 SPD+19" & vbNewLine
        TextBox2.Text &= "└ 鐵麻鞋 + 鐵麻鞋 + 狼牙" & vbNewLine & vbNewLine
        TextBox2.Text &= "38 藍晶頭盔" & vbTab & "DEF+19" & vbNewLine
        TextBox2.Text &= "└ 獸骨鐵劍 + 18水晶" & vbNewLine & vbNewLine
        TextBox2.Text &= "38 鐵法冠 " & vbTab & "MDEF+21 SPD-2" & vbNewLine
        TextBox2.Text &= "└ 鐵麻鞋 + 無暇藍寶石" & vbNewLine & vbNewLine
        TextBox2.Text &= "40 獸骨長槍" & vbTab & "ATK+40" & vbNewLine
        TextBox2.Text &= "└ 鐵麻鞋 + 鐵麻鞋 + 狼牙 + 21木" & vbNewLine & vbNewLine
        TextBox2.Text &= "40 彎月鋼鐵刀" & vbTab & "ATK+20 DEF+20" & vbNewLine
        TextBox2.Text &= "└ 獸骨鐵劍 + 18木" & vbNewLine & vbNewLine
        ' A second tab is used here for the same reason as in TextBox1, because the short name
        ' would otherwise leave the stat text one tab stop to the left.
        TextBox2.Text &= "40 鐵槌" & vbTab & vbTab & "ATK+19 DEF+21" & vbNewLine
        TextBox2.Text &= "└ 獸骨鐵劍 + 18木" & vbNewLine & vbNewLine
        TextBox2.Text &= "40 水晶頭盔" & vbTab & "MATK+15 MDEF+5" & vbNewLine
        TextBox2.Text &= "└ 獸骨鐵劍 + 18水晶" & vbNewLine & vbNewLine
        TextBox2.Text &= "40 密銀甲 " & vbTab & "ATK+12 MDEF+8" & vbNewLine
        TextBox2.Text &= "└ 鐵麻鞋 + 風魔手套 + 鐵麻鞋" & vbNewLine & vbNewLine
        TextBox2.Text &= "42 精銳獸骨長槍" & vbTab & "ATK+42" & vbNewLine
        TextBox2.Text &= "└ 鐵麻鞋 + 鐵麻鞋 + 狼牙 + 21木" & vbNewLine & vbNewLine
        TextBox2.Text &= "42 阿拉伯彎刀" & vbTab & "ATK+21 DEF+21" & vbNewLine
        TextBox2.Text &= "└ 獸骨鐵劍 + 19木" & vbNewLine & vbNewLine
        TextBox2.Text &= "42 步兵頭盔" & vbTab & "DEF+23 SPD-2" & vbNewLine
        TextBox2.Text &= "└ 獸骨鐵劍 + 海藍鱗甲" & vbNewLine & vbNewLine
        TextBox2.Text &= "42 騎士頭盔" & vbTab & "DEF+16 SPD+5" & vbNewLine
        TextBox2.Text &= "└ 獸骨鐵劍 + 18白銀" & vbNewLine & vbNewLine
        TextBox2.Text &= "44 獸人戟 " & vbTab & "ATK+44" & vbNewLine
        TextBox2.Text &= "└ 步兵頭盔 + 21木" & vbNewLine & vbNewLine
        TextBox2.Text &= "44 海賊彎刃刀" & vbTab & "ATK+22 DEF+22" & vbNewLine
        TextBox2.Text &= "└ 步兵頭盔 + 21木" & vbNewLine & vbNewLine
        TextBox2.Text &= "44 遊俠頭盔" & vbTab & "SPD+16 MDEF+6" & vbNewLine
        TextBox2.Text &= "└ 密銀甲 + 青雲角盔" & vbNewLine & vbNewLine
        TextBox2.Text &= "46 精銳獸人戟" & vbTab & "ATK+46" & vbNewLine
        TextBox2.Text &= "└ 步兵頭盔 + 21木" & vbNewLine & vbNewLine
        TextBox2.Text &= "46 太初武士刀" & vbTab & "ATK+23 DEF+23" & vbNewLine
        TextBox2.Text &= "└ 步兵頭盔 + 21木" & vbNewLine & vbNewLine
        TextBox2.Text &= "48 獸人戰戟" & vbTab & "ATK+48" & vbNewLine
        TextBox2.Text &= "└ 步兵頭盔 + 21木" & vbNewLine & vbNewLine
        TextBox2.Text &= "48 蒼月之刀" & vbTab & "ATK+24 DEF+24" & vbNewLine
        TextBox2.Text &= "└ 步兵頭盔 + 21木" & vbNewLine & vbNewLine
        TextBox2.Text &= "48 三刃鐵劍" & vbTab & "ATK+24 SPD+24" & vbNewLine
        TextBox2.Text &= "└ 步兵頭盔 + 21木" & vbNewLine & vbNewLine
        TextBox2.Text &= "48 鋼鐵護手" & vbTab & "DEF+25 SPD-1" & vbNewLine
        TextBox2.Text &= "└ 步兵頭盔 + 金絲旗袍" & vbNewLine & vbNewLine
        TextBox2.Text &= "50 獸人王戟" & vbTab & "ATK+50" & vbNewLine
        TextBox2.Text &= "└ 步兵頭盔 + 21木 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "52 碧藍頭盔" & vbTab & "ATK+18 DEF+8" & vbNewLine
        TextBox2.Text &= "└ 獸人戟 + 戮靈巨劍" & vbNewLine & vbNewLine
        TextBox2.Text &= "54 天空戰靴" & vbTab & "MATK+20 MDEF+7" & vbNewLine
        TextBox2.Text &= "└ 鋼鐵護手 + 黑玉 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "56 三叉鐵戟" & vbTab & "ATK+56" & vbNewLine
        TextBox2.Text &= "└ 獸人王戟 + 黑玉" & vbNewLine & vbNewLine
        TextBox2.Text &= "56 鎖子甲 " & vbTab & "DEF+28" & vbNewLine
        TextBox2.Text &= "└ 精銳獸人戟 + 紅蓮靴 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "58 波浪鐵劍" & vbTab & "ATK+29 SPD+29" & vbNewLine
        TextBox2.Text &= "└ 獸人王戟 + 黑玉" & vbNewLine & vbNewLine
        TextBox2.Text &= "58 制式羅馬盔" & vbTab & "DEF+29" & vbNewLine
        TextBox2.Text &= "└ 獸人王戟 + 靈能手套 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "58 紅鷹護手" & vbTab & "DEF+22 SPD+7" & vbNewLine
        TextBox2.Text &= "└ 獸人王戟 + 黑玉" & vbNewLine & vbNewLine
        TextBox2.Text &= "58 重裝甲 " & vbTab & "DEF+33 SPD-4" & vbNewLine
        TextBox2.Text &= "└ 精銳獸人戟 + 紅蓮靴 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "60 淺藍戰斧" & vbTab & "ATK+65 SPD-5" & vbNewLine
        TextBox2.Text &= "└ 波浪鐵劍 + 藍鋼甲" & vbNewLine & vbNewLine
        TextBox2.Text &= "62 武士鎧甲" & vbTab & "DEF+24 ATK+7" & vbNewLine
        TextBox2.Text &= "└ 天空戰靴 + 青銅三叉戟" & vbNewLine & vbNewLine
        TextBox2.Text &= "64 西洋劍 " & vbTab & "ATK+32 SPD+32" & vbNewLine
        TextBox2.Text &= "└ 三叉鐵戟 + 璧雪護手 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "66 巨刃劍 " & vbTab & "ATK+44 DEF+22" & vbNewLine
        TextBox2.Text &= "└ 天空戰靴 + 赤鐵鎧甲 + 邪龍毒刀 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "68 血珠護腕" & vbTab & "DEF+32 SPD+2" & vbNewLine
        TextBox2.Text &= "└ 波浪鐵劍 + 藍鋼甲 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "68 闇月關刀" & vbTab & "ATK+52 DEF+16" & vbNewLine
        TextBox2.Text &= "└ 紅鷹護手 + 俏皮木屐 + 玄鐵長柄斧 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "70 白金皮甲" & vbTab & "DEF+35 " & vbNewLine
        TextBox2.Text &= "└ 紅鷹護手 + 秘銀護腕 + 幽水長靴 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "70 冰雪巨劍" & vbTab & "ATK+40 DEF+30" & vbNewLine
        TextBox2.Text &= "└ 紅膺護手 + 騎士戰靴 + 青銅鎧甲 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "72 蔚藍皮甲" & vbTab & "DEF+28 SPD+8" & vbNewLine
        TextBox2.Text &= "└ 武士鎧甲 + 兔絨服 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "72 防禦勳章" & vbTab & "DEF+36" & vbNewLine
        TextBox2.Text &= "└ 白金皮甲 + 寶珠額鏈 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "74 紅鷹皮甲" & vbTab & "MATK+10 SPD+27" & vbNewLine
        TextBox2.Text &= "└ 武士鎧甲 + 兔絨服 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "74 攻擊勳章" & vbTab & "ATK+37" & vbNewLine
        TextBox2.Text &= "└ 白金皮甲 + 寶珠額鏈 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "76 全身鎧甲" & vbTab & "MDEF+9 DEF+29" & vbNewLine
        TextBox2.Text &= "└ 武士鎧甲 + 兔絨服 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "76 榮譽勳章" & vbTab & "ATK+30 MaxHp+80" & vbNewLine
        TextBox2.Text &= "└ 白金皮甲 + 寶珠額鏈 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "78 精神勳章" & vbTab & "MATK+30 MaxSp+90" & vbNewLine
        TextBox2.Text &= "└ 白金皮甲 + 寶珠額鏈 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "80 神聖勳章" & vbTab & "DEF+20 MDEF+20" & vbNewLine
        TextBox2.Text &= "└ 白金皮甲 + 寶珠額鏈 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "80 狂者之怒" & vbTab & "ATK+25 SPD+15" & vbNewLine
        TextBox2.Text &= "└ 血珠護腕 + 未來鎧甲 + 赤焰大刀 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "84 蒼龍護腕" & vbTab & "DEF+25 ATK+17" & vbNewLine
        TextBox2.Text &= "└ 全身鎧甲 + 雪靈額盔 + 貓爪鞋 + 書" & vbNewLine & vbNewLine
        TextBox2.Text &= "88 斬龍刀 " & vbTab & "ATK+56 DEF32" & vbNewLine
        ' The last component line has no trailing newline, in the same way as the end of TextBox1.
        TextBox2.Text &= "└ 神聖徽章 + 狂龍雙刃 + 皇羽頭盔 + 焰藍鎧甲 + 弒神鐮刀"


    End Sub


    ''' <summary>
    ''' Shows a grouped list in TextBox3 instead of the tabbed view. Each group is a heading line
    ''' followed by entries and then a blank line.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
        Button30.ForeColor = Color.Black
        Button33.ForeColor = Color.Red

        ' Hiding TabControl1 before showing TextBox3 reverses what Button15 does. This lets the
        ' two views share the same area of the form without both being visible.
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = False
        TextBox3.Visible = True
        ' The "=" resets the text to the first heading, and everything after it is appended.
        TextBox3.Text = "2013-04-12 更新：" & vbNewLine


        ' Full-width spaces pad each name so the bracketed tags line up. A four-character name
        ' such as 金龍大刀 gets two padding spaces, and the three-character 斬龍刀 at the end gets three,
        ' so both fill six full-width cells.
        TextBox3.Text &= "36 金龍大刀　　【主屬：金】" & vbNewLine
        TextBox3.Text &= "78 寂靜之服　　【主屬：毛】" & vbNewLine
        TextBox3.Text &= "82 禁靈法杖　　【主屬：？】" & vbNewLine
        TextBox3.Text &= "88 紫閻戰袍　　【主屬：皮】" & vbNewLine
        ' The doubled newline closes this group and leaves a blank line before the next heading.
        TextBox3.Text &= "88 魔影鐮刀　　【主屬：骨】" & vbNewLine & vbNewLine

        TextBox3.Text &= "2012-10-19 更新：" & vbNewLine
        TextBox3.Text &= "28 焰紅戒指　　【主屬：寶】" & vbNewLine
        TextBox3.Text &= "34 綠珀項鍊　　【主屬：雪】" & vbNewLine
        TextBox3.Text &= "38 湛藍耳環　　【主屬：石】" & vbNewLine
        TextBox3.Text &= "80 晴焰關刀　　【主屬：赤】" & vbNewLine & vbNewLine

        TextBox3.Text &= "2012-10-06 更新：" & vbNewLine
        TextBox3.Text &= "64 藍月之鎧　　【主屬：石】" & vbNewLine
        TextBox3.Text &= "74 襲擊銅盔　　【主屬：銅】" & vbNewLine
        TextBox3.Text &= "76 災禍之星　　【主屬：寶】" & vbNewLine
        ' The closing entry has no newline, so the text ends on its last group's final line.
        TextBox3.Text &= "88 斬龍刀　　　【主屬：鐵】"


    End Sub

    ''' <summary>
    ''' Shows a two-column table in TextBox3, using the same visibility settings as Button33 but
    ''' different text.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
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
        Button29.ForeColor = Color.Red
        Button30.ForeColor = Color.Black
        Button33.ForeColor = Color.Black

        ' The same panel settings as Button33 are repeated in full here, because this view may be
        ' opened straight after the tabbed view.
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = False
        TextBox3.Visible = True
        ' Each line holds two "name - token" pairs separated by a vbTab, so the right-hand pair
        ' starts at the next tab stop after the left-hand one.
        TextBox3.Text = "水衣服 - 皮" & vbTab & "風法杖 - 鋁" & vbNewLine
        TextBox3.Text &= "水帽子 - 鐵" & vbTab & "風帽子 - 葉" & vbNewLine
        TextBox3.Text &= "水法仗 - 寶石" & vbTab & "風護手 - 草" & vbNewLine
        TextBox3.Text &= "水護手 - 水晶" & vbTab & "風衣服 - 草" & vbNewLine
        TextBox3.Text &= "水鞋子 - 鋼" & vbTab & "風鞋子 - 葉" & vbNewLine
        ' The doubled newline splits the table into two blocks of six rows each.
        TextBox3.Text &= "水戰刀 - 鋼" & vbTab & "風系刀 - 銅" & vbNewLine & vbNewLine

        TextBox3.Text &= "火帽子 - 赤鐵" & vbTab & "地帽子 - 錫" & vbNewLine
        TextBox3.Text &= "火衣服 - 花" & vbTab & "地衣服 - 水" & vbNewLine
        TextBox3.Text &= "火護手 - 皮" & vbTab & "地護手 - 銅" & vbNewLine
        TextBox3.Text &= "火法杖 - 玉" & vbTab & "地戰刀 - 金" & vbNewLine
        TextBox3.Text &= "火鞋子 - 花" & vbTab & "地鞋子 - 皮" & vbNewLine
        ' The last row has no trailing newline, matching how the other views end their text.
        TextBox3.Text &= "火戰槍 - 赤鐵" & vbTab & "地法杖 - 銅"

    End Sub
End Class
