' When Button31 is clicked, this handler highlights that button among a group of item buttons,
' puts the form into its tabbed layout, and fills two text boxes from hard-coded strings. TextBox1
' gets a compact list of level, item name and material characters. TextBox2 gets the same items
' with their stat bonuses and an ingredient line for each. Nothing is read from other form state,
' so every click rebuilds both texts from scratch and repeated clicks give identical output.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '===========================================
    '==========  護小隊合成表-青銅級  ==========
    '===========================================
    Private Sub Button31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button31.Click
        ' All 33 buttons in this block are set black except Button31, which is set red, so only
        ' this handler's own button stands out. Each trailing comment pairs a button with a level
        ' and item name, in the same ascending level order as the text entries below.
        Button1.ForeColor = Color.Black         '40 蒼綠護腕
        Button3.ForeColor = Color.Black         '42 海賊帽
        Button2.ForeColor = Color.Black         '44 三刃銅劍
        Button4.ForeColor = Color.Black         '44 青銅海賊帽
        Button6.ForeColor = Color.Black         '44 青銅皮靴
        Button7.ForeColor = Color.Black         '46 三刃青銅劍
        Button14.ForeColor = Color.Black        '48 荒野鎧甲
        Button9.ForeColor = Color.Black         '50 搏鬥頭盔
        Button11.ForeColor = Color.Black        '52 強化三叉戟
        Button12.ForeColor = Color.Black        '52 青銅長靴
        Button13.ForeColor = Color.Black        '54 青銅三叉戟
        Button19.ForeColor = Color.Black        '54 波浪銅劍
        Button8.ForeColor = Color.Black         '54 青銅長柄斧
        Button23.ForeColor = Color.Black        '54 羅馬銅盔
        Button20.ForeColor = Color.Black        '54 雲煙護手
        Button16.ForeColor = Color.Black        '56 波浪青銅劍
        Button24.ForeColor = Color.Black        '56 壁雪護手
        Button25.ForeColor = Color.Black        '58 青銅鎧甲
        Button21.ForeColor = Color.Black        '60 昏黃金兜
        Button32.ForeColor = Color.Black        '60 翡翠重鞋
        Button17.ForeColor = Color.Black        '62 斷空關刀
        Button28.ForeColor = Color.Black        '64 翡翠戰甲
        ' Red marks the button this handler is wired to; its 66 entry also appears in both text
        ' boxes below.
        Button31.ForeColor = Color.Red          '66 藍晶護腕
        Button15.ForeColor = Color.Black        '68 黃銅獸甲
        Button18.ForeColor = Color.Black        '70 天鵝頭盔
        Button5.ForeColor = Color.Black         '72 青銅長劍
        Button10.ForeColor = Color.Black        '72 鳳凰頭盔
        Button22.ForeColor = Color.Black        '72 青鳥頭盔
        Button26.ForeColor = Color.Black        '74 襲擊銅盔
        Button27.ForeColor = Color.Black        '76 大空戰腕
        Button29.ForeColor = Color.Black        '80 藍光戰腕
        Button30.ForeColor = Color.Black        '80 闇影戰甲
        Button33.ForeColor = Color.Black        '84 暗暝鎧甲

        ' Hiding TextBox3 and TextBox4, unchecking CheckBox1 and showing TabControl1 leave the
        ' form in the same layout whatever was on screen before the click. If CheckBox1 was
        ' checked, setting Checked to False raises its CheckedChanged event.
        TextBox3.Visible = False
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = True

        ' The first entry uses = rather than +=, so whatever TextBox1 held before is discarded;
        ' each later += reassigns the whole Text string. Every entry is a level, a tab,
        ' space-separated material characters and then two newlines, so 40 蒼綠護腕 shows as one line
        ' followed by a blank line.
        TextBox1.Text = "40 蒼綠護腕" & vbTab & "銅 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "42 海賊帽 " & vbTab & "銅" & vbNewLine & vbNewLine
        TextBox1.Text += "44 三刃銅劍" & vbTab & "銅 木" & vbNewLine & vbNewLine
        TextBox1.Text += "44 青銅海賊帽" & vbTab & "銅 骨" & vbNewLine & vbNewLine
        TextBox1.Text += "44 青銅皮靴" & vbTab & "銅 皮" & vbNewLine & vbNewLine
        TextBox1.Text += "46 三刃青銅劍" & vbTab & "銅 木" & vbNewLine & vbNewLine
        TextBox1.Text += "48 荒野鎧甲" & vbTab & "銅 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "50 搏鬥頭盔" & vbTab & "銅 花" & vbNewLine & vbNewLine
        TextBox1.Text += "52 強化三叉戟" & vbTab & "銅 鐵" & vbNewLine & vbNewLine
        TextBox1.Text += "52 青銅長靴" & vbTab & "銅" & vbNewLine & vbNewLine
        TextBox1.Text += "54 青銅三叉戟" & vbTab & "銅" & vbNewLine & vbNewLine
        TextBox1.Text += "54 波浪銅劍" & vbTab & "銅" & vbNewLine & vbNewLine
        TextBox1.Text += "54 青銅長柄斧" & vbTab & "銅 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "54 羅馬銅盔" & vbTab & "銅 花" & vbNewLine & vbNewLine
        TextBox1.Text += "54 雲煙護手" & vbTab & "銅" & vbNewLine & vbNewLine
        TextBox1.Text += "56 波浪青銅劍" & vbTab & "銅" & vbNewLine & vbNewLine
        TextBox1.Text += "56 壁雪護手" & vbTab & "銅" & vbNewLine & vbNewLine
        TextBox1.Text += "58 青銅鎧甲" & vbTab & "銅 花" & vbNewLine & vbNewLine
        TextBox1.Text += "60 昏黃金兜" & vbTab & "銅 鐵" & vbNewLine & vbNewLine
        TextBox1.Text += "60 翡翠重鞋" & vbTab & "銅 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "62 斷空關刀" & vbTab & "銅 鋼 鐵" & vbNewLine & vbNewLine
        TextBox1.Text += "64 翡翠戰甲" & vbTab & "銅 鋼 鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "66 藍晶護腕" & vbTab & "銅 晶" & vbNewLine & vbNewLine
        TextBox1.Text += "68 黃銅獸甲" & vbTab & "銅 鐵 骨" & vbNewLine & vbNewLine
        TextBox1.Text += "70 天鵝頭盔" & vbTab & "銅 白" & vbNewLine & vbNewLine
        TextBox1.Text += "72 青銅長劍" & vbTab & "銅" & vbNewLine & vbNewLine
        TextBox1.Text += "72 鳳凰頭盔" & vbTab & "銅 金 鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "72 青鳥頭盔" & vbTab & "銅 金 鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "74 襲擊銅盔" & vbTab & "銅 赤" & vbNewLine & vbNewLine
        TextBox1.Text += "76 大空戰腕" & vbTab & "銅 鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "80 藍光戰腕" & vbTab & "銅 鐵 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "80 闇影戰甲" & vbTab & "銅 鐵 鋼" & vbNewLine & vbNewLine
        ' Material lists range from one character (42 海賊帽) to four (this 84 entry and the 88 one
        ' after it), so the text after the tab has no fixed number of columns.
        TextBox1.Text += "84 暗暝鎧甲" & vbTab & "銅 鐵 石 鈦" & vbNewLine & vbNewLine
        ' The 88 entry ends without newlines, so the box text stops on this line with no trailing
        ' blank line; unlike the 40 to 84 entries, it has no button recolored above.
        TextBox1.Text += "88 銀狼鬥服" & vbTab & "銅 鋼 尼 骨"


        ' TextBox2 is also cleared by its first = and then appended to, but each entry spans two
        ' lines. The first holds the level, item name and stat bonuses after a tab; the second
        ' starts with └ and joins ingredients with " + ", followed by a blank line. For 40 蒼綠護腕
        ' that gives "DEF+15 ATK+5" and then "└ 銅法冠 + 海藍鱗甲".
        TextBox2.Text = "40 蒼綠護腕" & vbTab & "DEF+15 ATK+5" & vbNewLine
        TextBox2.Text += "└ 銅法冠 + 海藍鱗甲" & vbNewLine & vbNewLine
        TextBox2.Text += "42 海賊帽 " & vbTab & "DEF+16 ATK+5" & vbNewLine
        TextBox2.Text += "└ 銅法冠 + 銅法冠" & vbNewLine & vbNewLine
        TextBox2.Text += "44 三刃銅劍" & vbTab & "ATK+22 SPD+22" & vbNewLine
        TextBox2.Text += "└ 海賊帽 + 21木" & vbNewLine & vbNewLine
        TextBox2.Text += "44 青銅海賊帽" & vbTab & "DEF+17 SPD+5" & vbNewLine
        TextBox2.Text += "└ 蒼綠護腕 + 狼牙" & vbNewLine & vbNewLine
        TextBox2.Text += "44 青銅皮靴" & vbTab & "SPD+15 DEF+7" & vbNewLine
        TextBox2.Text += "└ 銅法冠 + 風魔手套" & vbNewLine & vbNewLine
        TextBox2.Text += "46 三刃青銅劍" & vbTab & "ATK+23 SPD+23" & vbNewLine
        TextBox2.Text += "└ 海賊帽 + 21木" & vbNewLine & vbNewLine
        TextBox2.Text += "48 荒野鎧甲" & vbTab & "DEF+14 ATK+10" & vbNewLine
        TextBox2.Text += "└ 海賊帽 + 獸骨鋼鐵劍" & vbNewLine & vbNewLine
        TextBox2.Text += "50 搏鬥頭盔" & vbTab & "DEF+17 ATK+8" & vbNewLine
        TextBox2.Text += "└ 海賊帽 + 巫師手套" & vbNewLine & vbNewLine
        ' From this entry on, many ingredient lines end in 書, and some list three or four parts;
        ' the text is shown exactly as written, with no check that the named ingredients match
        ' entries elsewhere.
        TextBox2.Text += "52 強化三叉戟" & vbTab & "ATK+52" & vbNewLine
        TextBox2.Text += "└ 青銅皮靴 + 獸人戟 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "52 青銅長靴" & vbTab & "SPD+20 DEF+6" & vbNewLine
        TextBox2.Text += "└ 青銅皮靴 + 紅玉項鍊 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "54 青銅三叉戟" & vbTab & "ATK+54" & vbNewLine
        TextBox2.Text += "└ 青銅皮靴 + 紅玉項鍊 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "54 波浪銅劍" & vbTab & "ATK+27 SPD+27" & vbNewLine
        TextBox2.Text += "└ 青銅皮靴 + 紅玉項鍊 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "54 青銅長柄斧" & vbTab & "ATK+35 DEF+19" & vbNewLine
        TextBox2.Text += "└ 青銅皮靴 + 獸骨鋼鐵劍 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "54 羅馬銅盔" & vbTab & "DEF+18 MDEF+9" & vbNewLine
        TextBox2.Text += "└ 青銅皮靴 + 大魔手套 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "54 雲煙護手" & vbTab & "SPD+15 DEF+12" & vbNewLine
        TextBox2.Text += "└ 青銅皮靴 + 紅玉項鍊 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "56 波浪青銅劍" & vbTab & "ATK+28 SPD+28" & vbNewLine
        TextBox2.Text += "└ 青銅皮靴 + 紅玉項鍊 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "56 壁雪護手" & vbTab & "MATK+15 MDEF+13" & vbNewLine
        TextBox2.Text += "└ 青銅皮靴 + 紅玉項鍊 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "58 青銅鎧甲" & vbTab & "DEF+24 SPD+5" & vbNewLine
        TextBox2.Text += "└ 青銅皮靴 + 大魔手套 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "60 昏黃金兜" & vbTab & "DEF+20 ATK+10" & vbNewLine
        TextBox2.Text += "└ 三叉青銅戟 + 天空戰靴" & vbNewLine & vbNewLine
        ' Stat values can be negative, as SPD-5 here; the sign is just part of the literal text.
        TextBox2.Text += "60 翡翠重鞋" & vbTab & "DEF+35 SPD-5" & vbNewLine
        TextBox2.Text += "└ 壁雪護手 + 鋼鐵鎧甲" & vbNewLine & vbNewLine
        TextBox2.Text += "62 斷空關刀" & vbTab & "ATK+50 DEF+12" & vbNewLine
        TextBox2.Text += "└ 搏鬥頭盔 + 夜影重錘 + 獸人王戟 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "64 翡翠戰甲" & vbTab & "DEF+37 SPD-5" & vbNewLine
        TextBox2.Text += "└ 璧雪護手 + 天守王冠 + 鋼鐵鎧甲 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "66 藍晶護腕" & vbTab & "DEF+33" & vbNewLine
        TextBox2.Text += "└ 斷空關刀 + 黑蛇耳環" & vbNewLine & vbNewLine
        TextBox2.Text += "68 黃銅獸甲" & vbTab & "DEF+34" & vbNewLine
        TextBox2.Text += "└ 銅人戒 + 淺藍戰斧 + 蒙面盔甲 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "70 天鵝頭盔" & vbTab & "SPD+27 DEF+8" & vbNewLine
        TextBox2.Text += "└ 翡翠戰靴 + 秘銀護手 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "72 青銅長劍" & vbTab & "ATK+37 SPD+35" & vbNewLine
        TextBox2.Text += "└ 銅人戒指 + 銅人戒指 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "72 鳳凰頭盔" & vbTab & "DEF+27 MATK+9" & vbNewLine
        TextBox2.Text += "└ 翡翠戰甲 + 混沌護手 + 未來戰靴 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "72 青鳥頭盔" & vbTab & "DEF+27 SPD+9" & vbNewLine
        TextBox2.Text += "└ 翡翠戰甲 + 未來戰靴 + 混沌護手 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "74 襲擊銅盔" & vbTab & "DEF+27 ATK+10" & vbNewLine
        TextBox2.Text += "└ 斷空關刀 + 羅馬戰盔 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "76 大空戰腕" & vbTab & "ATK+20 DEF+18" & vbNewLine
        TextBox2.Text += "└ 青銅長劍 + 藍鋼刺腕" & vbNewLine & vbNewLine
        TextBox2.Text += "80 藍光戰腕" & vbTab & "DEF+30 ATK+10" & vbNewLine
        TextBox2.Text += "└ 青銅長劍 + 血珠護腕 + 黑鋼護甲" & vbNewLine & vbNewLine
        TextBox2.Text += "80 闇影戰甲" & vbTab & "DEF+28 ATK+12" & vbNewLine
        TextBox2.Text += "└ 青銅長劍 + 血珠護腕 + 黑鋼護甲" & vbNewLine & vbNewLine
        TextBox2.Text += "84 暗暝鎧甲" & vbTab & "DEF+42" & vbNewLine
        TextBox2.Text += "└ 大空戰腕 + 全身鎧甲 + 黑曜之鎧 + 雪靈額盔 + 書" & vbNewLine & vbNewLine
        TextBox2.Text += "88 銀狼鬥服" & vbTab & "SPD+28 ATK+16" & vbNewLine
        ' Like the 88 entry in TextBox1, this last ingredient line has no trailing newline, so
        ' both boxes end on text rather than on a blank line.
        TextBox2.Text += "└ 太空戰腕 + 刺刃鋼腕 + 天藍皮鞋 + 貓爪鞋 + 書"
    End Sub

End Class
