' Four click handlers turn buttons into a single-choice selector and show a fixed two-part listing
' for the chosen button. Each handler first resets Button1 through Button33 to black and paints
' its own button red. It then hides TextBox3 and TextBox4, clears CheckBox1 and shows TabControl1.
' Finally it replaces TextBox1 with a short table of leveled entries and TextBox2 with the same
' entries plus stat lines and component lists. No state is kept apart from these control
' properties, and each handler overwrites both text boxes, so clicks can come in any order and
' only the last one shows.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects Button9 and shows its 16 entries. The body matches the other three handlers line for
    ''' line up to the text, so a change to the shared reset steps has to be made in all four.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Sets every one of the 33 buttons, the clicked one included, to black before the next
        ' lines mark the selection. A button added to the group must be added to this list in
        ' every handler, or it keeps a stale red after another selection.
        Button1.ForeColor = Color.Black
        Button3.ForeColor = Color.Black
        Button2.ForeColor = Color.Black
        Button4.ForeColor = Color.Black
        Button6.ForeColor = Color.Black
        Button7.ForeColor = Color.Black
        Button14.ForeColor = Color.Black
        ' Runs after the blanket reset and overrides it for Button9 only, leaving exactly one red
        ' button. If it came before Button9's own black line, no button would stay highlighted.
        Button9.ForeColor = Color.Red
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
        ' Both boxes are hidden on every selection, and no handler here ever makes them visible
        ' again; that is left to other code on the form.
        TextBox3.Visible = False
        TextBox4.Visible = False
        ' Assigning False raises CheckedChanged only when the box was checked. So any handler for
        ' that event runs at this point, before TextBox1 and TextBox2 are refilled.
        CheckBox1.Checked = False
        ' Makes the tab control visible on every selection, even when it is already visible.
        TabControl1.Visible = True
        ' The first assignment uses = so the previous listing is discarded, and every later line
        ' appends with +=. Each entry is a leading number, a name, a tab, then space-separated
        ' tokens, followed by vbCrLf twice, giving a blank line between entries. Entries stay in
        ' nondecreasing order of the leading number (30, 40, 52 … 88).
        TextBox1.Text = "30 黑戒" + vbTab + vbTab + "魔 晶 白 雪" + vbCrLf + vbCrLf
        TextBox1.Text += "40 靈網護腕" + vbTab + "魔 草" + vbCrLf + vbCrLf
        TextBox1.Text += "52 紫仙旗袍" + vbTab + "魔 花" + vbCrLf + vbCrLf
        TextBox1.Text += "54 晚宴禮服" + vbTab + "魔" + vbCrLf + vbCrLf
        TextBox1.Text += "56 黑凜旗袍" + vbTab + "魔 花" + vbCrLf + vbCrLf
        TextBox1.Text += "58 黑奇岩靴" + vbTab + "魔 鈦" + vbCrLf + vbCrLf
        TextBox1.Text += "60 和平之力" + vbTab + "魔 金" + vbCrLf + vbCrLf
        ' A trailing space after a short name, or an extra vbTab, moves the token column further
        ' right. These differences are literal text; nothing measures the width at run time.
        TextBox1.Text += "64 紫光劍 " + vbTab + "魔 銅 赤 鋼" + vbCrLf + vbCrLf
        TextBox1.Text += "64 魔導娃娃" + vbTab + "魔 寶 草" + vbCrLf + vbCrLf
        TextBox1.Text += "66 幻影者 " + vbTab + "魔 錫 玉" + vbCrLf + vbCrLf
        ' A short name gets two vbTab characters so its token column lands where longer names
        ' reach with one.
        TextBox1.Text += "68 幽火" + vbTab + vbTab + "魔 銅" + vbCrLf + vbCrLf
        TextBox1.Text += "70 魔茲手套" + vbTab + "魔 葉 水" + vbCrLf + vbCrLf
        TextBox1.Text += "74 聖潔法杖" + vbTab + "魔 鈦 玉" + vbCrLf + vbCrLf
        TextBox1.Text += "76 慾望暗影" + vbTab + "魔 寶 鈦" + vbCrLf + vbCrLf
        TextBox1.Text += "80 御幣" + vbTab + vbTab + "魔 錫 鈦 花 羽" + vbCrLf + vbCrLf
        ' The last entry has no vbCrLf, so the box ends without a blank line. The 16 entries, with
        ' one blank line between each pair, come to 31 text lines.
        TextBox1.Text += "88 弒神陰陽服" + vbTab + "魔 草 皮 羽"
        ' TextBox2 lists the same entries in the same order as TextBox1. Each entry uses two
        ' lines: number, name, a tab and stat modifiers such as MATK+20 DEF-5, then a single
        ' vbCrLf. A new entry must go into both boxes at matching positions for the two views to
        ' agree.
        TextBox2.Text = "30 黑戒" + vbTab + vbTab + "MATK+20 DEF-5" + vbCrLf
        ' The component line begins with └ and joins its parts with " + ". It ends with vbCrLf
        ' twice, giving a blank line before the next entry's header.
        TextBox2.Text += "└ 龍麟魔髓 + 光輝耳環 + 白銀戒指 + 雪晶 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "40 靈網護腕" + vbTab + "SPD+12 MATK+8" + vbCrLf
        TextBox2.Text += "└ 18魔 + 18草" + vbCrLf + vbCrLf
        TextBox2.Text += "52 紫仙旗袍" + vbTab + "MATK+15 SPD+11" + vbCrLf
        TextBox2.Text += "└ 魔玉石 + 金絲旗袍 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "54 晚宴禮服" + vbTab + "MATK+27" + vbCrLf
        TextBox2.Text += "└ 魔玉石 + 獸骨鋼鐵劍 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "56 黑凜旗袍" + vbTab + "SPD+19 MATK+9" + vbCrLf
        TextBox2.Text += "└ 魔玉石 + 金絲旗袍 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "58 黑奇岩靴" + vbTab + "DEF+19 ATK+10" + vbCrLf
        TextBox2.Text += "└ 晚宴禮服 + 法王冠" + vbCrLf + vbCrLf
        TextBox2.Text += "60 和平之力" + vbTab + "MATK+30 MDEF+30" + vbCrLf
        TextBox2.Text += "└ 晚宴禮服 + 金臂護手" + vbCrLf + vbCrLf
        TextBox2.Text += "64 紫光劍 " + vbTab + "ATK+37 MATK+27" + vbCrLf
        TextBox2.Text += "└ 晚宴禮服 + 雲煙護手 + 赤鐵鎧甲 + 邪龍毒刀 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "64 魔導娃娃" + vbTab + "MATK+24 抗封印8%" + vbCrLf
        TextBox2.Text += "└ 和平之力 + 冰雪額冠 + 熱血臂章 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "66 幻影者 " + vbTab + "MATK+36 MDEF+30" + vbCrLf
        TextBox2.Text += "└ 幽火 + 飛鳥之杖 + 王者之戒" + vbCrLf + vbCrLf
        TextBox2.Text += "68 幽火" + vbTab + vbTab + "MATK+34 SPD+34" + vbCrLf
        TextBox2.Text += "└ 和平之力 + 翡翠重鞋 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "70 魔茲手套" + vbTab + "MATK+20 SPD+15" + vbCrLf
        TextBox2.Text += "└ 幽火 + 綠麻厚鞋 + 綠魔戰服 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "74 聖潔法杖" + vbTab + "MATK+45 SPD+29" + vbCrLf
        TextBox2.Text += "└ 幽火 + 藍鋼刺腕 + 王者之戒 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "76 慾望暗影" + vbTab + "MDEF+42 MATK+34" + vbCrLf
        TextBox2.Text += "└ 幽火 + 天翼法杖 + 寒雪盔 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "80 御幣" + vbTab + vbTab + "MATK+54 MDEF+26" + vbCrLf
        TextBox2.Text += "└ 慾望暗影 + 煉魔手套 + 耀月法杖 + 雪靈額盔 + 幻紫臂章" + vbCrLf + vbCrLf
        ' The two entries at 88 are the last in this handler, so they end the stat text.
        TextBox2.Text += "88 弒神陰陽服" + vbTab + "MATK+23 MDEF+16" + vbCrLf
        ' Like the end of TextBox1, this final component line has no trailing line break.
        TextBox2.Text += "└ 聖潔法杖 + 赤炎筒靴 + 魔紫法帽 + 幻紫臂章 + 書"
    End Sub

    ''' <summary>
    ''' Selects Button11 and shows 10 entries, leveled 36 to 86, with the same reset, hide and show
    ''' steps as Button9's handler.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Button1.ForeColor = Color.Black
        Button3.ForeColor = Color.Black
        Button2.ForeColor = Color.Black
        Button4.ForeColor = Color.Black
        Button6.ForeColor = Color.Black
        Button7.ForeColor = Color.Black
        Button14.ForeColor = Color.Black
        Button9.ForeColor = Color.Black
        ' Marks Button11 as the only red button, after all 33 have been set to black.
        Button11.ForeColor = Color.Red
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
        ' Starts a fresh TextBox1 listing with =. Entry 36 has a trailing space after its name, so
        ' its single tab lands at the same column as the four-character names.
        TextBox1.Text = "36 水晶刀 " + vbTab + "晶 木" + vbCrLf + vbCrLf
        TextBox1.Text += "38 水晶護手" + vbTab + "晶" + vbCrLf + vbCrLf
        TextBox1.Text += "40 黃石戒指" + vbTab + "晶 草" + vbCrLf + vbCrLf
        TextBox1.Text += "52 青魅戒指" + vbTab + "晶 草" + vbCrLf + vbCrLf
        TextBox1.Text += "62 黑蛇耳環" + vbTab + "晶 銀" + vbCrLf + vbCrLf
        TextBox1.Text += "64 誘惑項鍊" + vbTab + "晶" + vbCrLf + vbCrLf
        TextBox1.Text += "66 邪靈項鍊" + vbTab + "晶" + vbCrLf + vbCrLf
        TextBox1.Text += "70 反射項鍊" + vbTab + "晶" + vbCrLf + vbCrLf
        TextBox1.Text += "78 水晶鎧甲" + vbTab + "晶 鋼 鈦" + vbCrLf + vbCrLf
        ' Final entry, with no line break after it, so the 10 entries take 19 lines.
        TextBox1.Text += "86 弒神方天戟" + vbTab + "晶 木 鋁 鋼 鈦"
        ' Starts the stat text for the same 10 entries in the same order, again with a header line
        ' and a └ component line for each.
        TextBox2.Text = "36 水晶刀 " + vbTab + "ATK+18 DEF+18" + vbCrLf
        TextBox2.Text += "└ 光輝耳環 + 龍杖" + vbCrLf + vbCrLf
        TextBox2.Text += "38 水晶護手" + vbTab + "MATK+10 DEF+9" + vbCrLf
        TextBox2.Text += "└ 水晶刀 + 森林法杖" + vbCrLf + vbCrLf
        TextBox2.Text += "40 黃石戒指" + vbTab + "MDEF+12 DEF+8" + vbCrLf
        ' A number placed before a component name, as in 18水晶, is only displayed. Nothing here
        ' parses or sums it.
        TextBox2.Text += "└ 18水晶 + 18草" + vbCrLf + vbCrLf
        TextBox2.Text += "52 青魅戒指" + vbTab + "MDEF+16 SPD+10" + vbCrLf
        TextBox2.Text += "└ 黃石戒指 + 紅兜法袍 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "62 黑蛇耳環" + vbTab + "MATK+20,ATK+11" + vbCrLf
        TextBox2.Text += "└ 青魅戒指 + 銀翼法杖 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "64 誘惑項鍊" + vbTab + "MDEF+21 MATK+11" + vbCrLf
        TextBox2.Text += "└ 青魅戒指 + 水瓶額冠 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "66 邪靈項鍊" + vbTab + "MATK+45 DEF-12" + vbCrLf
        TextBox2.Text += "└ 青魅戒指 + 水瓶額冠 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "70 反射項鍊" + vbTab + "SPD+40 ATK-5" + vbCrLf
        TextBox2.Text += "└ 誘惑項鍊 + 勇者赤冠+  書" + vbCrLf + vbCrLf
        TextBox2.Text += "78 水晶鎧甲" + vbTab + "DEF+35 ATK+4" + vbCrLf
        TextBox2.Text += "└ 邪靈項鍊 + 刺擊西洋劍 + 寒雪盔 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "86 弒神方天戟" + vbTab + "ATK+66 SPD+20" + vbCrLf
        ' The last component line of this handler, with no trailing newline.
        TextBox2.Text += "└ 水晶戰甲 + 馭魂木屐 + 暗珠護腕 + 空鳴長劍 + 藍月雙刃"
    End Sub

    ''' <summary>
    ''' Selects Button12 and shows 12 entries, leveled 30 to 88, with the same selector steps as the
    ''' other handlers.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Button1.ForeColor = Color.Black
        Button3.ForeColor = Color.Black
        Button2.ForeColor = Color.Black
        Button4.ForeColor = Color.Black
        Button6.ForeColor = Color.Black
        Button7.ForeColor = Color.Black
        Button14.ForeColor = Color.Black
        Button9.ForeColor = Color.Black
        Button11.ForeColor = Color.Black
        ' Button12 becomes the single red button in the group.
        Button12.ForeColor = Color.Red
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
        ' Replaces TextBox1 with this handler's first entry. Later lines append entries at 34, 38,
        ' 46 and up to 88.
        TextBox1.Text = "30 淚之杖 " + vbTab + "雪 鈦 魔" + vbCrLf + vbCrLf
        TextBox1.Text += "34 綠珀項鍊" + vbTab + "雪" + vbCrLf + vbCrLf
        TextBox1.Text += "38 浪滔之杖" + vbTab + "雪 鍚" + vbCrLf + vbCrLf
        TextBox1.Text += "46 幸福御幣" + vbTab + "雪 木 魔" + vbCrLf + vbCrLf
        TextBox1.Text += "50 藍晶項鍊" + vbTab + "雪" + vbCrLf + vbCrLf
        TextBox1.Text += "58 雪晶頭盔" + vbTab + "雪 鑽" + vbCrLf + vbCrLf
        TextBox1.Text += "62 極地之爪" + vbTab + "雪 銅 鋼" + vbCrLf + vbCrLf
        TextBox1.Text += "66 闇羽頭盔" + vbTab + "雪 玉 錫" + vbCrLf + vbCrLf
        TextBox1.Text += "70 魔紋護腕" + vbTab + "雪 錫 魔" + vbCrLf + vbCrLf
        TextBox1.Text += "74 翠鷹護額" + vbTab + "雪 鈦 魔" + vbCrLf + vbCrLf
        TextBox1.Text += "82 聖潔十字項鍊" + vbTab + "雪 寶 銀" + vbCrLf + vbCrLf
        ' Ends the table without a trailing line break, giving 23 lines for 12 entries.
        TextBox1.Text += "88 蒼狂雙龍刀" + vbTab + "雪 赤 錫 鋼 鈦"
        ' Starts the paired stat text. Every header carries its stat modifiers after one tab, and
        ' the next line lists that entry's components.
        TextBox2.Text = "30 淚之杖 " + vbTab + "MATK+30" + vbCrLf
        ' A digit after a component name, as in 書4, is part of the displayed string and is not
        ' read by the code.
        TextBox2.Text += "└ 雪晶 + 雪晶 + 白鵝羽杖 + 魔法粉末 + 書4" + vbCrLf + vbCrLf
        TextBox2.Text += "34 綠珀項鍊" + vbTab + "DEF+17" + vbCrLf
        TextBox2.Text += "└ 淚之杖 + 猛虎皮衣" + vbCrLf + vbCrLf
        TextBox2.Text += "38 浪滔之杖" + vbTab + "MATK+26 MDEF+12" + vbCrLf
        TextBox2.Text += "└ 淚之杖 + 粹鍊煉錫材 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "46 幸福御幣" + vbTab + "DEF+23 MDEF+23" + vbCrLf
        TextBox2.Text += "└ 浪淘之杖 + 19木 + 18魔晶 + 書4" + vbCrLf + vbCrLf
        TextBox2.Text += "50 藍晶項鍊" + vbTab + "MATK+15 ATK+10" + vbCrLf
        TextBox2.Text += "└ 浪滔之杖 + 白靈戒指 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "58 雪晶頭盔" + vbTab + "ATK+20 DEF+9" + vbCrLf
        TextBox2.Text += "└ 藍晶項鍊 + 焰紅項鍊 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "62 極地之爪" + vbTab + "ATK+32 SPD+30" + vbCrLf
        TextBox2.Text += "└ 藍晶項鍊 + 夜叉鬼刀 + 搏鬥頭盔 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "66 闇羽頭盔" + vbTab + "MATK+20 MDEF+13" + vbCrLf
        TextBox2.Text += "└ 雪晶頭盔 + 聖珠鱗杖 + 血珠翼杖 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "70 魔紋護腕" + vbTab + "MDEF+25 MATK+10" + vbCrLf
        TextBox2.Text += "└ 暗羽頭盔 + 玄者之杖 + 幻影者" + vbCrLf + vbCrLf
        TextBox2.Text += "74 翠鷹護額" + vbTab + "MDEF+25 MATK+12" + vbCrLf
        TextBox2.Text += "└ 暗羽頭盔 + 幻影者 + 藍鋼刺腕 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "82 聖潔十字項鍊" + vbTab + "MDEF+28 MATK+13" + vbCrLf
        TextBox2.Text += "└ 翠鷹護額 + 白銀之星 + 星羽法仗 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "88 蒼狂雙龍刀" + vbTab + "ATK+54 SPD+34" + vbCrLf
        ' The last line of the Button12 listing, ending without a newline like the other handlers.
        TextBox2.Text += "└ 聖潔十字項鍊 + 晴焰關刀 + 禁靈法杖 + 霸者護腕 + 焰藍鎧甲"
    End Sub

    ''' <summary>
    ''' Selects Button13 and shows the shortest listing, 7 entries leveled 32 to 72. The reset and
    ''' visibility steps are identical to the other handlers.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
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
        ' Button13 is painted red after the blanket reset, so it is the only highlighted button.
        Button13.ForeColor = Color.Red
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
        ' Replaces TextBox1 content. Each of these entries has one token after the tab, apart from
        ' the later ones that add a second or third.
        TextBox1.Text = "32 雄鹿耳環" + vbTab + "鑽" + vbCrLf + vbCrLf
        TextBox1.Text += "40 黑鑽耳環" + vbTab + "鑽" + vbCrLf + vbCrLf
        TextBox1.Text += "48 焰紅項鍊" + vbTab + "鑽" + vbCrLf + vbCrLf
        TextBox1.Text += "56 藍鑽法冠" + vbTab + "鑽 鋼" + vbCrLf + vbCrLf
        TextBox1.Text += "60 邪鬼戒指" + vbTab + "鑽 草" + vbCrLf + vbCrLf
        TextBox1.Text += "64 賢者之戒" + vbTab + "鑽 魔" + vbCrLf + vbCrLf
        ' The final table entry; 7 entries with blank lines between them make 13 lines.
        TextBox1.Text += "72 藍鑽鷹護額" + vbTab + "鑽 鋼 魔"
        ' Starts TextBox2 for the same 7 entries. The header lines hold one or two stat modifiers,
        ' including negative ones such as DEF-10.
        TextBox2.Text = "32 雄鹿耳環" + vbTab + "SPD+10 ATK+6" + vbCrLf
        TextBox2.Text += "└ 精致鑽石 + 鐵護手" + vbCrLf + vbCrLf
        TextBox2.Text += "40 黑鑽耳環" + vbTab + "MATK+20" + vbCrLf
        TextBox2.Text += "└ 高密度鑽石 + 獸骨鋼鐵劍" + vbCrLf + vbCrLf
        TextBox2.Text += "48 焰紅項鍊" + vbTab + "MATK+18 MDEF+6" + vbCrLf
        TextBox2.Text += "└ 高密度鑽石 + 獸骨鋼鐵劍" + vbCrLf + vbCrLf
        TextBox2.Text += "56 藍鑽法冠" + vbTab + "MATK+28" + vbCrLf
        TextBox2.Text += "└ 焰紅項鍊 + 鋼鍊海賊帽" + vbCrLf + vbCrLf
        TextBox2.Text += "60 邪鬼戒指" + vbTab + "ATK+40 DEF-10" + vbCrLf
        TextBox2.Text += "└ 焰紅項鍊 + 靈草法帽 + 書" + vbCrLf + vbCrLf
        TextBox2.Text += "64 賢者之戒" + vbTab + "MDEF+25 MATK+7" + vbCrLf
        TextBox2.Text += "└ 邪鬼戒指 + 和平之力" + vbCrLf + vbCrLf
        TextBox2.Text += "72 藍鑽鷹護額" + vbTab + "MDEF+36" + vbCrLf
        ' Closes the stat text without a trailing line break, matching the end of every other
        ' listing in this class.
        TextBox2.Text += "└ 邪鬼戒指 + 精銳騎士戰靴 + 和平之力"
    End Sub
End Class
