' Two click handlers swap the form into a listing view: each paints its own button red and every
' other listed button black, hides TextBox3 and TextBox4, unchecks CheckBox1, shows TabControl1,
' and then overwrites TextBox1 and TextBox2 with a fixed catalogue. TextBox1 gets a short list of
' each entry's number, name and material characters. TextBox2 gets a two-line card per entry:
' stats, then a "└" line of ingredients joined by " + ". Both boxes list the same entries in the
' same order, sorted ascending by leading number, so the two views can be read side by side.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the catalogue in which every TextBox1 line lists 金 as its first material: 28 entries,
    ''' numbered 36 to 80, in both boxes.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        ' The red-or-black ForeColor of these 33 buttons is the only selection marker. Every
        ' sibling handler has to reset the full set, or two buttons would stay red at once. If a
        ' button is added, it must be added to this block in every handler.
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
        ' Only the clicked button is marked red, and its line sits inside the reset block. Moving
        ' it above the block would still work only as long as the block never touches Button20.
        Button20.ForeColor = Color.Red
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
        Button33.ForeColor = Color.Black
        ' The same view-reset happens in both handlers. TextBox3 and TextBox4 are hidden,
        ' CheckBox1 is cleared, and TabControl1 is shown, presumably to undo whatever another mode
        ' left visible.
        TextBox3.Visible = False
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = True


        ' The first assignment uses = rather than +=, so it discards whatever text the previous
        ' button left. Each entry is "number name", a tab, then space-separated material
        ' characters, followed by two newlines. For example, the first entry yields "36 金龍大刀<tab>金
        ' 鐵" and then a blank line.
        TextBox1.Text = "36 金龍大刀" & vbTab & "金 鐵" & vbNewLine & vbNewLine
        TextBox1.Text += "40 黃金頭盔" & vbTab & "金 鐵 晶" & vbNewLine & vbNewLine
        TextBox1.Text += "44 黃金權杖" & vbTab & "金" & vbNewLine & vbNewLine
        TextBox1.Text += "46 天草王冠" & vbTab & "金 草" & vbNewLine & vbNewLine
        TextBox1.Text += "48 金曜武兜" & vbTab & "金 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "50 日升之冠" & vbTab & "金 鑽" & vbNewLine & vbNewLine
        TextBox1.Text += "50 金質海賊帽" & vbTab & "金" & vbNewLine & vbNewLine
        TextBox1.Text += "52 巨力金斧" & vbTab & "金 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "52 金臂護手" & vbTab & "金" & vbNewLine & vbNewLine
        TextBox1.Text += "54 完美頭巾" & vbTab & "金 花 草" & vbNewLine & vbNewLine
        TextBox1.Text += "56 金質脛鎧" & vbTab & "金 鐵" & vbNewLine & vbNewLine
        TextBox1.Text += "56 金戰刺腕" & vbTab & "金 皮" & vbNewLine & vbNewLine
        TextBox1.Text += "56 昆侖護手" & vbTab & "金" & vbNewLine & vbNewLine
        TextBox1.Text += "58 黃昏戰戟" & vbTab & "金 鐵 牙" & vbNewLine & vbNewLine
        TextBox1.Text += "60 置金蒙面裝" & vbTab & "金 花" & vbNewLine & vbNewLine
        TextBox1.Text += "60 金絲厚靴" & vbTab & "金 花 草" & vbNewLine & vbNewLine
        TextBox1.Text += "62 未來戰靴" & vbTab & "金 鋼 鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "64 黃魔戰服" & vbTab & "金 鋼" & vbNewLine & vbNewLine
        TextBox1.Text += "64 武士金兜" & vbTab & "金 赤" & vbNewLine & vbNewLine
        TextBox1.Text += "66 螺旋劍 " & vbTab & "金 銅 鐵" & vbNewLine & vbNewLine
        TextBox1.Text += "68 未來鎧甲" & vbTab & "金 鋼 鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "68 黃金雙刃斧" & vbTab & "金 鋼 鐵" & vbNewLine & vbNewLine
        TextBox1.Text += "70 黃金羅馬盔" & vbTab & "金 赤" & vbNewLine & vbNewLine
        TextBox1.Text += "70 紫金戰甲" & vbTab & "金 鋼 鈦" & vbNewLine & vbNewLine
        TextBox1.Text += "70 武鬥輕甲" & vbTab & "金" & vbNewLine & vbNewLine
        TextBox1.Text += "72 黃金戰槍" & vbTab & "金 銅" & vbNewLine & vbNewLine
        TextBox1.Text += "76 金刃劍 " & vbTab & "金 銀" & vbNewLine & vbNewLine
        ' The last entry omits the trailing newlines, so the box does not end with an empty line.
        TextBox1.Text += "80 黃金巨劍" & vbTab & "金 鋼 鐵 鈦"

        ' TextBox2 is also replaced with =. Each card is a header line of number, name, tab and
        ' stat changes, where negative values such as SPD-10 appear as written. The card is
        ' followed by a single newline and then its ingredient line.
        TextBox2.Text = "36 金龍大刀" & vbTab & "ATK+36" & vbNewLine
        ' Ingredient lines begin with "└" and join parts with " + ". This first one starts with a
        ' number fused to a material character ("18金") instead of an item name. Later lines mostly
        ' name whole items, some of which appear earlier in this list, such as 黃金頭盔 feeding 黃金權杖.
        TextBox2.Text += "└  18金 + 鐵麻鞋" & vbNewLine & vbNewLine

        TextBox2.Text += "40 黃金頭盔" & vbTab & "DEF+20 " & vbNewLine
        TextBox2.Text += "└ 18金 + 鐵麻鞋 + 18水晶" & vbNewLine & vbNewLine

        TextBox2.Text += "44 黃金權杖" & vbTab & "DEF+24 MDEF+20" & vbNewLine
        ' This is a recipe that reuses an earlier entry: 黃金頭盔, listed just above, is an ingredient
        ' here. Keeping the list order means such prerequisites are already on screen when the
        ' card that uses them is read.
        TextBox2.Text += "└ 黃金頭盔 + 狼牙" & vbNewLine & vbNewLine

        TextBox2.Text += "46 天草王冠" & vbTab & "SPD+23" & vbNewLine
        TextBox2.Text += "└ 黃金權杖 + 黑緞法袍" & vbNewLine & vbNewLine

        TextBox2.Text += "48 金曜武兜" & vbTab & "DEF+24" & vbNewLine
        TextBox2.Text += "└ 黃金權杖 + 獸骨鋼鐵劍" & vbNewLine & vbNewLine

        TextBox2.Text += "50 日升之冠" & vbTab & "SPD+16 MATK+9" & vbNewLine
        TextBox2.Text += "└ 黃金權杖 + 高密度鑽石 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "50 金質海賊帽" & vbTab & "DEF+13 MDEF+12" & vbNewLine
        TextBox2.Text += "└ 黃金權杖 + 紅玉項鍊" & vbNewLine & vbNewLine

        TextBox2.Text += "52 巨力金斧" & vbTab & "ATK+62 SPD-10" & vbNewLine
        TextBox2.Text += "└ 黃金權杖 + 鋼錘 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "52 金臂護手" & vbTab & "DEF+26" & vbNewLine
        TextBox2.Text += "└ 黃金權杖 + 紅玉項鍊 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "54 完美頭巾" & vbTab & "SPD+19 DEF+8" & vbNewLine
        TextBox2.Text += "└ 黃金權杖 + 水絲旗袍 + 手工禮服 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "56 金質脛鎧" & vbTab & "DEF+28" & vbNewLine
        TextBox2.Text += "└ 黃金權杖 + 獸人戟 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "56 金戰刺腕" & vbTab & "ATK+28" & vbNewLine
        TextBox2.Text += "└ 黃金權杖 + 鋼刺護腕 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "56 昆侖護手" & vbTab & "DEF+21 MDEF+7" & vbNewLine
        TextBox2.Text += "└ 黃金權杖 + 紅玉項鍊 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "58 黃昏戰戟" & vbTab & "ATK+40 DEF+18" & vbNewLine
        TextBox2.Text += "└ 金質海賊帽 + 鋼鐵護手 + 冰龍之爪" & vbNewLine & vbNewLine

        TextBox2.Text += "60 置金蒙面裝" & vbTab & "DEF+17 SPD+13" & vbNewLine
        TextBox2.Text += "└ 昆侖護手 + 青木旗袍" & vbNewLine & vbNewLine

        TextBox2.Text += "60 金絲厚靴" & vbTab & "SPD+19 DEF+11" & vbNewLine
        TextBox2.Text += "└ 藍星護手 + 青木旗袍 + 法絲護腕 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "62 未來戰靴" & vbTab & "DEF+22 ATK+9" & vbNewLine
        TextBox2.Text += "└ 昆侖護手 + 鋼鐵鎧甲 + 天守王冠 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "64 黃魔戰服" & vbTab & "MDEF+20 DEF+12" & vbNewLine
        TextBox2.Text += "└ 昆侖護手 + 鋼鐵鎧甲 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "64 武士金兜" & vbTab & "DEF+24 ATK+8" & vbNewLine
        TextBox2.Text += "└ 昆侖護手 + 赤紅長柄斧 + 書" & vbNewLine & vbNewLine

        ' This header separates its stats with "、" instead of a space, unlike every other card in
        ' this handler. Any code that split these lines on spaces would treat it differently.
        TextBox2.Text += "66 螺旋劍 " & vbTab & "ATK+50、DEF+16" & vbNewLine
        TextBox2.Text += "└ 昆侖護手 + 璧雪護手 + 三叉鐵戟" & vbNewLine & vbNewLine

        TextBox2.Text += "68 未來鎧甲" & vbTab & "DEF+29 ATK+5" & vbNewLine
        TextBox2.Text += "└ 置金蒙面裝 + 精銳騎士長靴 + 黑羽之杖 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "68 黃金雙刃斧" & vbTab & "ATK+71 SPD-3" & vbNewLine
        TextBox2.Text += "└ 藍星戰腕 + 藍鋼甲 + 紅鷹護手 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "70 黃金羅馬盔" & vbTab & "DEF+25 ATK+10" & vbNewLine
        TextBox2.Text += "└ 置金蒙面裝 + 金曦護手 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "70 紫金戰甲" & vbTab & "DEF+41 SPD-6" & vbNewLine
        TextBox2.Text += "└ 藍星戰腕 + 黑鋼戰靴 + 藍鋼刺腕 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "70 武鬥輕甲" & vbTab & "SPD+23 ATK+12" & vbNewLine
        TextBox2.Text += "└ 藍星戰腕 + 冰雪額冠 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "72 黃金戰槍" & vbTab & "ATK+50 DEF+22" & vbNewLine
        TextBox2.Text += "└ 藍星戰腕 + 銅人戒 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "76 金刃劍 " & vbTab & "ATK+46 SPD+30" & vbNewLine
        TextBox2.Text += "└ 未來鎧甲 + 寶珠額鏈 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "80 黃金巨劍" & vbTab & "ATK+45 DEF+35" & vbNewLine
        ' The final card has no trailing newline, matching how TextBox1 ends. It also has the most
        ' ingredients in this handler: four items plus 書.
        TextBox2.Text += "└ 武鬥輕甲 + 精銳西洋劍 + 血珠護腕 + 紫鱗護額 + 書"


    End Sub

    ''' <summary>
    ''' This handler mirrors Button20_Click but for the catalogue whose materials all begin with 錫:
    ''' 18 entries, numbered 42 to 88. The reset, visibility and replace-then-append steps are
    ''' identical.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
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
        ' Here Button21 is the red one, while Button20 is reset to black a few lines earlier. That
        ' reset is what clears the highlight left by the other handler.
        Button21.ForeColor = Color.Red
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
        ' As in the other handler, these view changes happen before the text is filled.
        TextBox3.Visible = False
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = True

        ' This is a fresh = assignment, so none of the previous button's list survives. The
        ' entries follow the same "number name<tab>materials" layout.
        TextBox1.Text = "42 血珠錫杖" & vbTab & "錫 玉" & vbNewLine & vbNewLine
        TextBox1.Text += "42 綠寶法杖" & vbTab & "錫 玉" & vbNewLine & vbNewLine
        TextBox1.Text += "42 藍天法杖" & vbTab & "錫 魔" & vbNewLine & vbNewLine
        TextBox1.Text += "44 紅鱗法杖" & vbTab & "錫 玉 皮" & vbNewLine & vbNewLine
        TextBox1.Text += "46 紫光法杖" & vbTab & "錫 鑽" & vbNewLine & vbNewLine
        TextBox1.Text += "48 天球法杖" & vbTab & "錫 鑽" & vbNewLine & vbNewLine
        TextBox1.Text += "50 白銀法杖" & vbTab & "錫 玉" & vbNewLine & vbNewLine
        TextBox1.Text += "52 紅月錫杖" & vbTab & "錫 寶" & vbNewLine & vbNewLine
        TextBox1.Text += "54 金鬱魔杖" & vbTab & "錫 寶" & vbNewLine & vbNewLine
        TextBox1.Text += "58 血珠翼杖" & vbTab & "錫 寶" & vbNewLine & vbNewLine
        TextBox1.Text += "62 飛鳥之杖" & vbTab & "錫 玉" & vbNewLine & vbNewLine
        TextBox1.Text += "64 冰刺法杖" & vbTab & "錫 鋼 魔" & vbNewLine & vbNewLine
        TextBox1.Text += "66 玄者之杖" & vbTab & "錫 鐵 玉" & vbNewLine & vbNewLine
        TextBox1.Text += "72 聖光法杖" & vbTab & "錫 寶 魔" & vbNewLine & vbNewLine
        TextBox1.Text += "74 耀月法杖" & vbTab & "錫 白 玉" & vbNewLine & vbNewLine
        ' This is the longest material list in either catalogue, with five characters. Because the
        ' tab comes before the materials, they stay after the name column whatever their length.
        TextBox1.Text += "80 月光法杖" & vbTab & "錫 鋼 玉 寶 魔" & vbNewLine & vbNewLine
        TextBox1.Text += "82 禁靈法杖" & vbTab & "錫 銅 玉 魔" & vbNewLine & vbNewLine
        ' The final entry again drops the trailing blank line.
        TextBox1.Text += "88 白寂魔杖" & vbTab & "錫 鋼 寶 魔"

        ' The cards use the same two-line layout as Button20's TextBox2. The first two cards share
        ' an identical ingredient line, so only the header distinguishes them.
        TextBox2.Text = "42 血珠錫杖" & vbTab & "MATK+23 MDEF+19" & vbNewLine
        TextBox2.Text += "└ 森靈法杖 + 水玉項鍊" & vbNewLine & vbNewLine

        TextBox2.Text += "42 綠寶法杖" & vbTab & "MATK+26 SPD+16" & vbNewLine
        TextBox2.Text += "└ 森靈法杖 + 水玉項鍊" & vbNewLine & vbNewLine

        TextBox2.Text += "42 藍天法杖" & vbTab & "MDEF+42" & vbNewLine
        ' 森靈法杖 appears twice in this ingredient line; repeated items are written out in full
        ' rather than with a count.
        TextBox2.Text += "└ 森靈法杖 + 魔玉石 + 森靈法杖" & vbNewLine & vbNewLine

        TextBox2.Text += "44 紅鱗法杖" & vbTab & "MATK+26 ATK+18" & vbNewLine
        TextBox2.Text += "└ 森靈法杖 + 水玉項鍊 + 風魔手套" & vbNewLine & vbNewLine

        TextBox2.Text += "46 紫光法杖" & vbTab & "MATK+29 SPD+17" & vbNewLine
        TextBox2.Text += "└ 藍天法杖 + 高密度鑽石" & vbNewLine & vbNewLine

        TextBox2.Text += "48 天球法杖" & vbTab & "MATK+32 DEF+16" & vbNewLine
        TextBox2.Text += "└ 血珠錫杖 + 高密度鑽石" & vbNewLine & vbNewLine

        TextBox2.Text += "50 白銀法杖" & vbTab & "MDEF+32 MATK+18" & vbNewLine
        TextBox2.Text += "└ 血珠錫杖 + 紅玉耳環 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "52 紅月錫杖" & vbTab & "MATK+26 MDEF+26" & vbNewLine
        TextBox2.Text += "└ 血珠錫杖 + 紫金香之杖 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "54 金鬱魔杖" & vbTab & "MATK+38 MDEF+16" & vbNewLine
        TextBox2.Text += "└ 血珠錫杖 + 紫金香之杖 + 書" & vbNewLine & vbNewLine

        ' MaxSp is the only stat label here outside ATK, DEF, MDEF, MATK and SPD. It is still
        ' written in the same "label+value" form.
        TextBox2.Text += "58 血珠翼杖" & vbTab & "MATK+42 MaxSp+80" & vbNewLine
        TextBox2.Text += "└ 天球法杖 + 玉雷魔杖 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "62 飛鳥之杖" & vbTab & "MATK+33 SPD+29" & vbNewLine
        ' Like Button20's first card, this ingredient line opens with a number fused to a material
        ' character ("50錫") rather than an item name.
        TextBox2.Text += "└ 50錫 + 黑玉 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "64 冰刺法杖" & vbTab & "MATK+44 ATK+20" & vbNewLine
        TextBox2.Text += "└ 金鬱魔杖 + 邪龍毒刀 + 晚宴禮服 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "66 玄者之杖" & vbTab & "MDEF+36 MATK+30" & vbNewLine
        TextBox2.Text += "└ 飛鳥之杖 + 紅鷹護手 + 聖珠麟杖 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "72 聖光法杖" & vbTab & "MATK+42 MDEF+30" & vbNewLine
        TextBox2.Text += "└ 飛鳥之杖 + 冰雪額冠 + 和平之力" & vbNewLine & vbNewLine

        TextBox2.Text += "74 耀月法杖" & vbTab & "MATK+50 MDEF+24" & vbNewLine
        TextBox2.Text += "└ 玄者之杖 + 耀眼鎧甲 + 菁翠額鍊" & vbNewLine & vbNewLine

        TextBox2.Text += "80 月光法杖" & vbTab & "MATK+55 MDEF+25" & vbNewLine
        ' This is the only ingredient line in this handler with five items and no trailing "書". It
        ' reuses 耀月法杖 from two cards earlier.
        TextBox2.Text += "└ 耀月法杖 + 刺刃鋼腕 + 翠刺法杖 + 白銀之星 + 聖潔法杖" & vbNewLine & vbNewLine

        TextBox2.Text += "82 禁靈法杖" & vbTab & "MDEF+68 MATK+14" & vbNewLine
        TextBox2.Text += "└ 聖光法杖 + 青銅長劍 + 聖法項鍊 + 明王劍 + 書" & vbNewLine & vbNewLine

        TextBox2.Text += "88 白寂魔杖" & vbTab & "MDEF+58 MATK+30" & vbNewLine
        ' The last card has no trailing newline. It repeats three of the 月光法杖 ingredients and ends
        ' with 書, as most cards here do.
        TextBox2.Text += "└ 耀月法杖 + 刺刃鋼腕 + 白銀之星 + 聖潔法杖 + 書"


    End Sub


End Class
