' Drives the content side of the main window. Two button handlers each load one crafting category
' into TextBox1 and TextBox2, one menu item swaps that view for a multi-line change list in
' TextBox3, and another menu item opens Form2. The three content handlers share the window's
' controls as state. Each sets the ForeColor of every button from Button1 to Button33, so the one
' left red marks the current category. They also toggle TextBox3, TextBox4 and TabControl1 to
' decide which view shows. Each handler rebuilds the text it owns from scratch, so they can be
' called in any order without leftovers from the previous view.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the category whose material lists all start with 皮. It marks Button6 as the active
    ''' choice, returns to the tabbed view, and fills TextBox1 with an item-to-materials table and
    ''' TextBox2 with the stats and recipe for each item. Both boxes are rebuilt from the start, so
    ''' pressing the button twice gives the same text.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Every button from Button1 to Button33 is assigned exactly once below, so whichever
        ' button another handler left red goes back to black. A new category button has to be
        ' added to this run in every handler, or it would stay red after another category is
        ' chosen.
        Button1.ForeColor = Color.Black
        Button3.ForeColor = Color.Black
        Button2.ForeColor = Color.Black
        Button4.ForeColor = Color.Black
        ' The clicked button is set red inside the same run rather than after it. Each line
        ' touches only its own button, so its position in the run does not change the result.
        Button6.ForeColor = Color.Red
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
        Button33.ForeColor = Color.Black
        ' Hiding TextBox3 and TextBox4 and showing TabControl1 undoes what the change-list menu
        ' handler does, so this view replaces the change list if it was showing.
        TextBox3.Visible = False
        TextBox4.Visible = False
        ' Setting Checked to False raises CheckedChanged only when the box was checked before. Any
        ' handler wired to that event therefore runs here, before the text boxes are refilled.
        CheckBox1.Checked = False
        TabControl1.Visible = True
        ' The first line is a plain assignment rather than an append, which throws away the
        ' previous category's text. Each entry is the level, a space, the item name, a tab, then
        ' space-separated materials, followed by two line breaks so a blank line separates
        ' entries. For example, this entry yields "30 猛虎皮衣", a tab, "皮", and then an empty line.
        TextBox1.Text = "30 猛虎皮衣" & vbTab & "皮" & vbCrLf & vbCrLf
        ' Each append reads Text back from the control and writes the longer string. In VB, +
        ' binds tighter than &, so Text + the quoted name is joined first. With String on both
        ' sides that is plain concatenation and gives the same result, but a numeric operand on +
        ' would make VB attempt numeric addition instead.
        TextBox1.Text = TextBox1.Text + "38 小貓頭飾" & vbTab & "皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "38 狸貓頭飾" & vbTab & "皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "38 服部手套" & vbTab & "皮 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "40 星光法帽" & vbTab & "皮 魔" & vbCrLf & vbCrLf
        ' Materials after the leading 皮 are further space-separated tokens. No entry in this list
        ' has more than three tokens.
        TextBox1.Text = TextBox1.Text + "42 長筒皮靴" & vbTab & "皮 花 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "42 紅磷皮靴" & vbTab & "皮 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "44 鋼刺護腕" & vbTab & "皮 銅 鋼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "44 翼龍皮靴" & vbTab & "皮" & vbCrLf & vbCrLf
        ' Three-character names such as this one carry a trailing space before the tab, and
        ' TextBox2 repeats the same padded name. Keep the two boxes in step when an entry is
        ' edited.
        TextBox1.Text = TextBox1.Text + "46 紅蓮靴 " & vbTab & "皮 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "48 紅衣主教帽" & vbTab & "皮 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "50 獸人護手" & vbTab & "皮 鐵" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "50 白衣主教帽" & vbTab & "皮 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "50 隱蔽鬥服" & vbTab & "皮 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "52 黑巫帽 " & vbTab & "皮 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "54 綠龍皮腕" & vbTab & "皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "54 藍天鬥服" & vbTab & "皮 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "54 海藍羽靴" & vbTab & "皮 羽" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "56 紅龍皮腕" & vbTab & "皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "56 赤紅鬥服" & vbTab & "皮 鈦" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "56 湛空長靴" & vbTab & "皮 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "58 幽水長靴" & vbTab & "皮 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "60 狼牙鬥服" & vbTab & "皮 金" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "60 魔皮靴 " & vbTab & "皮 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "62 兔絨服 " & vbTab & "皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "64 朱紅武鬥服" & vbTab & "皮 花 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "64 紅焰刺腕" & vbTab & "皮 鐵 赤" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "66 長筒布靴" & vbTab & "皮 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "66 牛仔長筒靴" & vbTab & "皮 尼 毛" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "68 護盾皮靴" & vbTab & "皮 花 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "70 幼龍皮靴" & vbTab & "皮 葉" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "70 菁綠長筒靴" & vbTab & "皮 羽 毛" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "72 迅狼鬥服" & vbTab & "皮 葉" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "74 魔紫法帽" & vbTab & "皮 草 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "76 紅鈴頭帶" & vbTab & "皮 赤 寶" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "78 獸皮厚靴" & vbTab & "皮 尼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "80 酷橘皮靴" & vbTab & "皮 羽 尼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "80 烈龍鬥服" & vbTab & "皮 尼 毛" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "82 黑龍戰袍" & vbTab & "皮 水 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "84 梟雄鬥服" & vbTab & "皮 銅 鋼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "88 紫閻戰袍" & vbTab & "皮 尼 毛" & vbCrLf & vbCrLf
        ' The last entry ends without line breaks, so the text does not finish with a blank line.
        TextBox1.Text = TextBox1.Text + "90 火紅皮靴" & vbTab & "皮 花"
        ' TextBox2 holds the same 42 items as TextBox1, in the same order, with two lines each.
        ' The first line is level, name, a tab and the stat changes; the second starts with └ and
        ' lists the ingredients joined by " + ". Only the second line ends with the double break
        ' that leaves a blank line between items.
        TextBox2.Text = "30 猛虎皮衣" & vbTab & "DEF+10 SPD+5" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 風魔手套 + 風魔手套" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "38 小貓頭飾" & vbTab & "SPD+19" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 風魔手套 + 森靈法杖" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "38 狸貓頭飾" & vbTab & "SPD+19" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 風魔手套 + 森靈法杖" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "38 服部手套" & vbTab & "DEF+15 SPD+4" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 風魔手套 + 18草" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "40 星光法帽" & vbTab & "MATK+18 MaxSp+20" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 風魔手套 + 18魔" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "42 長筒皮靴" & vbTab & "DEF+27 SPD-6" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 風魔手套 + 18花 + 18草" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "42 紅磷皮靴" & vbTab & "DEF+21" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 風魔手套 + 18草" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "44 鋼刺護腕" & vbTab & "ATK+22" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 風魔手套 + 銅法冠 + 海藍鎧甲" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "44 翼龍皮靴" & vbTab & "SPD+14 MDEF+8" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 風魔手套 + 森靈法杖" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "46 紅蓮靴 " & vbTab & "MATK+20 SPD+3" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 鋼刺護腕 + 黑緞法袍" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "48 紅衣主教帽" & vbTab & "MDEF+18 MATK+6" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 鋼刺護腕 + 黑緞法袍" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "50 獸人護手" & vbTab & "DEF+19 SPD+6" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 鋼刺護腕 + 步兵頭盔" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "50 白衣主教帽" & vbTab & "MATK+19 MDEF+6" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 鋼刺護腕 + 黑緞法袍" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "50 隱蔽鬥服" & vbTab & "SPD+31 ATK-6" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 鋼刺護腕 + 黑緞法袍" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "52 黑巫帽 " & vbTab & "MATK+28 DEF-2" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 鋼刺護腕 + 魔玉石 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "54 綠龍皮腕" & vbTab & "DEF+20 SPD+7" & vbCrLf
        ' Recipe lines often name an item listed earlier at a lower level; this one uses the level
        ' 50 item above it. Renaming an entry therefore means also checking the later recipe lines
        ' that mention it.
        TextBox2.Text = TextBox2.Text + "└ 隱蔽鬥服 + 黑玉" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "54 藍天鬥服" & vbTab & "DEF+18 SPD+9" & vbCrLf
        ' Here the ingredients are given as a level followed by a material character, rather than
        ' as item names.
        TextBox2.Text = TextBox2.Text + "└ 50皮 + 50花" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "54 海藍羽靴" & vbTab & "SPD+27" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 鋼刺護腕 + 風魔疾速裝 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "56 紅龍皮腕" & vbTab & "ATK+18 SPD+10" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 隱蔽鬥服 + 黑玉" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "56 赤紅鬥服" & vbTab & "ATK+28" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 鋼刺護手 + 戮靈巨劍 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "56 湛空長靴" & vbTab & "DEF+19 MDEF+9" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 隱蔽鬥服 + 灰袍" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "58 幽水長靴" & vbTab & "DEF+17 SPD+12" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 鋼刺護腕 + 水絲旗袍 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "60 狼牙鬥服" & vbTab & "SPD+16 DEF+14" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 紅龍皮腕 + 昆侖護手" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "60 魔皮靴 " & vbTab & "DEF+21 MATK+9" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 綠龍護腕 + 晚宴禮服" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "62 兔絨服 " & vbTab & "DEF+19 SPD+12" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 50皮 + 黑玉 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "64 朱紅武鬥服" & vbTab & "SPD+24 MATK+8" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 綠龍皮腕 + 青木旗袍 + 法絲護腕 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "64 紅焰刺腕" & vbTab & "DEF+22 ATK+10 " & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 湛空長靴 + 天空戰靴 + 赤鐵鎧甲 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "66 長筒布靴" & vbTab & "DEF+17 SPD+16" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 綠龍皮腕 + 青木旗袍 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "66 牛仔長筒靴" & vbTab & "DEF+33" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 幽水長靴 + 服部忍者服 + 蔚藍手套 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "68 護盾皮靴" & vbTab & "DEF+21 SPD+13" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 紅龍皮腕 + 紫絨靴 + 法王袍 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "70 幼龍皮靴" & vbTab & "DEF+25 MDEF+10" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 兔絨服 + 藍魔戰服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "70 菁綠長筒靴" & vbTab & "MDEF+35" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 幽水長靴 + 灰濛羽鞋 + 蔚藍手套 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "72 迅狼鬥服" & vbTab & "SPD+28 ATK+8" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 兔絨服 + 藍魔戰服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "74 魔紫法帽" & vbTab & "MDEF+25 DEF+12" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 兔絨服 + 青藍手套 + 和平之力 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "76 紅鈴頭帶" & vbTab & "SPD+28 ATK+10" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 護盾皮靴 + 天翼法杖 + 赤紅刺腕 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "78 獸皮厚靴" & vbTab & "DEF+39" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 長筒布靴 + 綠魔戰服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "80 酷橘皮靴" & vbTab & "DEF+25 SPD+15" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 護盾皮靴 + 韋馱靴 + 紅魔戰服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "80 烈龍鬥服" & vbTab & "ATK+28 SPD+12" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 護盾皮靴 + 紅魔戰袍 + 影白手套 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "82 黑龍戰袍" & vbTab & "MATK+35 DEF+6" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 護盾皮靴 + 紅魔戰袍 + 幽火 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "84 梟雄鬥服" & vbTab & "ATK+21 SPD+21" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 迅狼鬥服 + 青銅長劍 + 鷹翼護額 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "88 紫閻戰袍" & vbTab & "DEF+30 ATK+14" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 魔紫法帽 + 天藍皮靴 + 藍天牛仔靴 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "90 火紅皮靴" & vbTab & "DEF+30 SPD+15" & vbCrLf
        ' As in TextBox1, the final recipe line has no trailing break.
        TextBox2.Text = TextBox2.Text + "└ 獸皮厚靴 + 藍羽功夫裝 + 書"
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Same routine as the Button6 handler, but for a three-item category whose material lists all
    ''' start with 鉛. Button10 becomes the red one, and TextBox1 and TextBox2 are replaced rather
    ''' than appended to.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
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
        ' Only Button10 turns red; every other button in the run is reset, so a single category
        ' stays highlighted.
        Button10.ForeColor = Color.Red
        Button22.ForeColor = Color.Black
        Button26.ForeColor = Color.Black
        Button27.ForeColor = Color.Black
        Button29.ForeColor = Color.Black
        Button30.ForeColor = Color.Black
        Button33.ForeColor = Color.Black
        ' Restores the tabbed view in case the change list was showing.
        TextBox3.Visible = False
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = True
        ' The three entries form a chain in TextBox2. The level 28 recipe uses the level 20 item
        ' as an ingredient, and the level 36 recipe uses the level 28 item, so reading top to
        ' bottom follows crafting order.
        TextBox1.Text = "20 赤鉛鐵槌" & vbTab & "鉛 赤" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text + "28 藍鉛耳環" & vbTab & "鉛 寶" & vbCrLf & vbCrLf
        ' Last entry, so no trailing line breaks, matching the other lists.
        TextBox1.Text = TextBox1.Text + "36 炫黃護腕" & vbTab & "鉛 金"
        TextBox2.Text = "20 赤鉛鐵槌" & vbTab & "ATK+12 DEF+8" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 亞鉛塊 + 赤鐵礦" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "28 藍鉛耳環" & vbTab & "DEF+14" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 赤鉛鐵槌 + 綠寶石之杖 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text + "36 炫黃護腕" & vbTab & "DEF+18" & vbCrLf
        TextBox2.Text = TextBox2.Text + "└ 藍鉛耳環 + 金條"
    End Sub
    Private Sub ToolStrip1_ItemClicked(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs)

    End Sub
    Private Sub ToolStripMenuItem8_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens Form2 through Visual Basic's default form instance, so repeated clicks reuse one
    ''' window instead of creating a new one each time. Show returns at once and leaves this window
    ''' usable. If that window has been closed, the next access to Form2 creates a fresh instance.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Form2.Show()

    End Sub

    ''' <summary>
    ''' Switches the window to the change list. Unlike the category buttons, it sets all 33 buttons
    ''' black, so no category stays marked. It then hides TabControl1 and TextBox4 and fills
    ''' TextBox3 with the list, newest block first.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem5.Click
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
        Button33.ForeColor = Color.Black
        ' TextBox4 is hidden by all three content handlers, so none of them ever shows it.
        TextBox4.Visible = False
        CheckBox1.Checked = False
        ' Hiding TabControl1 and showing TextBox3 are exactly the two settings the category
        ' handlers reverse. After any of these three handlers runs, only one of the two views is
        ' visible.
        TabControl1.Visible = False
        TextBox3.Visible = True
        ' Each block is a header line followed by tagged lines, each ending in one break, with a
        ' second break closing the block so a blank line separates blocks. As with the other
        ' boxes, a plain assignment starts the text and discards earlier contents.
        TextBox3.Text = "2019-04-25 更新 Ver2.6.5" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修正】「綠珀項鍊」等級之錯誤" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2018-10-10 更新 Ver2.6.3" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【優化】內框" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【優化】字體大小" & vbCrLf
        TextBox3.Text = TextBox3.Text + "※並移除不必要的，同時默認移至「字體大小」。" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2018-07-14 更新 Ver2.6" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【更新】工匠發條之配方" & vbCrLf
        TextBox3.Text = TextBox3.Text + "※同時調整與更新相關項目" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】神盾之星、陽光哈尼、人字黑魔拖、" & vbCrLf
        ' Lines that continue the previous tag start with full-width spaces, which line them up
        ' under the text following the bracketed tag above.
        TextBox3.Text = TextBox3.Text + "　　　　和平之徽、傾風甜心、山茶花粉涼（資訊）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【調整】框架大小" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修改】字體大小至 Size15" & vbCrLf
        TextBox3.Text = TextBox3.Text + "※並移除 Size9 默認改為 Size10" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修改】框內底色" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修正】「赤色長靴」物屬之錯誤" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2017-04-14 更新 Ver2.5.9" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修正】鍊金資訊（資訊）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修正】魔鷹羽飾之錯字（活動）" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2017-03-19 更新 Ver2.5.7" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修正】部分錯誤資訊" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2016-05-20 更新 Ver2.5" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】《更新の新裝備》工匠發條（？）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】翔羽法杖（銀）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修正】錯誤日期" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【調整】部分微調" & vbCrLf
        TextBox3.Text = TextBox3.Text + "※同時調整與更新相關項目" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2015-08-16 更新 Ver2.4" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】禁靈法杖（錫）、天鵝翼盔（未知）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "※同時調整與更新相關項目" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2015-05-27 更新 Ver2.3" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】部分點商裝備之內屬資訊" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】「搜尋」之資訊" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修正】「搜尋」切換系統錯誤" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修正】「天翔靴」合法之錯字" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2015-02-20 更新 Ver2.2.2 " & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修改】裝備還原之內容（資訊）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修正】「藍天牛仔靴」合法之錯字" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2014-12-21 更新 Ver2.2" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】〝仿〞「搜尋」" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修正】少數部分文字錯誤與溢位" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【調整】內框大小" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【調整】文字間隔" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2014-11-26 更新 Ver2.1" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】按鈕文字顏色變化（紅色）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】蒼穹弓合法（資訊）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】未知裝備（資訊）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】蟲皮甲（資訊）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】裝備數值（詳細）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】紫金香之杖（寶）、飛龍羽杖（寶）、" & vbCrLf
        TextBox3.Text = TextBox3.Text + "　　　　光織羽杖（寶）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】「最高數值」" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】「關於程式」" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修改】物屬框架" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修正】程式異常顯示" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【調整】其他類內容顯示" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【調整】鎖定框架" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2014-10-10 更新 Ver2.0" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】「版本列表」" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】「資訊」並添加相關資訊" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】副本材料對合之物品" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【調整】部分微調" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2013-12-31 更新 Ver1.9" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修正】「寶珠額鏈」合法之錯字" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2013-09-14 更新 Ver1.8" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】紫閻戰袍（皮）" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2013-08-08 更新 Ver1.7" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】卄 關物品資料" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修正】「80羽」合法之錯字" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【調整】部分微調" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2013-05-28 更新 Ver1.6" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【修正】部分裝備「詳細」合法之錯誤" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【調整】部分微調" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2013-04-12 更新 Ver1.5" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】金龍大刀（金）、寂靜之服（毛）、" & vbCrLf
        TextBox3.Text = TextBox3.Text + "　　　　魔影鐮刀（骨）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】「字體大小」" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2013-01-10 更新 Ver1.1" & vbCrLf
        TextBox3.Text = TextBox3.Text + "【新增】「詳細」配方之參考合法" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "2013-01-02 更新 Ver1.0" & vbCrLf
        ' The oldest block ends with three breaks, leaving two blank lines before the closing
        ' note. That note ends without a break, so the text has no trailing empty line.
        TextBox3.Text = TextBox3.Text + "程式初步架構完成" & vbCrLf & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "Ver1.0 ~ Ver1.5 部分更新資料遺失"

    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 資訊ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton1_Click_1(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
