' Four category buttons are handled here, and each one fills the display with fixed reference text
' built from string literals. Every handler first marks its own button red and all other buttons
' from Button1 to Button33 black. It then hides TextBox4, unchecks CheckBox1 and chooses one of
' two layouts: TabControl1 with TextBox1 and TextBox2, or TextBox3 on its own. In the tabbed
' layout, TextBox1 and TextBox2 get the same entries in the same order, a short form in the first
' and stats plus ingredients in the second, so the two lists must be edited together. No input is
' read, so clicking the buttons in any order gives the same result for the category last clicked.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tabbed category with 15 entries. Each entry starts with a number, and the numbers rise from
    ''' 36 to 82. The same entries are written to both TextBox1 and TextBox2.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' The 33 assignments below cover Button1 to Button33 exactly once each, in no numeric
        ' order, and only the clicked button gets Red. Each handler repeats the full list. A
        ' button left out of it would keep whatever colour it last had when another category is
        ' picked, so a new category button has to be added to every handler's list.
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
        ' The red assignment sits in the middle of the list rather than first. All of these
        ' assignments run before the form repaints, so their order has no visible effect.
        Button8.ForeColor = Color.Red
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

        '寶珠

        TextBox3.Visible = False
        ' With the hidden TextBox3 just above, these lines set up the tabbed layout. Button27 sets
        ' the opposite state, and no handler restores what another changed, so every handler sets
        ' all four properties itself.
        TextBox4.Visible = False
        ' Setting Checked to False raises CheckedChanged only when the box was checked. Any
        ' handler for that event therefore runs at most once per click, and not at all if the box
        ' was already clear.
        CheckBox1.Checked = False
        TabControl1.Visible = True

        ' This first assignment replaces the whole Text, which discards whatever another category
        ' left in TextBox1. Each entry is a number, a name, a tab, then single characters
        ' separated by spaces, and every entry in this list starts with 玉. Entries are separated
        ' by a blank line, and the last one has no line break, so the box does not end in empty
        ' lines.
        TextBox1.Text = "36 水玉項鍊" & vbTab & "玉" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "38 白靈戒指" & vbTab & "玉 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "42 紅玉耳環" & vbTab & "玉 銀" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "44 紅玉項鍊" & vbTab & "玉" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "46 紅火戒指" & vbTab & "玉 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "48 翡翠項鍊" & vbTab & "玉" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "54 黑晶耳環" & vbTab & "玉 銀" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "56 聖珠鱗杖" & vbTab & "玉" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "58 黑妖戒指" & vbTab & "玉 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "62 冰月魔杖" & vbTab & "玉 鈦 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "66 菁翠額鏈" & vbTab & "玉 金" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "72 聖法項鍊" & vbTab & "玉" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "74 翠刺法杖" & vbTab & "玉 錫 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "80 炙鷹法杖" & vbTab & "玉 赤 鈦" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "82 幻雪法杖" & vbTab & "玉 鋼 銀"

        ' Each entry here takes two lines plus a blank one. The first line is the number and name,
        ' a tab, then stat changes. The second line starts with └ and lists the ingredients joined
        ' by " + ". The last entry has no trailing break, just as in TextBox1.
        TextBox2.Text = "36 水玉項鍊" & vbTab & "MDEF+11 SPD+7" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黑玉 + 狼牙" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "38 白靈戒指" & vbTab & "MDEF+11 MATK+8" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黑玉 + 18草" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "42 紅玉耳環" & vbTab & "MATK+12 MDEF+9" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黑玉 + 18銀" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "44 紅玉項鍊" & vbTab & "MATK+13 ATK+9" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黑玉 + 黑玉" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "46 紅火戒指" & vbTab & "MATK+13 ATK+10" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黑玉 + 靈草法帽" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "48 翡翠項鍊" & vbTab & "MDEF+14 SPD+10" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黑玉 + 黑玉" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "54 黑晶耳環" & vbTab & "MATK+22 MaxSP+50" & vbCrLf
        ' Some ingredient lines name an earlier entry. Here the 54 entry starts with the name of
        ' the 44 entry, and the 62 and 82 entries start with the names of the 56 and 74 entries.
        ' Renaming an entry means updating both boxes and every └ line that mentions it.
        TextBox2.Text = TextBox2.Text & "└ 紅玉項鍊 + 精靈法杖 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "56 聖珠鱗杖" & vbTab & "MATK+30 SPD+26" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黑玉 + 黑玉" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "58 黑妖戒指" & vbTab & "ATK+18 MATK+11" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黑玉 + 靈草法帽 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "62 冰月魔杖" & vbTab & "MATK+40 MDEF+2" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 聖珠鱗杖 + 水瓶額冠 + 晚宴禮服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "66 菁翠額鏈" & vbTab & "MATK+23 SPD+10" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 王者之戒 + 藍星護腕" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "72 聖法項鍊" & vbTab & "MDEF+20 SPD+16" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 王者之戒 + 王者之戒 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "74 翠刺法杖" & vbTab & "MATK+48 MDEF+26" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 王者之戒 + 飛鳥之杖 + 和平之力 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "80 炙鷹法杖" & vbTab & "MATK+58 MDEF+22" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 聖法項鍊 + 赤焰大刀 + 紫鱗護額 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "82 幻雪法杖" & vbTab & "MATK+44 MDEF+38" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 翠刺法杖 + 刺刃鋼腕 + 星羽法杖 + 書"

    End Sub
    ''' <summary>
    ''' Tabbed category with 22 entries numbered from 40 to 80. Several entries share a number: two
    ''' at 52, three at 54 and two at 64. Entries with the same number appear in the order written
    ''' here, not in any sorted order.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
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
        ' Only Button23 turns red here, so it shows as the chosen category. The other 32 buttons
        ' are reset to black.
        Button23.ForeColor = Color.Red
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

        '限定

        TextBox3.Visible = False
        ' This is the same tabbed layout that Button8 and Button25 set. Because TextBox3 is hidden
        ' rather than cleared, its list stays in place for the next time Button27 shows it.
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = True

        ' Every entry in this list starts with 尼. The first assignment replaces the Text, and each
        ' later one appends an entry followed by a blank line. The final entry has no line break.
        TextBox1.Text = "40 荊棘蒙面裝" & vbTab & "尼 木" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "42 截語蒙面裝" & vbTab & "尼 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "44 聖潔法袍" & vbTab & "尼 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "46 忍者裝 " & vbTab & "尼 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "48 伊賀忍者服" & vbTab & "尼 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "50 甲賀忍者服" & vbTab & "尼 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "52 風魔忍者服" & vbTab & "尼 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "52 隱忍服 " & vbTab & "尼 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "54 服部忍者服" & vbTab & "尼 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "54 輕靈忍道服" & vbTab & "尼 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "54 岩飛蒙面裝" & vbTab & "尼 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "56 紫星法帽" & vbTab & "尼 花 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "58 蒼綠皮靴" & vbTab & "尼 皮 毛" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "60 炫綠長筒靴" & vbTab & "尼 皮 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "62 黑魔戰服" & vbTab & "尼 花 鋼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "64 惡魔法袍" & vbTab & "尼 花 草 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "64 綠魔戰服" & vbTab & "尼 葉" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "68 紅魔戰服" & vbTab & "尼 赤" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "70 翠綠長筒靴" & vbTab & "尼 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "72 蔚藍長筒靴" & vbTab & "尼 羽 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "74 天藍皮靴" & vbTab & "尼 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "80 爵影禮服" & vbTab & "尼 葉 皮 羽"

        ' There are 22 entries here, matching TextBox1 one for one. Many ingredient lines reuse
        ' earlier entries: the 46 entry is the first ingredient for the seven entries from 48 to
        ' 54, and the 62 entry feeds the 64, 68 and 74 entries.
        TextBox2.Text = "40 荊棘蒙面裝" & vbTab & "DEF+16 ATK+4" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 18尼龍 + 18木" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "42 截語蒙面裝" & vbTab & "SPD+21" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 18尼龍 + 18草" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "44 聖潔法袍" & vbTab & "MDEF+14 MATK+8" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 18尼龍 + 18魔" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "46 忍者裝 " & vbTab & "DEF+17 SPD+6" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 聖潔法袍 + 金絲旗袍" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "48 伊賀忍者服" & vbTab & "MATK+19 MDEF+5" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 忍者裝 + 金屬絲袍" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "50 甲賀忍者服" & vbTab & "DEF+18 SPD+7" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 忍者裝 + 金屬絲袍" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "52 風魔忍者服" & vbTab & "SPD+26" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 忍者裝 + 金屬絲袍" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "52 隱忍服 " & vbTab & "SPD+28 DEF-2" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 忍者裝 + 金屬絲袍" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "54 服部忍者服" & vbTab & "MDEF+20 SPD+7" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 忍者裝 + 金屬絲袍 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "54 輕靈忍道服" & vbTab & "SPD+26 MATK+1" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 忍者裝 + 金屬絲袍 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "54 岩飛蒙面裝" & vbTab & "SPD+27" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 忍者裝 + 金屬絲袍 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "56 紫星法帽" & vbTab & "MATK+23 SPD+5" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 伊賀忍者服 + 細綢旗袍 + 靈草法帽" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "58 蒼綠皮靴" & vbTab & "DEF+29" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 甲賀忍者服 + 獸人護手 + 黃霞絨服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "60 炫綠長筒靴" & vbTab & "DEF+20 MDEF+10" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 風魔忍者服 + 黑巫帽 + 紫仙旗袍 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "62 黑魔戰服" & vbTab & "MATK+36 SPD-5" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 服部忍者服 + 青木旗袍 + 邪龍毒刀 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "64 惡魔法袍" & vbTab & "MATK+39 DEF-7" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 岩飛蒙面裝 + 晚宴禮服 + 青木旗袍 + 法絲護腕 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "64 綠魔戰服" & vbTab & "MATK+18 SPD+14" & vbCrLf
        ' The 64 entry combines the 62 entry with another item. Because the 70 and 72 entries then
        ' start with the 64 entry's name, changing one name can affect several later lines.
        TextBox2.Text = TextBox2.Text & "└ 黑魔戰服 + 藍魔戰服" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "68 紅魔戰服" & vbTab & "MATK+34" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黑魔戰服 + 紅王輕鎧 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "70 翠綠長筒靴" & vbTab & "DEF+35" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 綠魔戰服 + 兔絨服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "72 蔚藍長筒靴" & vbTab & "DEF+18 MDEF+18" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 綠魔戰服 + 冰雪手套 + 和平之力 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "74 天藍皮靴" & vbTab & "DEF+27 MaxSp+100" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黑魔戰服 + 兔絨服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "80 爵影禮服" & vbTab & "DEF+20 MDEF+20" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 紅魔戰服 + 奔馳長筒靴 + 護盾皮鞋 + 韋馱靴 + 書"
    End Sub
    ''' <summary>
    ''' Non-tabbed category. It hides TabControl1 and shows TextBox3 with grouped lists of names,
    ''' and it never touches TextBox1 or TextBox2.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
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
        ' Button27 is the only button set red here. The other 32 buttons are set black in the same
        ' fixed order used by the other handlers.
        Button27.ForeColor = Color.Red
        Button29.ForeColor = Color.Black
        Button30.ForeColor = Color.Black
        Button33.ForeColor = Color.Black


        '附加系

        TextBox4.Visible = False
        CheckBox1.Checked = False
        ' TabControl1 is hidden, not cleared. TextBox1 and TextBox2 keep the last tabbed
        ' category's text, which is replaced only when one of the tabbed handlers runs again.
        TabControl1.Visible = False
        TextBox3.Visible = True


        ' This replaces TextBox3's Text and then builds eight groups. Each group is a header
        ' inside 【 】 followed by names separated by 、 and a blank line. The first group's names
        ' span two lines because a vbCrLf is placed in the middle of the next statement. The last
        ' group ends without a line break.
        TextBox3.Text = "【 鐵系 】" & vbCrLf
        TextBox3.Text = TextBox3.Text & "殺手刃、武士刃、武士頭、武士鞋、武士衣、" & vbCrLf & "騎士槍、騎士頭、騎士衣、騎士腕、騎士鞋" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "【 皮系 】" & vbCrLf
        TextBox3.Text = TextBox3.Text & "牧師鞋、智者鞋、智者頭、殺手腕、殺手鞋" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "【 花系 】" & vbCrLf
        TextBox3.Text = TextBox3.Text & "牧師腕、先知腕、智者腕、智者衣、殺手衣" & vbCrLf & vbCrLf


        TextBox3.Text = TextBox3.Text & "【 葉系 】" & vbCrLf
        TextBox3.Text = TextBox3.Text & "先知頭、先知衣、先知鞋、殺手頭" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "【 草系 】" & vbCrLf
        TextBox3.Text = TextBox3.Text & "牧師衣" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "【 金系 】" & vbCrLf
        TextBox3.Text = TextBox3.Text & "武士腕" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "【 錫系 】" & vbCrLf
        TextBox3.Text = TextBox3.Text & "牧師杖、智者杖、先知杖、牧師頭" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "【 鋼系 】" & vbCrLf
        TextBox3.Text = TextBox3.Text & "抗封杖"
    End Sub
    ''' <summary>
    ''' Tabbed category with 11 entries numbered from 40 to 86. Two entries share the number 62.
    ''' Both TextBox1 and TextBox2 are filled in the same order.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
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
        ' Only Button25 turns red. Like the other handlers, this one resets all 32 other category
        ' buttons to black.
        Button25.ForeColor = Color.Red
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

        '盾戰

        TextBox3.Visible = False
        ' This restores the tabbed layout that Button27 may have hidden, with TextBox3 hidden just
        ' above it. TabControl1 must become visible again, because this handler is the only thing
        ' that shows it for this category.
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = True

        ' Every entry starts with 鋁, and the first assignment clears any earlier category's text.
        ' The number of material characters grows from one or two in the early entries to four in
        ' the last one.
        TextBox1.Text = "40 青雲頭盔" & vbTab & "鋁 鋼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "42 白鐵短臂" & vbTab & "鋁" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "46 翠綠護腕" & vbTab & "鋁 鈦" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "54 闇綠長靴" & vbTab & "鋁 鋼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "60 黃霞頭盔" & vbTab & "鋁 鋼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "62 荒日護腕" & vbTab & "鋁 鋼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "62 烈紅護手" & vbTab & "鋁 赤" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "68 炙鷹護額" & vbTab & "鋁 赤 鋼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "70 鍛天護腕" & vbTab & "鋁 鋼 鈦" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "78 暗珠護腕" & vbTab & "鋁 鋼 鐵" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "86 闇魔法杖" & vbTab & "鋁 鋼 寶 鈦"


        ' The ingredient lines chain strongly here. The 54 entry is the first ingredient for the
        ' 60, 62, 62 and 68 entries, the 70 entry starts with the 62 entry 烈紅護手, and the 86 entry
        ' starts with the 78 entry 暗珠護腕.
        TextBox2.Text = "40 青雲頭盔" & vbTab & "SPD+20" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 飛船掌舵裝置 + 海藍鱗甲 + 飛船掌舵裝置" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "42 白鐵短臂" & vbTab & "SPD+21" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 青雲角盔 + 20木" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "46 翠綠護腕" & vbTab & "DEF+23" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 青雲角盔 + 黃昏角盔" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "54 闇綠長靴" & vbTab & "DEF+30 SPD-3" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 白鐵短臂  +獸骨鋼鐵劍 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "60 黃霞頭盔" & vbTab & "DEF+30" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 闇綠長靴 + 邪龍毒刀 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "62 荒日護腕" & vbTab & "DEF+31" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 闇綠長靴 + 邪龍毒刀 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "62 烈紅護手" & vbTab & "ATK+9 DEF+22" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 闇綠長靴 + 波瀾鐵劍 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "68 炙鷹護額" & vbTab & "DEF+22 ATK+14" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 闇綠長靴 + 赤鐵鎧甲 + 邪龍毒刀 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "70 鍛天護腕" & vbTab & "DEF+30 ATK+5" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 烈紅護手 + 波浪鋼鐵劍 + 藍鋼護婉 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "78 暗珠護腕" & vbTab & "DEF+30ATK+9" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 炙膺護額  + 海王尖槍 + 血珠護腕 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "86 闇魔法杖" & vbTab & "MATK+65MDEF+21" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 暗珠護腕 + 刺刃鋼腕 + 白銀之星 + 藍月雙刃 + 書"
    End Sub
End Class
