' Shows a reference view chosen by Button1. Clicking it highlights Button1 in red and sets every
' other numbered button to black. It then hides the two extra text boxes, clears CheckBox1 and
' reveals TabControl1. It fills TextBox1 with a compact list of level, item name and material
' keywords. TextBox2 gets the same items in the same order, each with its stat bonuses and a
' second line listing the items it is combined from. Red text is the only record of which button
' is active, so a handler like this must reset all the others, and InitializeComponent must run
' before any control is used.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields let the Handles clauses in this class attach to their events.
    ''' Button1_Click resets CheckBox1 and TextBox4 to a known state.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 更新の新裝備ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label

    ''' <summary>
    ''' InitializeComponent creates and lays out the controls. Before it runs, the WithEvents fields
    ''' are Nothing, so it must stay the first statement before any control is touched.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' With no Handles clause, this runs only if it is attached with AddHandler. As written it does
    ''' nothing.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Has no Handles clause either, so it only runs if attached with AddHandler. Its body is
    ''' empty.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' Switches the form to this view. It recolours the buttons, resets the auxiliary controls, and
    ''' rebuilds both text boxes from scratch. Running it again therefore gives the same result
    ''' rather than appending a second copy.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The active button is marked only by its ForeColor. The following lines set all 32 other
        ' buttons, Button2 through Button33, to black, so that only one red button remains
        ' whichever one was selected before.
        Button1.ForeColor = Color.Red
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




        ' Hiding TextBox3 and TextBox4 clears output that another view may have left showing. This
        ' leaves only TextBox1 and TextBox2 with content for this view.
        TextBox3.Visible = False
        TextBox4.Visible = False

        ' Setting Checked to False raises CheckedChanged if the box was ticked. Any handler bound
        ' to that event runs here, before the text boxes are filled.
        CheckBox1.Checked = False

        ' TabControl1 is made visible because the two text boxes filled below are shown through
        ' it.
        TabControl1.Visible = True


        ' The first assignment replaces rather than appends, which clears whatever text the box
        ' held. Every later line reads the current Text and writes it back longer. Each write
        ' raises TextChanged, which goes to the empty handler at the bottom. Entries are a level,
        ' a space, the name, a tab, then space-separated material keywords, with a blank line
        ' between entries.
        TextBox1.Text = "40 賢者法帽" & vbTab & "花 草" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "40 穿心革腕" & vbTab & "花 魔" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "40 魔法手套" & vbTab & "花 魔" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "42 巫師手套" & vbTab & "花 魔" & vbNewLine & vbNewLine
        ' Two-character names get a second vbTab so the material column lines up with the longer
        ' names. For example, 42 禮服 needs two tabs to reach the same tab stop as 42 晨曦禮服.
        TextBox1.Text = TextBox1.Text & "42 禮服" & vbTab & vbTab & "花 草" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "42 晨曦禮服" & vbTab & "花 草" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "42 金絲旗袍" & vbTab & "花 金" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "44 大魔手套" & vbTab & "花 魔" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "44 手工禮服" & vbTab & "花 草" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "46 超法手套" & vbTab & "花 皮 魔" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "46 金屬絲袍" & vbTab & "花 鋼" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "48 應援頭巾" & vbTab & "花 草" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "48 細綢旗袍" & vbTab & "花 草" & vbNewLine & vbNewLine
        ' The name keeps a trailing space before its tab. TextBox2 uses exactly the same text, so
        ' the two lists still match entry for entry.
        TextBox1.Text = TextBox1.Text & "48 紫靈靴 " & vbTab & "花 金" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "50 靈能手套" & vbTab & "花 魔" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "50 灰袍" & vbTab & vbTab & "花 草" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "50 黃昏禮服" & vbTab & "花 草" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "50 紅絲絨服" & vbTab & "花 草" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "52 雨天娃娃" & vbTab & "花 玉" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "52 銀絲法袍" & vbTab & "花 銀" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "54 淺紫手套" & vbTab & "花 草" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "54 青木旗袍" & vbTab & "花" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "56 紫絨靴 " & vbTab & "花 羽" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "56 銀絲履鞋" & vbTab & "花 銀" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "56 淺紫筒靴" & vbTab & "花 葉" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "58 魔封手套" & vbTab & "花 銀" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "60 晴天娃娃" & vbTab & "花 寶 草" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "60 能量法袍" & vbTab & "花 魔" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "60 碧藍繩鞋" & vbTab & "花 草" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "64 芬絲琪手套" & vbTab & "花 皮" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "64 輕靈絲袍" & vbTab & "花 草" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "66 長白手套" & vbTab & "花 草" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "66 紅龍戰袍" & vbTab & "花 草 金" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "68 狂戰鬥服" & vbTab & "花 皮" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "70 極炎功夫裝" & vbTab & "花 皮" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "72 黑霧神主服" & vbTab & "花 草" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "74 煉魔手套" & vbTab & "花 皮 魔" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "76 魔龍戰袍" & vbTab & "花 金 魔" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "78 藍羽功夫裝" & vbTab & "花" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "80 潔藍護腕" & vbTab & "花 魔" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "84 黑主教袍" & vbTab & "花 金 草" & vbNewLine & vbNewLine
        TextBox1.Text = TextBox1.Text & "86 極道功夫裝" & vbTab & "花 皮" & vbNewLine & vbNewLine
        ' The last entry has no trailing vbNewLine pair, so the box ends on this line instead of
        ' on blank lines.
        TextBox1.Text = TextBox1.Text & "88 煌龍戰袍" & vbTab & "花 皮 羽 魔"

        ' TextBox2 repeats the TextBox1 entries in the same order and with the same level and name
        ' prefix. Each entry takes two lines: the name, a tab and its stat changes, then a line
        ' starting with └ that lists what it is made from. A blank line separates entries.
        TextBox2.Text = "40 賢者法帽" & vbTab & "MDEF+13 MATK+7" & vbNewLine
        ' Lines starting with └ are ingredients for the entry just above. Here the 40 賢者法帽 entry
        ' is made from 蠶絲旗袍 plus 黑巫法帽. Many ingredients are themselves entries in this list, such
        ' as 金絲旗袍 at level 42, which is later used for level 46 and 48 items.
        TextBox2.Text = TextBox2.Text & "└ 蠶絲旗袍 + 黑巫法帽" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "40 穿心革腕" & vbTab & "SPD+11 ATK+9" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 蠶絲旗袍 + 龍鱗魔髓" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "40 魔法手套" & vbTab & "MATK+20" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 蠶絲旗袍 + 龍鱗魔髓" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "42 巫師手套" & vbTab & "MATK+16 MDEF+5" & vbNewLine
        ' A number in front of a keyword is written exactly as shown, for example 18花 + 18魔. It
        ' pairs with the plain 花 魔 keywords for the same item in TextBox1.
        TextBox2.Text = TextBox2.Text & "└ 18花 + 18魔" & vbNewLine & vbNewLine

        ' As in TextBox1, the two-character name 禮服 gets a double tab so its stats line up with
        ' the other rows.
        TextBox2.Text = TextBox2.Text & "42 禮服" & vbTab & vbTab & "MDEF+5 MATK+16" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 18花 + 18草" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "42 晨曦禮服" & vbTab & "MATK+16 DEF+5" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 18花 + 18草" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "42 金絲旗袍" & vbTab & "MATK+11 MDEF+10" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 18花 + 18金" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "44 大魔手套" & vbTab & "MATK+22" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 18花 + 18魔" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "44 手工禮服" & vbTab & "MDEF+16 MATK+6" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 18花 + 18草" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "46 超法手套" & vbTab & "MDEF+17 MATK+6" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 金絲旗袍 + 星光法帽 + 魔玉石" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "46 金屬絲袍" & vbTab & "MATK+14 DEF+9" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 金絲旗袍 + 獸骨鋼鐵劍" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "48 應援頭巾" & vbTab & "SPD+19 ATK+5" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 18花 + 18草 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "48 細綢旗袍" & vbTab & "MDEF+21 MATK+3" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 金絲旗袍 + 藍靈靴" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "48 紫靈靴 " & vbTab & "SPD+16 MATK+8" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 18花 + 18金 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "50 靈能手套" & vbTab & "MATK+23 DEF+2" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 巫師手套 + 魔玉石 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "50 灰袍" & vbTab & vbTab & "SPD+25" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 大魔手套 + 水絲旗袍" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "50 黃昏禮服" & vbTab & "MDEF+13 DEF+12" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 大魔手套 + 水絲旗袍" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "50 紅絲絨服" & vbTab & "MATK+13 DEF+12" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 大魔手套 + 水絲旗袍" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "52 雨天娃娃" & vbTab & "SPD+21 MaxSP+50" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 50花 + 黑玉" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "52 銀絲法袍" & vbTab & "MDEF+26" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 金絲旗袍 + 惡魔法杖 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "54 淺紫手套" & vbTab & "MATK+27" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 應援頭巾 + 靈草法帽" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "54 青木旗袍" & vbTab & "SPD+17 DEF+10" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 50花 + 黑玉" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "56 紫絨靴 " & vbTab & "SPD+28" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 雨天娃娃 + 翔羽鞋" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "56 銀絲履鞋" & vbTab & "SPD+18 DEF+10" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 金絲旗袍 + 惡魔法杖 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "56 淺紫筒靴" & vbTab & "MDEF+28" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 應援頭巾 + 輕靈護腕 + 書" & vbNewLine & vbNewLine

        ' A stat can be negative and is shown with a minus sign, as in MATK-2. The text is
        ' displayed as written and not parsed.
        TextBox2.Text = TextBox2.Text & "58 魔封手套" & vbTab & "MDEF+31 MATK-2" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 金屬絲袍 + 白銀之斧 + 書" & vbNewLine & vbNewLine

        ' Bonuses are not limited to the ATK, DEF, MATK, MDEF and SPD forms. This one includes a
        ' percentage, and 雨天娃娃 includes MaxSP+50, so nothing here assumes a fixed stat format.
        TextBox2.Text = TextBox2.Text & "60 晴天娃娃" & vbTab & "SPD+22 抗封印+8%" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 應援頭巾 + 玉雷魔杖 + 靈草法帽 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "60 能量法袍" & vbTab & "MATK+30" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 青木旗袍 + 晚宴禮服" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "60 碧藍繩鞋" & vbTab & "SPD+23 MATK+7" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 50花 + 紳士帽 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "64 芬絲琪手套" & vbTab & "MATK+32" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 青木旗袍 + 綠龍皮腕 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "64 輕靈絲袍" & vbTab & "MDEF+23 DEF+9" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 青木旗袍 + 法絲護腕 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "66 長白手套" & vbTab & "MDEF+25 DEF+8" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 青木旗袍 + 法絲護腕 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "66 紅龍戰袍" & vbTab & "ATK+33" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 紫絨靴 + 法王袍 + 昆侖護手 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "68 狂戰鬥服" & vbTab & "SPD+26 ATK+8" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 淺紫筒靴 + 紅龍皮腕 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "70 極炎功夫裝" & vbTab & "ATK+25 SPD+10" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 碧藍繩鞋 + 魔皮靴 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "72 黑霧神主服" & vbTab & "MATK+22 DEF+14" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 碧藍繩鞋 + 熱血臂章 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "74 煉魔手套" & vbTab & "MATK+37" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 長白手套 + 兔絨服 + 和平之力 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "76 魔龍戰袍" & vbTab & "MATK+28 DEF+10" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 狂戰鬥服 + 未來戰甲 + 幽火 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "78 藍羽功夫裝" & vbTab & "SPD+24 ATK+15" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 狂戰鬥服 + 菁翠額鏈 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "80 潔藍護腕" & vbTab & "DEF+20 SPD+20" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 狂戰鬥服 + 幽火 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "84 黑主教袍" & vbTab & "MATK+42" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 藍羽功夫裝 + 金刃劍 + 赤炎筒靴 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "86 極道功夫裝" & vbTab & "ATK+20 SPD+23" & vbNewLine
        TextBox2.Text = TextBox2.Text & "└ 藍羽功夫裝 + 獸皮厚靴 + 書" & vbNewLine & vbNewLine

        TextBox2.Text = TextBox2.Text & "88 煌龍戰袍" & vbTab & "MATK+40 DEF+4" & vbNewLine
        ' The last recipe line ends without vbNewLine, matching the final TextBox1 entry, so
        ' neither box ends with blank lines.
        TextBox2.Text = TextBox2.Text & "└ 黑霧神主服 + 迅狼鬥服 + 聖法皮靴 + 明王劍 + 書"

    End Sub

    ''' <summary>
    ''' Receives every TextChanged raised by the repeated Text assignments in Button1_Click. Since
    ''' it is empty, those events currently have no effect. Code added here would run once for each
    ''' of those assignments, not once per click.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
