' Switches the form's main area between TabControl1 and a single text pane, TextBox3, and fills
' that pane with fixed Chinese text. Three handlers reset the text color of Button1 through
' Button33 to black, hide TabControl1 and show TextBox3. One writes an equipment list grouped by
' stat, one writes recent-update entries, and CheckBox1's handler writes search instructions and
' shows TextBox4 and Label1. The two list handlers uncheck CheckBox1 before writing, because that
' handler empties TextBox3 when the box becomes unchecked. Three more handlers apply a font size
' of 10, 12 or 14 to TextBox1, TextBox2 and TextBox3, record it in Label2 and adjust which size
' menu items are visible.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the equipment list grouped by stat. All 33 buttons, Button1 through Button33 with none
    ''' skipped, are set to black, so none keeps another text color while the list is on screen. The
    ''' same 33 lines also appear in CheckBox1_CheckedChanged and in the update-list handler, so a
    ''' button added to the form must be added in all three places.
    ''' </summary>
    Private Sub ToolStripButton1_Click_2(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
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

        ' Only TextBox4 is hidden directly. Label1, and TextBox3's size and position, are reset by
        ' the Else branch of CheckBox1_CheckedChanged, and that branch runs only if CheckBox1 was
        ' checked. If the box was already unchecked, TextBox3 keeps whatever bounds it had.
        TextBox4.Visible = False

        ' CheckBox1 is unchecked before TextBox3 is filled. CheckedChanged is raised synchronously
        ' when the value actually changes, and the Else branch of CheckBox1_CheckedChanged empties
        ' TextBox3, so a list written first would get wiped.
        CheckBox1.Checked = False

        ' TabControl1 and TextBox3 share the content area. Hiding one and showing the other is the
        ' swap that each list view here performs.
        TabControl1.Visible = False
        TextBox3.Visible = True
        ' Plain assignment on this first line discards whatever TextBox3 held, and every later
        ' line appends with &. Each append reads and reassigns the whole Text, so the string is
        ' rebuilt once per line. An item line is a number, a name and its stat changes, often
        ' followed by a one-character tag. ?? stands in place of the number on some lines, and a
        ' line starting with ※ annotates the item or items just above it.
        TextBox3.Text = "～～～～～～☆【ATK】☆～～～～～～" & vbCrLf
        ' Inside each 【stat】 block, items sit under slot headings in one fixed order:
        ' 《武》《頭》《手》《身》《腳》《飾》. A slot with no entries is left out, as 《手》 and 《身》 are under MaxSP
        ' and 《身》 is under 抗封印.
        TextBox3.Text = TextBox3.Text & "《武》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "70 巨戰長槍 ATK+78 SPD-8 鋼 " & vbCrLf
        TextBox3.Text = TextBox3.Text & "86 弒神方天戟  ATK+66 SPD+20 晶 " & vbCrLf
        TextBox3.Text = TextBox3.Text & "90 翼龍槍 ATK+  （數值隨機）" & vbCrLf
        ' Each slot ends with a doubled vbCrLf, which leaves a blank line before the next heading.
        ' A single vbCrLf keeps an annotation line attached to the items it follows.
        TextBox3.Text = TextBox3.Text & "※ 十二宮 獎勵" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《頭》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "50 海翼頭盔 ATK+ DEF+  （數值隨機） " & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 副本 - 海底總動員 獎勵" & vbCrLf
        TextBox3.Text = TextBox3.Text & "72 鷹翼護額 ATK+22 SPD+14 鋼" & vbCrLf
        TextBox3.Text = TextBox3.Text & "?? 雪白貓耳 ATK+30 SPD+20 " & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 轉蛋機 獎勵" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《手》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "56 金戰刺腕 ATK+28 金  " & vbCrLf
        ' The same item text is written into more than one stat block: here and again under MATK.
        ' 天叢雲劍 and 琥珀耳環 likewise appear under both MaxHP and 抗封印, and 法王之戒 under ATK and SPD. A
        ' corrected stat has to be changed in every copy.
        TextBox3.Text = TextBox3.Text & "?? 金質魔手甲  ATK+30 MATK+30" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 遊樂機 獎勵" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《身》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "66 紅龍戰袍 ATK+33 花" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《腳》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "40 宙血戰靴 ATK+20 赤" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《飾》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "60 邪鬼戒指 ATK+40 DEF-10 鑽" & vbCrLf
        TextBox3.Text = TextBox3.Text & "64 法王之戒 ATK+ SPD+  （數值隨機）" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 副本 -  亞歷山大帝 獎勵" & vbCrLf & vbCrLf


        ' Each stat block opens with a banner line that follows the previous block's blank line.
        ' The blocks run in this order: ATK, MATK, DEF, MDEF, SPD, -SPD, MaxHP, MaxSP and 抗封印.
        TextBox3.Text = TextBox3.Text & "～～～～～～☆【MATK】☆～～～～～～" & vbCrLf
        TextBox3.Text = TextBox3.Text & "《武》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "54 雲翼聖杖 MATK+54 銀" & vbCrLf
        TextBox3.Text = TextBox3.Text & "64 皎月法杖 MATK+ （數值隨機）" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 聖殿十二宮 獎勵" & vbCrLf

        TextBox3.Text = TextBox3.Text & "70 圖坦法杖 MATK+40 14%爆擊" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 圖坦法老密室 獎勵" & vbCrLf

        TextBox3.Text = TextBox3.Text & "88 火神法杖 MATK+65 MDEF+23 銀" & vbCrLf
        TextBox3.Text = TextBox3.Text & "86 闇魔法杖 MATK+65 MDEF+21 鋁 " & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《頭》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "74 白銀之星 MATK+37 寶" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《手》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "?? 金質魔手甲  ATK+30 MATK+30" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 遊樂機 獎勵" & vbCrLf
        TextBox3.Text = TextBox3.Text & "74 煉魔手套 MATK+37 花" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《身》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "84 黑主教袍 MATK+42 花" & vbCrLf
        TextBox3.Text = TextBox3.Text & "88 極地霸者 MATK+44 羽" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《腳》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "44 天翔靴 MATK+22 葉" & vbCrLf
        TextBox3.Text = TextBox3.Text & "76 貓爪鞋 MATK+30 MDEF+8 骨" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《飾》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "66 邪靈項鍊 MATK+45 DEF-12 晶" & vbCrLf
        TextBox3.Text = TextBox3.Text & "78 精神勳章 MATK+30 MaxSp+90 鐵" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "～～～～～～☆【DEF】☆～～～～～～" & vbCrLf
        TextBox3.Text = TextBox3.Text & "《武》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "86 戰慄狂斧 ATK+46 DEF+40 鋼" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《頭》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "66 鋼鐵羅馬盔 DEF+38 SPD-5 鋼" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《手》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "62 藍星戰腕 DEF+  （數值隨機）" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 副本 - 拯救藍星人 獎勵" & vbCrLf
        TextBox3.Text = TextBox3.Text & "68 血珠護腕 DEF+32 SPD+2 鐵" & vbCrLf
        TextBox3.Text = TextBox3.Text & "68 影白手套 DEF+34 毛" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《身》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "84 暗瞑鎧甲 DEF+42 銅" & vbCrLf
        TextBox3.Text = TextBox3.Text & "?? 黃金戰甲 DEF+50" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 遊樂機 - 拼拼樂獎勵 " & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《腳》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "78 獸皮厚靴 DEF+39 皮" & vbCrLf
        TextBox3.Text = TextBox3.Text & "90 野戰短靴 DEF+37 SPD+8" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 商城點數物品 - 野戰福袋 獎勵" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《飾》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "72 防禦勳章 DEF+36 鐵" & vbCrLf
        TextBox3.Text = TextBox3.Text & "?? 銅人戒指 DEF+  （數值隨機）" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 副本 - 十八銅人陣 獎勵" & vbCrLf
        TextBox3.Text = TextBox3.Text & "80 神聖徽章 DEF+20 MDEF+20 鐵" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "～～～～～～☆【MDEF】☆～～～～～～ " & vbCrLf
        TextBox3.Text = TextBox3.Text & "《武》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "42 藍天法杖 MDEF+42 錫" & vbCrLf
        TextBox3.Text = TextBox3.Text & "82 禁靈法杖 MDEF+68 MATK+14 錫" & vbCrLf
        TextBox3.Text = TextBox3.Text & "86 銀鷹之杖 MDEF+65 MATK+21 寶" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《頭》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "72 藍鑽鷹護額 MDEF+36 鑽" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《手》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "72 魔影手套 MDEF+36 葉" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《身》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "54 水絲靈袍 MDEF+27 葉" & vbCrLf
        TextBox3.Text = TextBox3.Text & "86 翠語絲服 MDEF+30 MATK+13 羽" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《腳》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "70 菁綠長筒靴 MDEF+35 羽" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《飾》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "82 聖潔十字項鍊  MDEF+28 MATK+13 雪" & vbCrLf
        TextBox3.Text = TextBox3.Text & "64 賢者之戒 MDEF+25 MATK+7 鑽" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "～～～～～～☆【SPD】☆～～～～～～" & vbCrLf
        TextBox3.Text = TextBox3.Text & "《武》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "32 風月雙環 SPD+ (數值隨機)" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 聖殿十二宮 獎勵" & vbCrLf

        TextBox3.Text = TextBox3.Text & "88 火羽魔劍 SPD+43 MATK+45 赤" & vbCrLf
        TextBox3.Text = TextBox3.Text & "78 藍月雙刃 SPD+43 ATK+35 鈦" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《頭》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "52 水瓶額冠 SPD+26 鈦" & vbCrLf
        TextBox3.Text = TextBox3.Text & "82 熱血頭帶 SPD+28 ATK+13 毛" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《手》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "48 輕靈護腕 SPD+24 葉" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《身》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "50 隱蔽鬥服 SPD+31 ATK-6 皮" & vbCrLf
        TextBox3.Text = TextBox3.Text & "60 天空武鬥服 SPD+30 草" & vbCrLf
        TextBox3.Text = TextBox3.Text & "?? 男羽翼服 SPD+37 （男性專用）" & vbCrLf
        TextBox3.Text = TextBox3.Text & "?? 女羽翼服 SPD+37 （女性專用）" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 遊樂機 - 翻翻樂、轉轉樂  獎勵" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《腳》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "68 韋馱靴 SPD+34 羽" & vbCrLf
        TextBox3.Text = TextBox3.Text & "?? 金質翼靴 SPD+35" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 遊樂機 - 拼拼樂  獎勵之一)" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《飾》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "64 法王之戒 SPD+ ATK+ （數值隨機）" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 副本 -  亞歷山大帝 獎勵" & vbCrLf
        TextBox3.Text = TextBox3.Text & "64 王者之戒 SPD+ MATK+ （數值隨機）" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 副本 -  亞歷山大帝 獎勵" & vbCrLf
        TextBox3.Text = TextBox3.Text & "70 反射項鍊 SPD+40 ATK-5 晶" & vbCrLf
        TextBox3.Text = TextBox3.Text & "90 工匠發條 SPD+55 MDEF-10 銀" & vbCrLf & vbCrLf

        ' The -SPD block lists items that lower SPD, with the SPD figure written first. 鋼鐵羅馬盔
        ' appears here with the same stats as under DEF, but in the opposite order.
        TextBox3.Text = TextBox3.Text & "～～～～～～☆【-SPD】☆～～～～～～" & vbCrLf
        TextBox3.Text = TextBox3.Text & "《武》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "50 夜影重槌 SPD-99 ATK+55 鋼" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《頭》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "66 鋼鐵羅馬盔 SPD-5 DEF+38 鋼" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《手》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "30 赤鐵護手 SPD-2 DEF+17 花" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《身》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "70 紫金戰甲 SPD-6 DEF+41 金" & vbCrLf
        TextBox3.Text = TextBox3.Text & "38 強守戰甲 SPD-6 DEF+25 鈦" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《腳》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "42 長筒皮靴 SPD-6 DEF+27 皮" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《飾》" & vbCrLf
        ' Unlike most rows, these 《飾》 entries have neither a number nor ?? in front of the name.
        ' 黃金腳環 under 抗封印 is the only other row written this way.
        TextBox3.Text = TextBox3.Text & "石球 SPD-20" & vbCrLf
        TextBox3.Text = TextBox3.Text & "鉛球 SPD-30" & vbCrLf
        TextBox3.Text = TextBox3.Text & "鐵球 SPD-40" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 神奇的桃子 獎勵" & vbCrLf

        TextBox3.Text = TextBox3.Text & "秤錘80t SPD-80" & vbCrLf
        TextBox3.Text = TextBox3.Text & "磅錘99t SPD-99" & vbCrLf
        TextBox3.Text = TextBox3.Text & "秤錘200t SPD-200" & vbCrLf
        TextBox3.Text = TextBox3.Text & "秤錘400t SPD-400" & vbCrLf
        TextBox3.Text = TextBox3.Text & "秤錘600t SPD-600" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 商城點數物品" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "～～～～～～☆【MaxHP】☆～～～～～～" & vbCrLf
        TextBox3.Text = TextBox3.Text & "《武》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "30 天叢雲劍 抗封印機率+10% MaxHp+300" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 任務 - 八歧大蛇 獎勵" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《頭》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "40 侍魂金兜 MaxHp+100 DEF+10" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 京都摸彩商人 獎勵" & vbCrLf
        TextBox3.Text = TextBox3.Text & "70 海王寶冠 MaxHp+160 DEF+30" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 任務 - 海王的寶藏 獎勵" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《手》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "62 藍鋼刺腕 MaxHp+80 ATK+23 鈦" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《身》" & vbCrLf

        TextBox3.Text = TextBox3.Text & "58 蒼海戰甲　 MaxHp+100 DEF+19 鈦" & vbCrLf
        TextBox3.Text = TextBox3.Text & "40 大日神主服 MaxHp+200" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 京都摸彩商人、禮物福袋 獎勵" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《腳》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "70 白皮長靴 MaxHp+50 DEF+30" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 禮物盒、禮物福袋 獎勵" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《飾》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "76 榮譽勳章 MaxHp+80 ATK+30 鐵" & vbCrLf
        TextBox3.Text = TextBox3.Text & "20 琥珀耳環 MaxHp+150 抗封印機率+5%" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 任務 - 穆特的野心 獎勵" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "～～～～～～☆【MaxSP】☆～～～～～～" & vbCrLf
        TextBox3.Text = TextBox3.Text & "《武》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "58 血珠翼杖 MaxSp+80 MATK+42 錫" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《頭》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "52 雨天娃娃 MaxSp+50 SPD+21 花" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《腳》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "74 天藍皮靴 MaxSp+100 DEF+27 尼" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《飾》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "78 精神勳章 MaxSp+90 MATK+30 鐵" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "～～～～～～☆【抗封印】☆～～～～～～" & vbCrLf

        TextBox3.Text = TextBox3.Text & "《武》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "30 天叢雲劍 抗封印機率+10% MaxHp+300" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 任務 - 八歧大蛇 獎勵" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《頭》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "60 晴天娃娃 抗封印機率+8% SPD+22 花" & vbCrLf
        TextBox3.Text = TextBox3.Text & "64 魔導娃娃 抗封印機率+8% MATK+24 魔" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《手》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "28 赤紅之環 抗封印機率+6% ATK+8 赤" & vbCrLf
        TextBox3.Text = TextBox3.Text & "?? 金環 抗封印機率+10% SPD+10" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 遊樂機 - 翻翻樂 獎勵" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《腳》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "28 白鈴腳環 抗封印機率+6% SPD+8 銀" & vbCrLf
        TextBox3.Text = TextBox3.Text & "黃金腳環 抗封印機率+12% SPD+12" & vbCrLf
        TextBox3.Text = TextBox3.Text & "※ 遊樂機 - 翻翻樂 獎勵" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "《飾》" & vbCrLf
        TextBox3.Text = TextBox3.Text & "20 琥珀耳環 抗封印機率+5% MaxHp+150" & vbCrLf
        ' The final line has no trailing vbCrLf, so the text ends on this annotation rather than
        ' on a blank line.
        TextBox3.Text = TextBox3.Text & "※ 任務 - 穆特的野心 獎勵"
    End Sub
    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' Toggles a search mode. Checking shows TextBox4 and Label1 together with a shortened TextBox3
    ''' that displays usage instructions. Unchecking hides TextBox4 and Label1 and clears both text
    ''' boxes. WinForms raises CheckedChanged only when the value actually changes, so setting
    ''' Checked to its current value runs neither branch.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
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

            TextBox4.Visible = True
            Label1.Visible = True
            TabControl1.Visible = False
            TextBox3.Visible = True

            ' In this state the pane is 91 pixels shorter than in the Else branch and starts 91
            ' pixels lower. Since 125 + 293 = 418 and 34 + 384 = 418, the bottom edge stays at y =
            ' 418 in both states while the top edge moves.
            TextBox3.Width = 530
            TextBox3.Height = 293
            TextBox3.Location = New System.Drawing.Point(206, 125)

            ' These instructions appear before anything is typed into TextBox4. As in the list
            ' handlers, the first line replaces the text and the rest append, and the last line
            ' has no trailing vbCrLf.
            TextBox3.Text = "★無法使用任意字搜尋★" & vbCrLf & vbCrLf
            TextBox3.Text = TextBox3.Text & "請輸入「裝備名稱」" & vbCrLf & vbCrLf
            TextBox3.Text = TextBox3.Text & "或是「裝備名稱之字首」即可列出" & vbCrLf & vbCrLf & vbCrLf
            TextBox3.Text = TextBox3.Text & "Ⅰ、可用 ↑ ↓鍵 來選擇。" & vbCrLf & vbCrLf
            TextBox3.Text = TextBox3.Text & "Ⅱ、可用 Delete鍵 刪除反白內容 ，" & vbCrLf
            TextBox3.Text = TextBox3.Text & "來列出所有「字首搜尋」相關結果。"

        Else
            ' The Else branch neither shows TabControl1 nor hides TextBox3. After unchecking,
            ' TextBox3 therefore stays in view, empty and full height, until another handler
            ' changes the content area.
            TextBox4.Visible = False
            Label1.Visible = False
            TextBox3.Width = 530
            TextBox3.Height = 384
            TextBox3.Location = New System.Drawing.Point(206, 34)
            ' Both boxes are emptied here. The checked branch never sets TextBox4.Text, so
            ' checking the box again shows the instructions above an empty TextBox4.
            TextBox3.Text = ""
            TextBox4.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Shows recently added equipment in TextBox3, using the same button reset and content-area
    ''' swap as the stat-list handler.
    ''' </summary>
    Private Sub 更新の新裝備ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 更新の新裝備ToolStripMenuItem.Click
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

        TextBox4.Visible = False

        ' This must stay ahead of the TextBox3 assignments below, just as in
        ' ToolStripButton1_Click_2.
        CheckBox1.Checked = False

        TabControl1.Visible = False
        TextBox3.Visible = True
        ' Entries are grouped under three update headings, matching the limit stated in this first
        ' line. Each entry is a number, a name padded with two ideographic spaces, and a bracketed
        ' tag. Adding an update means inserting a heading and its group, and dropping one group if
        ' the stated limit of three is to hold.
        TextBox3.Text = "※ 僅顯示近期前三次更新之裝備 ※" & vbCrLf & vbCrLf & vbCrLf
        TextBox3.Text = TextBox3.Text & "2016-05-20 更新：" & vbCrLf
        TextBox3.Text = TextBox3.Text & "90 工匠發條　　【主屬：銀】" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "2013-04-12 更新：" & vbCrLf
        TextBox3.Text = TextBox3.Text & "36 金龍大刀　　【主屬：金】" & vbCrLf
        TextBox3.Text = TextBox3.Text & "78 寂靜之服　　【主屬：毛】" & vbCrLf
        TextBox3.Text = TextBox3.Text & "82 禁靈法杖　　【主屬：錫】" & vbCrLf
        TextBox3.Text = TextBox3.Text & "88 紫閻戰袍　　【主屬：皮】" & vbCrLf
        TextBox3.Text = TextBox3.Text & "88 魔影鐮刀　　【主屬：骨】" & vbCrLf & vbCrLf

        TextBox3.Text = TextBox3.Text & "2012-10-19 更新：" & vbCrLf
        TextBox3.Text = TextBox3.Text & "28 焰紅戒指　　【主屬：寶】" & vbCrLf
        TextBox3.Text = TextBox3.Text & "34 綠珀項鍊　　【主屬：雪】" & vbCrLf
        TextBox3.Text = TextBox3.Text & "38 湛藍耳環　　【主屬：石】" & vbCrLf
        TextBox3.Text = TextBox3.Text & "80 晴焰關刀　　【主屬：赤】"

    End Sub

    ''' <summary>
    ''' Clicking the split button's main part selects size 10 and makes all three menu items
    ''' visible. The 12 and 14 handlers instead each hide their own item and re-show the other, so
    ''' whichever of those two sizes is current is not offered.
    ''' </summary>
    Private Sub ToolStripSplitButton1_ButtonClick(sender As Object, e As EventArgs) Handles ToolStripSplitButton1.ButtonClick
        ' Label2 records the current size as text. The Integer literal is converted implicitly to
        ' the string "10", which compiles only with Option Strict Off; the two other size handlers
        ' rely on the same conversion.
        Me.Label2.Text = 10
        Me.ToolStripMenuItem7.Visible = True
        Me.ToolStripMenuItem9.Visible = True
        Me.ToolStripMenuItem3.Visible = True


        ' New Font(family, size) measures the size in points and applies the regular style. Any
        ' bold or italic previously set on these boxes is therefore dropped, and each call creates
        ' a new Font object.
        TextBox1.Font = New Font(TextBox1.Font.FontFamily, 10)
        ' TextBox2 and TextBox3 take their family from TextBox1, not from their own fonts.
        ' TextBox1 keeps the same family after the line above, so all three boxes end up in
        ' TextBox1's family even if they started in different ones.
        TextBox2.Font = New Font(TextBox1.Font.FontFamily, 10)
        TextBox3.Font = New Font(TextBox1.Font.FontFamily, 10)
    End Sub

    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        ' Size 12 hides this item and shows ToolStripMenuItem9 and ToolStripMenuItem3, mirroring
        ' the size 14 handler.
        Me.Label2.Text = 12
        Me.ToolStripMenuItem7.Visible = False
        Me.ToolStripMenuItem9.Visible = True
        Me.ToolStripMenuItem3.Visible = True

        TextBox1.Font = New Font(TextBox1.Font.FontFamily, 12)
        TextBox2.Font = New Font(TextBox1.Font.FontFamily, 12)
        TextBox3.Font = New Font(TextBox1.Font.FontFamily, 12)


    End Sub

    Private Sub ToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem9.Click
        Me.Label2.Text = 14
        Me.ToolStripMenuItem7.Visible = True
        ' Size 14 hides ToolStripMenuItem9 and shows ToolStripMenuItem7 again, so switching
        ' between 12 and 14 always leaves the other choice visible. ToolStripMenuItem3 is set
        ' visible in all three size handlers.
        Me.ToolStripMenuItem9.Visible = False
        Me.ToolStripMenuItem3.Visible = True

        TextBox1.Font = New Font(TextBox1.Font.FontFamily, 14)
        TextBox2.Font = New Font(TextBox1.Font.FontFamily, 14)
        TextBox3.Font = New Font(TextBox1.Font.FontFamily, 14)

    End Sub
    Private Sub Label1_Click(sender As Object, e As EventArgs)


    End Sub
End Class
