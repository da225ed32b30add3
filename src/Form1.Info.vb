' Partial piece of Form1 that responds to a click on Button33 by marking that button as the
' current choice and switching the window to a single text panel. The handler recolours Button1
' through Button32 black and Button33 red. It hides TextBox4 and TabControl1, clears CheckBox1,
' and then builds a fixed, multi-section reference text in TextBox3 one line at a time. The other
' methods here have empty bodies, and only TextBox3_TextChanged is bound with a Handles clause.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on Button33.Click. It recolours every button from Button1 to Button32 black and
    ''' Button33 red, so only the clicked button stands out. Button33 is not in the black list, so
    ''' the order of the colour assignments does not affect the result.
    ''' </summary>
    Private Sub Button33_Click_1(sender As Object, e As EventArgs) Handles Button33.Click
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
        ' Hides TextBox4 and TabControl1 and shows TextBox3, so only the reference text stays
        ' visible. Setting CheckBox1.Checked to False raises CheckedChanged only if the box was
        ' checked before.
        TextBox4.Visible = False
        CheckBox1.Checked = False
        TabControl1.Visible = False
        TextBox3.Visible = True
        ' This first assignment replaces whatever TextBox3 held before, so clicking the button
        ' again rebuilds the same text instead of adding a second copy. Every later line appends
        ' to the current Text. Each assignment sets Text again and raises TextChanged, which gives
        ' 67 raises for one click.
        TextBox3.Text = "【 物品掉落 】" & vbCrLf
        TextBox3.Text = TextBox3.Text + "50↑ ～ 69↓：" & vbCrLf
        TextBox3.Text = TextBox3.Text + "鍊金百科一、琉璃" & vbCrLf
        TextBox3.Text = TextBox3.Text + "70↑ ～ 89↓：" & vbCrLf
        TextBox3.Text = TextBox3.Text + "鍊金百科二、琉璃" & vbCrLf
        TextBox3.Text = TextBox3.Text + "90↑ ～ 109↓：" & vbCrLf
        TextBox3.Text = TextBox3.Text + "鍊金百科三、琉璃、神秘套裝盒" & vbCrLf
        TextBox3.Text = TextBox3.Text + "110↑ ～ 149↓：" & vbCrLf
        TextBox3.Text = TextBox3.Text + "鍊金百科四、琉璃、神秘套裝盒" & vbCrLf
        TextBox3.Text = TextBox3.Text + "150↑：" & vbCrLf
        TextBox3.Text = TextBox3.Text + "鍊金百科四、琉璃、神秘套裝盒、歡樂代幣" & vbCrLf
        ' A doubled vbCrLf ends a section with a blank line before the next bracketed header.
        ' Single vbCrLf separates lines within a section.
        TextBox3.Text = TextBox3.Text + "※琉璃依據該怪屬性而定，需解女２完後才會掉落。" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "【 爬等 】" & vbCrLf
        TextBox3.Text = TextBox3.Text + "鍊金百科一：物等 + 1 " & vbCrLf
        TextBox3.Text = TextBox3.Text + "鍊金百科二：物等 + 2" & vbCrLf
        TextBox3.Text = TextBox3.Text + "鍊金百科三：物等 + 3" & vbCrLf
        TextBox3.Text = TextBox3.Text + "鍊金百科四：物等 + 4" & vbCrLf
        TextBox3.Text = TextBox3.Text + "中級鍊金術：基本可爬物等3" & vbCrLf
        TextBox3.Text = TextBox3.Text + "※最高可達到物等4。" & vbCrLf
        TextBox3.Text = TextBox3.Text + "高階鍊金術：基本可爬物等4" & vbCrLf
        TextBox3.Text = TextBox3.Text + "※最高可達到物等5。" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "【 省錢替代材料 】" & vbCrLf
        TextBox3.Text = TextBox3.Text + "物等20獸骨：狼牙（南極雪狼掉落）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "物等16鋁：飛船掌舵裝置（家具製作）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "物等19木：木製踏板（家具製作）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "物等20木：螺旋槳（家具製作）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "物等21木：垂直尾翼（家具製作）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "物等25玉：黑玉（採集）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "物等18皮：風魔手套（埃及購買）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "物等18錫：森靈法杖（埃及購買）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "物等18銅：銅法冠（埃及購買）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "物等17鐵：鐵麻鞋（埃及購買）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "物等18鋼：海藍鱗甲（埃及購買）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "物等16鈦：灰狼護腕 （曼谷購買）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "物等21魔：魔玉石 （家具製作 / 神秘蛋）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "※〝狼牙〞對合洗出製作所需材料" & vbCrLf
        TextBox3.Text = TextBox3.Text + "物等21鑽：高密度鑽石 （家具製作）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "※曼谷購買〝鑽石項鍊〞洗出鑽石" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "【 裝備還原法 】" & vbCrLf
        TextBox3.Text = TextBox3.Text + "裝備 + 金塊×4 + 有機肥料 + 鍊金百科（不拘）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "※數值取基本值並同時將裝備上一切歸零" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "【 其他 】" & vbCrLf
        ' vbTab puts two equivalence pairs on one line, so this section takes two lines instead of
        ' four.
        TextBox3.Text = TextBox3.Text + "雪晶 ＝ 結晶 " & vbTab & "尼龍 ＝ 硬水" & vbCrLf
        TextBox3.Text = TextBox3.Text + "獸骨 ＝ 牙 " & vbTab & "岩 ＝ 石" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "【 弓箭類合法 】" & vbCrLf
        ' Each entry keeps its leading number and its item names as literal text. Nothing here is
        ' computed or looked up, so changing the content means editing these strings directly.
        TextBox3.Text = TextBox3.Text + "28 蒼穹弓：灰狼護腕（泰國）+ 紅花旗袍（長安） + 黃馬鞋（長安）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "※低等適用，且可合成等級最高之弓箭" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "【 未知裝備 】" & vbCrLf
        TextBox3.Text = TextBox3.Text + "56 光輝之羽　SPD+20 ATK+8　羽 花" & vbCrLf
        TextBox3.Text = TextBox3.Text + "70 強盾手套　DEF+30 SPD+5 　寶 鋼 鈦" & vbCrLf
        TextBox3.Text = TextBox3.Text + "84 天鵝翼盔　DEF+30 SPD+12   鋼 金 鈦" & vbCrLf
        TextBox3.Text = TextBox3.Text + "※物屬僅供觀賞，尚未開放。" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "【 特殊物屬 】（暫編寫在此）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "30 蟲皮甲　DEF+12 SPD+3　殼 草" & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text + "【 新裝備 】（配方尚未被公開）" & vbCrLf
        TextBox3.Text = TextBox3.Text + "90 神盾之星　　　MDEF+45    ？" & vbCrLf
        TextBox3.Text = TextBox3.Text + "90 陽光哈尼　　　MATK+50　？" & vbCrLf
        TextBox3.Text = TextBox3.Text + "90 人字黑魔拖　　SPD-25　 　？" & vbCrLf
        TextBox3.Text = TextBox3.Text + "90 和平之徽　　　MDEF+45　？" & vbCrLf
        TextBox3.Text = TextBox3.Text + "90 傾風甜心　　　MATK+50　？" & vbCrLf
        TextBox3.Text = TextBox3.Text + "90 山茶花粉涼　　SPD-25　 　？" & vbCrLf
        TextBox3.Text = TextBox3.Text + "※目前僅電腦版（陸服）／手遊版（陸港服）限有裝備" & vbCrLf
        TextBox3.Text = TextBox3.Text + "＊開放時間依序＊" & vbCrLf
        TextBox3.Text = TextBox3.Text + "◎電腦版（陸服）2016.9.24" & vbCrLf
        TextBox3.Text = TextBox3.Text + "◎手遊版（港服）2018.6.13" & vbCrLf
        TextBox3.Text = TextBox3.Text + "◎手遊版（陸服）2018.6.30" & vbCrLf
        ' The final line has no trailing vbCrLf, so the text ends right after the last character
        ' with no empty line at the bottom.
        TextBox3.Text = TextBox3.Text + "☆電腦版（台／港服）未知數......"
    End Sub

    ''' <summary>
    ''' Declared without a Handles clause, so no control event is bound to it here. Its body is
    ''' empty, so calling it has no effect.
    ''' </summary>
    Private Sub ToolStripButton2_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub ToolStripButton3_Click_1(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Bound to TextBox3.TextChanged, so it runs after every assignment to TextBox3.Text in
    ''' Button33_Click_1. Its body is empty, so those 67 raises per click change nothing. Any code
    ''' added here would run once per appended line, not once per click.
    ''' </summary>
    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged

    End Sub

    ''' <summary>
    ''' Has no Handles clause and an empty body, so a Button35 click does nothing through this
    ''' method.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Same as the method above: no Handles clause and an empty body, so nothing happens when it
    ''' runs.
    ''' </summary>
    Private Sub Button34_Click_1(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Another empty method with no Handles clause. Its name differs from ToolStripButton2_Click_1
    ''' only by the suffix, which VB needs because two methods cannot share a name and signature in
    ''' one class.
    ''' </summary>
    Private Sub ToolStripButton2_Click_2(sender As Object, e As EventArgs)

    End Sub
End Class
