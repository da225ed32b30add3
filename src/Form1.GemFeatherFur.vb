' Three click handlers each switch the form to one category of a level-ordered reference list.
' Each one runs the same sequence: it recolors Button1 to Button33 so that only the clicked button
' is red, hides TextBox3 and TextBox4, clears CheckBox1, shows TabControl1, and then rebuilds
' TextBox1 and TextBox2 from string literals. TextBox1 gets one short line per entry: a level, a
' name, a Tab, then one-character tags separated by spaces. TextBox2 gets a two-line block per
' entry: the same level and name, a Tab, stat bonuses, and then a └ line of names joined by +.
' Both boxes list the same entries in the same order, so an edit to one list needs the matching
' edit in the other.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects the category whose TextBox1 entries all start with the 寶 tag. Every button's color
    ''' is set explicitly, so the result does not depend on which button was red before. A button
    ''' added to the form would keep whatever color it last had unless each handler also sets it.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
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

        ' Button19 is the only button set to red. The order of these color assignments does not
        ' matter, as long as no later line sets Button19 back to black.
        Button19.ForeColor = Color.Red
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
        ' These resets happen on every category switch, so the form ends up in the same view
        ' whichever state it was in before. The other two handlers repeat these four lines
        ' unchanged.
        TextBox3.Visible = False
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = True
        ' This first assignment has no TextBox1.Text & prefix, so it discards whatever an earlier
        ' click left in the box; every later line appends. An entry becomes, for example, "28
        ' 焰紅戒指" + Tab + "寶" + CR LF + CR LF, and the doubled line break leaves a blank line
        ' between entries.
        TextBox1.Text = "28 焰紅戒指" & vbTab & "寶" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "40 飛龍羽杖" & vbTab & "寶 羽" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "42 紫金香之杖" & vbTab & "寶" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "46 光織羽杖" & vbTab & "寶 羽" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "48 玉雷魔杖" & vbTab & "寶" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "60 冰雪額冠" & vbTab & "寶" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "68 天翼法杖" & vbTab & "寶 銀" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "72 蒼鷹法杖" & vbTab & "寶 銀 玉 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "74 白銀之星" & vbTab & "寶 白" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "76 災禍之星" & vbTab & "寶 鋁 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "78 黃金法杖" & vbTab & "寶 花 金 錫 魔" & vbCrLf & vbCrLf
        ' The last entry has no trailing line breaks, so the box ends on this line rather than on
        ' an empty one.
        TextBox1.Text = TextBox1.Text & "86 銀鷹之杖" & vbTab & "寶 鈦 鋼 鋁"

        ' TextBox2 mirrors TextBox1 entry for entry. After the Tab come one or two stat bonuses,
        ' followed by a single CR LF, then the └ line and two CR LF pairs. Like TextBox1, its
        ' first assignment overwrites the previous category's text.
        TextBox2.Text = "28 焰紅戒指" & vbTab & "ATK+14" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 無暇藍寶石 + 無暇藍寶石" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "40 飛龍羽杖" & vbTab & "MATK+40" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 無暇藍寶石 + 異刺羽毛" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "42 紫金香之杖" & vbTab & "MATK+21 MDEF+21" & vbCrLf
        ' The / in this └ line is displayed as it stands. No code parses these lines, so any
        ' separator written here appears to the user unchanged.
        TextBox2.Text = TextBox2.Text & "└ 無暇藍寶石 / 無暇紅寶石 + 狼牙" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "46 光織羽杖" & vbTab & "MATK+46" & vbCrLf
        ' A └ line can name another entry of the same list; here it names 飛龍羽杖 from level 40.
        ' Nothing checks these references in code, so renaming an entry means editing every line
        ' that mentions it by hand.
        TextBox2.Text = TextBox2.Text & "└ 飛龍羽杖 + 褐羽帽" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "48 玉雷魔杖" & vbTab & "SPD+30 MDEF+18" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 紫金香之杖 + 獸骨鋼鐵劍 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "60 冰雪額冠" & vbTab & "DEF+20 SPD+10" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 玉雷魔杖 + 翡翠項鍊 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "68 天翼法杖" & vbTab & "MATK+38 SPD+30" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 冰雪額冠 + 嵐銀額鏈 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "72 蒼鷹法杖" & vbTab & "MATK+44 MDEF+28" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 法王戒+嵐銀額鏈+王者戒+和平之力+書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "74 白銀之星" & vbTab & "MATK+37" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 天翼法杖 + 耀眼鎧甲 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "76 災禍之星" & vbTab & "MATK56 MDEF+20" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 天翼法杖 + 炙鷹護額 + 幽火 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "78 黃金法杖" & vbTab & "MATK+50 MDEF+28" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 白銀之星 + 黑霧神主服 + 黃金戰槍 + 聖光法杖 + 明王劍" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "86 銀鷹之杖" & vbTab & "MDEF+65 MATK+21" & vbCrLf
        ' Like the last TextBox1 line, this ends without line breaks, so both boxes finish on
        ' their final entry.
        TextBox2.Text = TextBox2.Text & "└ 白銀之星 + 霸者之劍 + 鷹翼護額 + 鍛天護腕 + 書4"

    End Sub

    ''' <summary>
    ''' Selects the category whose TextBox1 entries all start with the 羽 tag. Apart from which
    ''' button turns red and the text it writes, its steps match Button19_Click.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Button1.ForeColor = Color.Black
        Button3.ForeColor = Color.Black
        Button2.ForeColor = Color.Black

        ' Button4 turns red here, and Button19, which the handler above left red, is set back to
        ' black further down.
        Button4.ForeColor = Color.Red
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
        TextBox3.Visible = False
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = True

        ' This list has 23 entries in written order, and the code does no sorting. The same level
        ' can appear twice, as with the two entries at 60 and the two at 80. Each assignment reads
        ' and rebuilds the whole Text string, so every appended line copies everything already in
        ' the box.
        TextBox1.Text = "40 褐羽帽 " & vbTab & "羽" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "42 風魔疾速裝" & vbTab & "羽 尼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "48 奇異鳥羽鞋" & vbTab & "羽 花" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "50 盜賊手套" & vbTab & "羽 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "52 翔羽靴 " & vbTab & "羽" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "54 疾速短靴" & vbTab & "羽 皮 尼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "56 炫羽靴 " & vbTab & "羽 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "58 灰濛筒靴" & vbTab & "羽 草" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "60 紫光翔靴" & vbTab & "羽 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "60 雪晶長筒靴" & vbTab & "羽 草 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "62 冰雪手套" & vbTab & "羽 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "64 大魔導鞋" & vbTab & "羽 草 尼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "66 幻茲手套" & vbTab & "羽 花 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "68 韋馱靴 " & vbTab & "羽 皮 毛" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "70 疾襲功夫裝" & vbTab & "羽 尼 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "72 聖法皮靴" & vbTab & "羽 皮 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "74 幻紫臂章" & vbTab & "羽 草 魔" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "76 幻紫皮靴" & vbTab & "羽 葉 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "78 闇影之法" & vbTab & "羽 花 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "80 幻橘禮服" & vbTab & "羽 毛 尼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "80 炫綠皮靴" & vbTab & "羽 草 尼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "86 翠語絲服" & vbTab & "羽 草 尼" & vbCrLf & vbCrLf
        ' The final entry has no trailing breaks. With five tags, it has the longest tag set in
        ' this list; every other entry has one to three.
        TextBox1.Text = TextBox1.Text & "88 極地霸者" & vbTab & "羽 草 皮 鈦 魔"

        ' The text after the Tab is one or two NAME+value pairs separated by a space. For example,
        ' "40 褐羽帽 " + Tab + "MATK+14 DEF+6" is followed by CR LF and "└ 18羽 + 風魔手套". The space
        ' before the Tab belongs to the name and also appears in the TextBox1 entry.
        TextBox2.Text = "40 褐羽帽 " & vbTab & "MATK+14 DEF+6" & vbCrLf
        ' A number written directly before a name in a └ line, as in 18羽, is plain display text.
        ' The code does no arithmetic on it.
        TextBox2.Text = TextBox2.Text & "└ 18羽 + 風魔手套" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "42 風魔疾速裝" & vbTab & "SPD+15 DEF+6" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 18羽 + 18尼" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "48 奇異鳥羽鞋" & vbTab & "MATK+18 SPD+6" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 風魔疾速裝 + 金絲旗袍" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "50 盜賊手套" & vbTab & "SPD+20 DEF+5" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 奇異鳥羽鞋 + 鋼刺護腕" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "52 翔羽靴 " & vbTab & "SPD+26" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 奇異鳥羽靴 + 翡翠項鍊" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "54 疾速短靴" & vbTab & "SPD+20 DEF+7" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 風魔疾速裝 + 紅麟皮鞋 + 荊棘蒙面裝 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "56 炫羽靴 " & vbTab & "SPD+22 MATK+6" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 奇異鳥羽鞋 + 紅蓮靴 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "58 灰濛筒靴" & vbTab & "DEF+16 MDEF+13" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 奇異鳥羽鞋 + 靈草法帽 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "60 紫光翔靴" & vbTab & "SPD+30" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 奇異鳥羽鞋 + 紅衣主教帽 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "60 雪晶長筒靴" & vbTab & "MDEF+20 SPD+10" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 盜賊手套 + 靈草法帽 + 50皮 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "62 冰雪手套" & vbTab & "MATK+18 MDEF+13" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 盜賊手套 + 50皮 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "64 大魔導鞋" & vbTab & "MDEF+32" & vbCrLf
        ' This └ line names 翔羽靴, an entry at level 52 in this same list, so renaming that entry
        ' would require editing this line too.
        TextBox2.Text = TextBox2.Text & "└ 翔羽靴 + 黃昏筒靴 + 風魔忍者服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "66 幻茲手套" & vbTab & "MDEF+33" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 疾速短靴 + 青木旗袍 + 晚宴禮服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "68 韋馱靴 " & vbTab & "SPD+34" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 紫光翔靴 + 紅龍皮腕 + 蔚藍手套 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "70 疾襲功夫裝" & vbTab & "SPD+18 DEF+17" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 冰雪手套 + 黑魔戰服 + 兔絨服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "72 聖法皮靴" & vbTab & "MATK+28 MDEF+8" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 紫光翔靴 + 狼牙鬥服 + 和平之力 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "74 幻紫臂章" & vbTab & "MATK+27 SPD+10" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 冰雪手套 + 青藍手套 + 和平之力 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "76 幻紫皮靴" & vbTab & "MDEF+24 DEF+14" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 幻茲手套 + 綠林長靴 + 長筒布靴 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "78 闇影之法" & vbTab & "MATK+22 MDEF+17" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 幻茲手套 + 長白手套 + 長筒布靴 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "80 幻橘禮服" & vbTab & "MDEF+20 DEF+20" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 韋馱靴 + 影白手套 + 紅魔戰服" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "80 炫綠皮靴" & vbTab & "MDEF+20 DEF+20" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 韋馱靴 + 藍龍戰袍 + 紅魔戰服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "86 翠語絲服" & vbTab & "MDEF+30 MATK+13" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 幻紫皮靴 + 赤炎筒靴 + 天藍皮靴 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "88 極地霸者" & vbTab & "MATK+44" & vbCrLf
        ' Unlike the └ lines above it, this one has no trailing line breaks, so it is the last
        ' line in TextBox2.
        TextBox2.Text = TextBox2.Text & "└ 炫綠皮靴 + 武者鬥服 + 酷橘皮靴 + 焰藍鎧甲 + 御幣"

    End Sub

    ''' <summary>
    ''' Selects the category whose TextBox1 entries all start with the 毛 tag, using the same steps
    ''' as the other two handlers.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Button1.ForeColor = Color.Black
        Button3.ForeColor = Color.Black
        Button2.ForeColor = Color.Black
        Button4.ForeColor = Color.Black
        Button6.ForeColor = Color.Black

        ' Only Button7 turns red. Button4 and Button19, which the other handlers turn red, are
        ' among the buttons set back to black.
        Button7.ForeColor = Color.Red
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
        ' These are the same resets as in the other handlers, so switching between any two
        ' categories leaves these four controls in the same state.
        TextBox3.Visible = False
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = True
        ' This list has 17 entries, with levels rising from 40 to 82 in written order. Every
        ' entry's tag list starts with 毛, and some entries add one or two further tags.
        TextBox1.Text = "40 藍帶履鞋" & vbTab & "毛" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "42 魔皮帽 " & vbTab & "毛" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "50 黃霞絨服" & vbTab & "毛" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "52 黃昏皮靴" & vbTab & "毛" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "54 紫魅頭巾" & vbTab & "毛 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "58 蔚藍手套" & vbTab & "毛 尼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "60 隱者蒙面裝" & vbTab & "毛 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "62 暗羽功夫裝" & vbTab & "毛 羽" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "64 灰濛之靴" & vbTab & "毛" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "66 紫魔戰服" & vbTab & "毛 魔 尼" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "68 影白手套" & vbTab & "毛 皮 羽" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "70 金龍旗袍" & vbTab & "毛 羽 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "72 藍虹武鬥服" & vbTab & "毛 羽 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "74 藍天牛仔靴" & vbTab & "毛 皮" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "78 寂靜之服" & vbTab & "毛 草 羽" & vbCrLf & vbCrLf
        TextBox1.Text = TextBox1.Text & "80 幻銀皮靴" & vbTab & "毛 水 皮" & vbCrLf & vbCrLf
        ' 熱血頭帶 is the last entry, so it gets no trailing breaks.
        TextBox1.Text = TextBox1.Text & "82 熱血頭帶" & vbTab & "毛 羽 雪"

        ' The first assignment again replaces the previous category's TextBox2 text. The space
        ' after 魔皮帽 two lines down is part of that name here, just as it is in TextBox1.
        TextBox2.Text = "40 藍帶履鞋" & vbTab & "DEF+18 SPD+2" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 18毛 + 風魔手套" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "42 魔皮帽 " & vbTab & "MATK+16 DEF+5" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 18毛 + 風魔手套" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "50 黃霞絨服" & vbTab & "DEF+20 SPD+5" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 魔皮帽 + 獸骨鋼鐵劍" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "52 黃昏皮靴" & vbTab & "DEF+26" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 魔皮帽 + 獸骨鋼鐵劍 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "54 紫魅頭巾" & vbTab & "DEF+22 SPD+5" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 魔皮帽 + 紅麟皮鞋 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "58 蔚藍手套" & vbTab & "DEF+29" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黃霞絨服 + 甲賀忍者服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "60 隱者蒙面裝" & vbTab & "SPD+25 DEF+5" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黃霞絨服 + 隱敝鬥服" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "62 暗羽功夫裝" & vbTab & "SPD+16 DEF+15" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黃霞絨服 + 盜賊手套+書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "64 灰濛之靴" & vbTab & "DEF+22 SPD+10" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 黃霞絨服 + 黑玉 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "66 紫魔戰服" & vbTab & "MATK+33" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 紫魅頭巾 + 晚宴禮服 + 岩飛蒙面裝 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "68 影白手套" & vbTab & "DEF+34" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 暗羽功夫裝 + 冰雪手套 + 兔絨服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "70 金龍旗袍" & vbTab & "MATK+18 SPD+17" & vbCrLf
        ' The └ lines for 影白手套, 金龍旗袍 and 藍虹武鬥服 are identical text. Each entry holds its own copy,
        ' so editing one leaves the other two unchanged.
        TextBox2.Text = TextBox2.Text & "└ 暗羽功夫裝 + 冰雪手套 + 兔絨服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "72 藍虹武鬥服" & vbTab & "SPD+30 ATK+6" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 暗羽功夫裝 + 冰雪手套 + 兔絨服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "74 藍天牛仔靴" & vbTab & "DEF+37" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 暗羽功夫裝 + 兔絨服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "78 寂靜之服" & vbTab & "MDEF+25 DEF+14" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 紫魔戰服 + 藍龍戰袍 + 幻茲手套 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "80 幻銀皮靴" & vbTab & "DEF+28 MDEF+12" & vbCrLf
        TextBox2.Text = TextBox2.Text & "└ 藍虹武鬥服 + 翠綠長筒靴 + 迅狼鬥服 + 書" & vbCrLf & vbCrLf
        TextBox2.Text = TextBox2.Text & "82 熱血頭帶" & vbTab & "SPD+28 ATK+13" & vbCrLf
        ' The final line has no trailing breaks. It names 藍天牛仔靴 and 紫魔戰服's neighbor list entries
        ' only as text, so they must be kept in step with this list by hand.
        TextBox2.Text = TextBox2.Text & "└ 藍天牛仔靴 + 幻紫臂章 + 翠鷹護額 + 書"

    End Sub


End Class
