Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows one crafting category. The steps run in a fixed order: clear every category highlight,
    ''' mark this button, restore the list view, then rebuild both text boxes from scratch. The
    ''' Button2 and Button14 handlers repeat this pattern and differ only in which button turns red
    ''' and in the item data.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Every handler in this class assigns ForeColor to all 33 buttons from Button1 to
        ' Button33, each one exactly once, and only the clicked button gets Red. Button1 is reset
        ' here and in both other handlers, and no code shown ever sets it red.
        Button1.ForeColor = Color.Black
        ' Only the clicked button turns red. It is left out of the reset list that follows, so no
        ' later line turns it black again. Any new category button has to be added to the reset
        ' list in every handler, or it stays red after another category is chosen.
        Button3.ForeColor = Color.Red
        ' The order of these assignments does not change the result, because each button is
        ' written only once. The marker comments group the buttons by the letters shown, not by
        ' button number. A new button therefore belongs under its group marker in all three
        ' handlers.
        Button2.ForeColor = Color.Black
        '-----A
        Button4.ForeColor = Color.Black
        '-----B
        Button6.ForeColor = Color.Black
        ' Button6 and Button7 make up the B group. Setting an already black button to black
        ' changes nothing visible. Running the whole list on every click means a handler does not
        ' need to know which category was shown before.
        Button7.ForeColor = Color.Black
        '-----D
        Button14.ForeColor = Color.Black
        ' In this handler Button14 is reset with the rest of the D group. Only Button14's own
        ' handler turns it red, and that handler does so at this same position in its list.
        Button9.ForeColor = Color.Black
        Button11.ForeColor = Color.Black
        Button12.ForeColor = Color.Black
        Button13.ForeColor = Color.Black
        Button19.ForeColor = Color.Black
        Button8.ForeColor = Color.Black
        '-----E
        Button23.ForeColor = Color.Black
        Button20.ForeColor = Color.Black
        Button16.ForeColor = Color.Black
        Button24.ForeColor = Color.Black
        Button25.ForeColor = Color.Black
        Button21.ForeColor = Color.Black
        Button32.ForeColor = Color.Black
        '-----G
        Button17.ForeColor = Color.Black
        Button28.ForeColor = Color.Black
        Button31.ForeColor = Color.Black
        '-----H
        Button15.ForeColor = Color.Black
        Button18.ForeColor = Color.Black
        Button5.ForeColor = Color.Black
        Button10.ForeColor = Color.Black
        '-----L 
        Button22.ForeColor = Color.Black
        Button26.ForeColor = Color.Black
        Button27.ForeColor = Color.Black
        Button29.ForeColor = Color.Black
        Button30.ForeColor = Color.Black
        Button33.ForeColor = Color.Black
        ' Hides TextBox3 and TextBox4 and shows TabControl1, so every category click returns to
        ' the same view whatever state was left before.
        TextBox3.Visible = False
        ' TextBox4 is hidden together with TextBox3. No line in this class sets either box visible
        ' again, so they stay hidden after any of the three category clicks.
        TextBox4.Visible = False
        ' If CheckBox1 was checked, setting Checked to False raises its CheckedChanged event here.
        ' That event runs before the text boxes below are refilled.
        CheckBox1.Checked = False
        ' TabControl1 is shown only after CheckBox1 has been cleared. If the CheckedChanged event
        ' changes TabControl1's visibility, this line still runs afterwards and sets the final
        ' state.
        TabControl1.Visible = True
        '-----------------------------------------------------------------
        TextBox1.Text = "38 網革護腕" & vbTab & "草 皮" & vbCrLf & vbCrLf
        ' The first TextBox1 assignment above replaces the text without reading it, and that is
        ' what discards the previous category. Each following line reads the current Text and
        ' appends one entry. An entry is the level, a space, the name, a tab, the materials
        ' separated by spaces, and two vbCrLf, which leaves a blank line between entries.
        TextBox1.Text = TextBox1.Text & "38 樹鬚法袍" & vbTab & "草 花" & vbCrLf & vbCrLf
        ' A two-character name gets a second tab. This pushes the material column out about as far
        ' as for the longer names above and below it.
        TextBox1.Text = TextBox1.Text & "38 草履" & vbTab & vbTab & "草 皮" & vbCrLf & vbCrLf
        ' Entries are kept in rising level order, and items with equal levels, such as the three
        ' at 38, keep the order shown. A new item goes at its level position here and at the same
        ' position in TextBox2. TextBox2 lists the same 34 items in the same order.
        TextBox1.Text = TextBox1.Text & "40 紅兜法袍" & vbTab & "草 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "40 水藍皮靴" & vbTab & "草 葉 皮" & vbCrLf & vbCrLf
        ' Every material column in this list starts with 草. In Button2's list every one starts
        ' with 葉, and in Button14's list every one starts with 木. A new entry keeps the first
        ' material of its category.
        TextBox1.Text = TextBox1.Text & "42 黑緞法袍" & vbTab & "草 花" & vbCrLf & vbCrLf
        ' Three-character names such as this one carry a trailing space before the tab. The same
        ' padded string is repeated in TextBox2, so both lists spell the entry identically.
        TextBox1.Text = TextBox1.Text & "42 藍靈靴 " & vbTab & "草 鐵" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "44 水絲旗袍" & vbTab & "草 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "46 午宴禮服" & vbTab & "草 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "48 靈草法帽" & vbTab & "草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "48 藍絲手套" & vbTab & "草 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "50 紳士帽 " & vbTab & "草 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "50 女僕頭飾" & vbTab & "草 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "50 綠靈靴 " & vbTab & "草 花 鐵" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "52 黃昏筒靴" & vbTab & "草 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "54 法絲護腕" & vbTab & "草 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "54 紅皮刺靴" & vbTab & "草 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "56 法王袍 " & vbTab & "草 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "56 飛羽服 " & vbTab & "草 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "58 深夜禮服" & vbTab & "草 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "58 水仙繩鞋" & vbTab & "草 花 葉" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "60 水羽絨服" & vbTab & "草 銅" & vbCrLf & vbCrLf
        ' 天空武鬥服 is a five-character name but still gets one tab, like the four-character names,
        ' and so does 水珀長筒靴 below. The tab count is chosen by hand for each line and is not
        ' computed from the name's length.
        TextBox1.Text = TextBox1.Text & "60 天空武鬥服" & vbTab & "草 花 葉 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "60 熱血臂章" & vbTab & "草 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "60 長紫靴 " & vbTab & "草 葉" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "62 青藍手套" & vbTab & "草 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "64 水珀長筒靴" & vbTab & "草 葉" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "66 聖潔桂冠" & vbTab & "草 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "68 藍龍戰袍" & vbTab & "草 金 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "70 烈焰法袍" & vbTab & "草 羽 尼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "72 幻靈法袍" & vbTab & "草 羽 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "74 赤炎筒靴" & vbTab & "草" & vbCrLf & vbCrLf
        ' The top level in this list, 88, belongs only to the final entry. Adding a higher item
        ' means moving the no-line-break ending from 陰陽師之服 to the new last line, in both text
        ' boxes.
        TextBox1.Text = TextBox1.Text & "80 武者鬥服" & vbTab & "草 金 皮" & vbCrLf & vbCrLf
        ' The last entry has no trailing vbCrLf, so the box does not end in empty lines.
        TextBox1.Text = TextBox1.Text & "88 陰陽師之服" & vbTab & "草 羽 尼 魔"
        '-----------------------------------------------------------------
        TextBox2.Text = "38 網革護腕" & vbTab & "SPD+19" & vbCrLf
        ' The ingredient line starts with "└" so it reads as belonging to the header line above
        ' it. Ingredients are joined with " + ". A number prefixed to a material, as in "18草", is
        ' part of the displayed text.
        TextBox2.Text = TextBox2.Text & "└ 18草 + 風魔手套" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "38 樹鬚法袍" & vbTab & "MAKT+14 DEF+5" & vbCrLf
        ' Each TextBox2 entry takes two lines: a header that ends in one vbCrLf, then an
        ' ingredient line that ends in two. TextBox2 therefore uses three lines per item where
        ' TextBox1 uses two, so the nth item does not sit on the same line number in the two
        ' boxes.
        TextBox2.Text = TextBox2.Text & "└ 18草 + 18花" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "38 草履" & vbTab & vbTab & "SPD+16 MDEF+2" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 18草 + 風魔手套" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "40 紅兜法袍" & vbTab & "MATK+13 ATK+7" & vbCrLf
        ' All recipes below level 42 begin with 18草. They then add either 18 of a second material,
        ' one named item, or both, as 水藍皮靴 below does.
        TextBox2.Text = TextBox2.Text & "└ 18草 + 18花" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "40 水藍皮靴" & vbTab & "MATK+13 SPD+7" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 18草 + 18葉 + 風魔手套" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "42 黑緞法袍" & vbTab & "MAKT+13 SPD+8" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 18草 + 18花" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "42 藍靈靴 " & vbTab & "SPD+12 MDEF+9" & vbCrLf
        ' Recipes can name lower-level items from this same list. Here the level 42 item is made
        ' from the level 40 紅兜法袍. Renaming an item therefore also means updating every ingredient
        ' line that names it.
        TextBox2.Text = TextBox2.Text & "└ 紅兜法袍 + 獸骨鐵劍" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "44 水絲旗袍" & vbTab & "MDEF+12 SPD+10" & vbCrLf
        ' From 藍靈靴 at level 42 onward, every recipe in this list begins with an item listed
        ' earlier in this same list, and that item is always at a lower level. For example, 水仙繩鞋
        ' at 58 starts from 紳士帽 at 50. Raising an item's level above an item that uses it would
        ' break that ordering.
        TextBox2.Text = TextBox2.Text & "└ 黑緞法袍 + 金絲旗袍" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "46 午宴禮服" & vbTab & "MATK+17 MDEF+6" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黑緞法袍 + 金絲旗袍" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "48 靈草法帽" & vbTab & " MATK+18 MDEF+6" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黑緞法袍 + 獸骨鋼鐵劍" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "48 藍絲手套" & vbTab & "MATK+12 SPD+12" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黑緞法袍 + 金絲旗袍" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "50 紳士帽 " & vbTab & "MATK+15 SPD+10" & vbCrLf
        ' 紳士帽 and 女僕頭飾 share level 50, the stats MATK+15 SPD+10 and the recipe. They differ only
        ' in their names.
        TextBox2.Text = TextBox2.Text & "└ 黑緞法袍 + 金絲旗袍" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "50 女僕頭飾" & vbTab & "MATK+15 SPD+10" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黑緞法袍 + 金絲旗袍" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "50 綠靈靴 " & vbTab & "MDEF+25" & vbCrLf
        ' 書 first appears in this list with 綠靈靴. From here to the end, every recipe ends with it
        ' except those for 水羽絨服 and 天空武鬥服.
        TextBox2.Text = TextBox2.Text & "└ 紅兜法袍 + 魔法手套 + 密銀甲 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "52 黃昏筒靴" & vbTab & "DEF+18 MDEF+8" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 靈草法帽 + 鋼刺護腕  +書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "54 法絲護腕" & vbTab & "SPD+20 MATK+7" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 靈草法帽 + 魔玉石 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "54 紅皮刺靴" & vbTab & "ATK+18 SPD+9" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 靈草法帽 + 鋼刺護腕 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "56 法王袍 " & vbTab & "MATK+20 MDEF+8" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 靈草法帽 + 金屬絲袍 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "56 飛羽服 " & vbTab & "SPD+19 DEF+9" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 靈草法帽 + 金屬絲袍 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "58 深夜禮服" & vbTab & "MDEF+17 SPD+12" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 靈草法帽 + 金屬絲袍 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "58 水仙繩鞋" & vbTab & "SPD+29" & vbCrLf
        ' Raw material quantities change from 18 to 50 here. 水仙繩鞋, 天空武鬥服, 熱血臂章 and 青藍手套 each ask
        ' for 50 of a material, while the recipes below level 42 ask for 18.
        TextBox2.Text = TextBox2.Text & "└ 紳士帽 + 50花 + 50葉 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "60 水羽絨服" & vbTab & "MDEF+16 DEF+14" & vbCrLf
        ' 水羽絨服 at 60 is reused for 赤炎筒靴 at 74, which in turn starts the recipe for 陰陽師之服 at 88.
        ' Renaming 水羽絨服 therefore touches its own two lines and the ingredient line of 赤炎筒靴.
        TextBox2.Text = TextBox2.Text & "└ 飛羽服 + 璧雪護手" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "60 天空武鬥服" & vbTab & "SPD+30" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 紳士帽 + 50花 + 50葉 + 50皮" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "60 熱血臂章" & vbTab & "MATK+16 SPD+14" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 紳士帽 + 50花 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "60 長紫靴 " & vbTab & "MATK+16 MDEF+14" & vbCrLf
        ' 輕靈護腕 is an item from Button2's list, and 水珀長筒靴 below uses 暗紅繩鞋 from that list too. A
        ' rename in one handler can therefore reach ingredient lines in another.
        TextBox2.Text = TextBox2.Text & "└ 藍絲手套 + 輕靈護腕 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "62 青藍手套" & vbTab & "MDEF+21 DEF+10" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 綠靈靴 + 50花 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "64 水珀長筒靴" & vbTab & "SPD+18 MATK+14" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 深夜禮服 + 暗紅繩鞋 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "66 聖潔桂冠" & vbTab & "MDEF+33" & vbCrLf
        ' 聖潔桂冠, built here, appears again as an ingredient of 黃霧頭巾 at the end of Button2's list.
        TextBox2.Text = TextBox2.Text & "└ 法絲護腕 + 晚宴禮服 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "68 藍龍戰袍" & vbTab & "DEF+16 ATK+16" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 飛羽服 + 昆侖護手 + 紫絨靴 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "70 烈焰法袍" & vbTab & "MATK+18 MDEF+17" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 飛羽服 + 炫羽靴 + 紫星法帽 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "72 幻靈法袍" & vbTab & "MATK+36" & vbCrLf
        ' Recipes near the end name three or four items plus 書. The last one, 陰陽師之服, lists five
        ' ingredients in all: four items and 書.
        TextBox2.Text = TextBox2.Text & "└ 青藍手套 + 冰雪手套 + 兔絨服 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "74 赤炎筒靴" & vbTab & "MDEF+26 MATK+11" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 水羽絨服 + 黑鋼戰靴 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "80 武者鬥服" & vbTab & "ATK+30 SPD+10" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 藍龍戰袍 + 未來戰甲 + 護盾皮靴 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "88 陰陽師之服" & vbTab & "MATK+22 MDEF+22" & vbCrLf
        ' The last ingredient line ends without vbCrLf, matching the last line of TextBox1.
        TextBox2.Text = TextBox2.Text & "└ 赤炎筒靴 + 幻紫臂章 + 天藍皮靴 + 聖潔法杖 + 書"
        '-----------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Same layout as the Button3 handler. Only Button2 is highlighted, and it has its own item
    ''' set.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' This handler resets Button1 and Button3 before its red line, so Button2's red assignment
        ' comes third. The result matches the Button3 handler except for which button ends up red.
        Button1.ForeColor = Color.Black
        Button3.ForeColor = Color.Black
        ' Button2 is set red and is absent from the reset list below, so it stays highlighted.
        Button2.ForeColor = Color.Red
        '-----A
        Button4.ForeColor = Color.Black
        '-----B
        Button6.ForeColor = Color.Black
        Button7.ForeColor = Color.Black
        '-----D
        Button14.ForeColor = Color.Black
        Button9.ForeColor = Color.Black
        Button11.ForeColor = Color.Black
        Button12.ForeColor = Color.Black
        Button13.ForeColor = Color.Black
        Button19.ForeColor = Color.Black
        Button8.ForeColor = Color.Black
        '-----E
        Button23.ForeColor = Color.Black
        Button20.ForeColor = Color.Black
        Button16.ForeColor = Color.Black
        Button24.ForeColor = Color.Black
        Button25.ForeColor = Color.Black
        Button21.ForeColor = Color.Black
        Button32.ForeColor = Color.Black
        '-----G
        Button17.ForeColor = Color.Black
        Button28.ForeColor = Color.Black
        Button31.ForeColor = Color.Black
        '-----H
        Button15.ForeColor = Color.Black
        Button18.ForeColor = Color.Black
        Button5.ForeColor = Color.Black
        Button10.ForeColor = Color.Black
        '-----L 
        Button22.ForeColor = Color.Black
        Button26.ForeColor = Color.Black
        Button27.ForeColor = Color.Black
        Button29.ForeColor = Color.Black
        Button30.ForeColor = Color.Black
        Button33.ForeColor = Color.Black
        ' The view reset runs in the same order as in the Button3 handler: TextBox3 and TextBox4
        ' are hidden, CheckBox1 is cleared, and TabControl1 is shown. The CheckedChanged event
        ' therefore again fires before the new lists are written.
        TextBox3.Visible = False
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = True
        '-----------------------------------------------------------------
        TextBox1.Text = "40 水絲裝 " & vbTab & "葉 草" & vbCrLf & vbCrLf
        ' This list has 24 entries, matched one for one and in the same order by the 24 entries
        ' written to TextBox2 below. The first assignment above, which does not concatenate, is
        ' what drops the list from Button3 or Button14.
        TextBox1.Text = TextBox1.Text & "42 大葉頭巾" & vbTab & "葉" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "44 天翔靴 " & vbTab & "葉 金" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "46 清澈絲袍" & vbTab & "葉 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "46 深海草鞋" & vbTab & "葉 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "48 輕靈護腕" & vbTab & "葉 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "48 森靈魔靴" & vbTab & "葉 花 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "50 青草頭巾" & vbTab & "葉 羽" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "52 俠盜草鞋" & vbTab & "葉 草 毛" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "54 水絲靈袍" & vbTab & "葉 草 花" & vbCrLf & vbCrLf
        ' 武鬥服 and 青翼服 carry the padding space used for three-character names. Their TextBox2
        ' headers repeat that exact padded string.
        TextBox1.Text = TextBox1.Text & "56 武鬥服 " & vbTab & "葉 花 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "58 青翼服 " & vbTab & "葉 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "58 天青絨服" & vbTab & "葉 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "58 暗紅繩鞋" & vbTab & "葉 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "60 藍魔戰服" & vbTab & "葉 鋼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "62 紫炎手套" & vbTab & "葉 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "64 飛揚手套" & vbTab & "葉 花 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "64 綠麻厚靴" & vbTab & "葉 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "64 綠林長靴" & vbTab & "葉 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "66 綠刃刺腕" & vbTab & "葉 鈦" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "68 奔馳長筒靴" & vbTab & "葉 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "70 青龍戰袍" & vbTab & "葉 金 花" & vbCrLf & vbCrLf
        ' Items that share a level, such as the three at 58 and the three at 64, keep the order
        ' shown here in both boxes.
        TextBox1.Text = TextBox1.Text & "72 魔影手套" & vbTab & "葉 皮 羽" & vbCrLf & vbCrLf
        ' The final entry has no trailing line break.
        TextBox1.Text = TextBox1.Text & "78 黃霧頭巾" & vbTab & "葉 草 尼"
        '-----------------------------------------------------------------
        TextBox2.Text = "40 水絲裝 " & vbTab & "MDEF+15 MATK+5" & vbCrLf
        ' Only the first three recipes in this list begin with a raw material, 18葉. From 清澈絲袍
        ' onward, each recipe begins with a named item.
        TextBox2.Text = TextBox2.Text & "└ 18葉 + 18草" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "42 大葉頭巾" & vbTab & "SPD+21" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 18葉 + 風魔手套" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "44 天翔靴 " & vbTab & "MATK+22" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 18葉 + 18金" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "46 清澈絲袍" & vbTab & "MDEF+13 MATK+10" & vbCrLf
        ' Uses the level 42 大葉頭巾 from this same list as an ingredient for a level 46 item. The
        ' later recipes in this category build on 大葉頭巾, 天翔靴 and 武鬥服 in the same way.
        TextBox2.Text = TextBox2.Text & "└ 大葉頭巾 + 金絲旗袍" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "46 深海草鞋" & vbTab & "SPD+17 MDEF+6" & vbCrLf
        ' 黑緞法袍 is an item from Button3's list, so this list also depends on names written in that
        ' handler.
        TextBox2.Text = TextBox2.Text & "└ 大葉頭巾 + 黑緞法袍" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "48 輕靈護腕" & vbTab & "SPD+24" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 大葉頭巾 + 黑緞法袍" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "48 森靈魔靴" & vbTab & "MATK+13 SPD+11" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 大葉頭巾 + 金絲旗袍 + 黑緞法袍" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "50 青草頭巾" & vbTab & "SPD+20 DEF+5" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 大葉頭巾 + 風魔疾速裝" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "52 俠盜草鞋" & vbTab & "SPD+27 ATK-1" & vbCrLf
        ' 書 first appears in this list with 俠盜草鞋 at 52, and every recipe from there to 黃霧頭巾 ends
        ' with it.
        TextBox2.Text = TextBox2.Text & "└ 大葉頭巾 + 魔皮帽 + 黑緞法袍 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "54 水絲靈袍" & vbTab & "MDEF+27" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 天翔靴 + 黑緞法袍 + 大魔手套 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "56 武鬥服 " & vbTab & "SPD+28" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 天翔靴 + 大魔手套 + 鋼刺護腕 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "58 青翼服 " & vbTab & "SPD+29" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 天翔靴 + 大魔手套 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "58 天青絨服" & vbTab & "SPD+21 DEF+8" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 天翔靴 + 鋼刺護腕 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "58 暗紅繩鞋" & vbTab & "SPD+19 MATK+10" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 天翔靴 + 大魔手套 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "60 藍魔戰服" & vbTab & "MDEF+16 ATK+14" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 清澈絲袍 + 水靈護手 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "62 紫炎手套" & vbTab & "DEF+25 MDEF+6" & vbCrLf
        ' 紫炎手套 is the only recipe from level 52 onward in this list that takes a raw material
        ' again. It asks for 50皮, the same quantity the later Button3 recipes use.
        TextBox2.Text = TextBox2.Text & "└ 青草頭巾 + 50皮 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "64 飛揚手套" & vbTab & "SPD+21 DEF+11" & vbCrLf
        ' 飛羽服, the second ingredient here, is an item from Button3's list.
        TextBox2.Text = TextBox2.Text & "└ 武鬥服 + 飛羽服 + 青木旗袍 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "64 綠麻厚靴" & vbTab & "DEF+24 SPD+8" & vbCrLf
        ' 綠麻厚靴 and 綠林長靴 share the level 64 and the recipe but have different stats, DEF+24 SPD+8
        ' against SPD+21 DEF+11.
        TextBox2.Text = TextBox2.Text & "└ 俠盜草鞋 + 黑巫帽 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "64 綠林長靴" & vbTab & "SPD+21 DEF+11" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 俠盜草鞋 + 黑巫帽 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "66 綠刃刺腕" & vbTab & "ATK+24 SPD+9" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 暗紅繩鞋 + 黑羽之杖 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "68 奔馳長筒靴" & vbTab & "SPD+18 DEF+16" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 武鬥服 + 紅龍皮腕 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "70 青龍戰袍" & vbTab & "ATK+20 SPD+15" & vbCrLf
        ' Apart from the first item, 青龍戰袍's ingredients match those of 藍龍戰袍 in Button3's list:
        ' 昆侖護手 + 紫絨靴 + 書. The first item is 武鬥服 here and 飛羽服 there.
        TextBox2.Text = TextBox2.Text & "└ 武鬥服 + 昆侖護手 + 紫絨靴 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "72 魔影手套" & vbTab & "MDEF+36" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 藍魔戰服 + 魔皮靴 + 紫光翔靴 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "78 黃霧頭巾" & vbTab & "SPD+25 MDEF+14" & vbCrLf
        ' No line break after the final ingredient line.
        TextBox2.Text = TextBox2.Text & "└ 綠刃刺腕 + 聖潔桂冠 + 綠魔戰服 + 書"
    End Sub

    ''' <summary>
    ''' Form1_Load has an empty body, so nothing in this class fills TextBox1 or TextBox2 or turns a
    ''' button red when the form loads. The lists from this class appear only after Button2, Button3
    ''' or Button14 is clicked.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Same layout as the other category handlers. Only Button14 turns red, and it has its own item
    ''' set.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' This handler resets Button1, Button3 and Button2 first. It leaves Button14's own line at
        ' its place in the D group, set to Red instead of Black.
        Button1.ForeColor = Color.Black
        Button3.ForeColor = Color.Black
        Button2.ForeColor = Color.Black
        '-----A
        Button4.ForeColor = Color.Black
        '-----B
        Button6.ForeColor = Color.Black
        Button7.ForeColor = Color.Black
        '-----D
        Button14.ForeColor = Color.Red
        Button9.ForeColor = Color.Black
        Button11.ForeColor = Color.Black
        Button12.ForeColor = Color.Black
        Button13.ForeColor = Color.Black
        Button19.ForeColor = Color.Black
        Button8.ForeColor = Color.Black
        '-----E
        Button23.ForeColor = Color.Black
        Button20.ForeColor = Color.Black
        Button16.ForeColor = Color.Black
        Button24.ForeColor = Color.Black
        Button25.ForeColor = Color.Black
        Button21.ForeColor = Color.Black
        Button32.ForeColor = Color.Black
        '-----G
        Button17.ForeColor = Color.Black
        Button28.ForeColor = Color.Black
        Button31.ForeColor = Color.Black
        '-----H
        Button15.ForeColor = Color.Black
        Button18.ForeColor = Color.Black
        Button5.ForeColor = Color.Black
        Button10.ForeColor = Color.Black
        '-----L 
        Button22.ForeColor = Color.Black
        Button26.ForeColor = Color.Black
        Button27.ForeColor = Color.Black
        Button29.ForeColor = Color.Black
        Button30.ForeColor = Color.Black
        Button33.ForeColor = Color.Black
        ' The view reset follows the same order as in the other two handlers, so the CheckBox1
        ' event again runs before either text box is rewritten.
        TextBox3.Visible = False
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = True

        '-----------------------------------------------------------------
        TextBox1.Text = "40 冰龍之杖" & vbTab & "木 魔" & vbCrLf & vbCrLf
        ' This list has 13 entries, and TextBox2 below lists the same 13 in the same order. Every
        ' material column here starts with 木.
        TextBox1.Text = TextBox1.Text & "46 黑龍木屐" & vbTab & "木 毛" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "48 紅木法杖" & vbTab & "木 赤" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "50 摯金靴 " & vbTab & "木 金" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "54 翡翠木屐" & vbTab & "木 尼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "56 俏皮木屐" & vbTab & "木 尼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "58 彎月關刀" & vbTab & "木 鋼 鈦" & vbCrLf & vbCrLf
        ' 冷極槍 carries the padding space used for three-character names, and its TextBox2 header
        ' spells it the same way.
        TextBox1.Text = TextBox1.Text & "62 冷極槍 " & vbTab & "木 銅 鋼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "66 方天化戟" & vbTab & "木 赤 鋼 鈦" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "70 冰藍關刀" & vbTab & "木 鐵 鈦" & vbCrLf & vbCrLf
        ' 戰神方天戟 and 鬼神方天戟 are five-character names with one tab, handled the same way as 陰陽師之服 in
        ' Button3's list.
        TextBox1.Text = TextBox1.Text & "74 戰神方天戟" & vbTab & "木 鋁 鋼 鐵" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "78 馭魂木屐" & vbTab & "木 花 尼" & vbCrLf & vbCrLf
        ' Last entry, without a trailing line break.
        TextBox1.Text = TextBox1.Text & "82 鬼神方天戟" & vbTab & "木 鋼 鐵"
        '-----------------------------------------------------------------
        TextBox2.Text = "40 冰龍之杖" & vbTab & "MATK+27 MDEF+13" & vbCrLf
        ' This list opens with 18木. The next two recipes use 21木, the only quantity of 21 in the
        ' three lists in this class.
        TextBox2.Text = TextBox2.Text & "└ 18木 + 18魔" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "46 黑龍木屐" & vbTab & "SPD+18 MATK+5" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 21木 + 魔皮帽" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "48 紅木法杖" & vbTab & "MATK+28 ATK+20" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 21木 + 獸骨赤鐵劍" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "50 摯金靴 " & vbTab & "DEF+15 SPD+10" & vbCrLf
        ' The level 46 黑龍木屐 listed above is an ingredient here at level 50. Later recipes chain
        ' the same way, for example 彎月關刀 at 58 feeding both 方天化戟 at 66 and 冰藍關刀 at 70.
        TextBox2.Text = TextBox2.Text & "└ 黑龍木屐 + 黃金權杖" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "54 翡翠木屐" & vbTab & "SPD+22 DEF+5" & vbCrLf
        ' 書 first appears in this list with 翡翠木屐 at 54, and every recipe after it ends with 書.
        ' 翡翠木屐 and 俏皮木屐 share a recipe but differ in level and stats.
        TextBox2.Text = TextBox2.Text & "└ 黑龍木屐 + 聖潔法袍 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "56 俏皮木屐" & vbTab & "DEF+20 SPD+8" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黑龍木屐 + 聖潔法袍 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "58 彎月關刀" & vbTab & "ATK+48 DEF+10" & vbCrLf
        ' 紅木法杖 at 48 starts one chain of this list: it feeds 彎月關刀 at 58, which feeds 冰藍關刀 at 70,
        ' which starts 鬼神方天戟 at 82.
        TextBox2.Text = TextBox2.Text & "└ 紅木法杖 + 灰鋼護手 + 鋼鐵狼牙棒 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "62 冷極槍 " & vbTab & "ATK+34 DEF+28" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 翡翠木屐 + 青銅三叉戟 + 邪龍毒刀 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "66 方天化戟" & vbTab & "ATK+51 DEF+15" & vbCrLf
        ' 方天化戟 and 戰神方天戟 below each list four items plus 書, the most ingredients of any recipe in
        ' this list.
        TextBox2.Text = TextBox2.Text & "└ 彎月關刀 + 赤紅長柄斧 + 藍鋼甲 + 滄紫 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "70 冰藍關刀" & vbTab & "ATK+55 DEF+15" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 彎月關刀 + 紅鷹護手 + 黑羽之杖 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "74 戰神方天戟" & vbTab & "ATK+56 DEF+18" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 冷極槍 + 烈紅護手 + 長柄鐮刀 + 武士鎧甲 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "78 馭魂木屐" & vbTab & "MATK+20 SPD+19" & vbCrLf
        ' 冰藍關刀 is the first ingredient of both 馭魂木屐 here and 鬼神方天戟 below. Renaming it means
        ' changing its header and both of these ingredient lines.
        TextBox2.Text = TextBox2.Text & "└ 冰藍關刀 + 極炎功夫裝 + 翠綠長筒靴 + 書" & vbCrLf & vbCrLf
        '-----------------------------------------------------------------
        TextBox2.Text = TextBox2.Text & "82 鬼神方天戟" & vbTab & "ATK+62 SPD+20" & vbCrLf
        ' No line break after the final ingredient line.
        TextBox2.Text = TextBox2.Text & "└ 冰藍關刀 + 黑鋼護甲 + 血珠護腕 + 書"
        '-----------------------------------------------------------------
    End Sub


End Class
