Option Strict Off
Option Explicit On

Partial Module c_m_00_kango_

    ''' <summary>
    ''' Returns one of three things for question mm, chosen by com. With com = 2 it returns only the
    ''' category text, or "?" when mm matches no block. With com = 3 it returns the correct choice
    ''' positions as digits, such as "3", and also stores them in Siken_Kotae. Any other com value
    ''' builds the full HTML page, stores the answer in Siken_Kotae and the page in Siken_naiyo, and
    ''' returns the page. mm is 1095NNN for $am questions and 2095NNN for $pm questions, where NNN
    ''' is the $mon number; so 2095006 is $pm question 6.
    ''' </summary>
    Function c_095_kango_kokusi(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String
        ' f serves both as the loop index and as the position returned by InStr, so its value
        ' between steps carries no meaning.
        Dim f As Long

        ' stpath is the folder that replaces "$oi" in every image path before the page is
        ' returned.
        Dim stpath As String
        ' sen is replaced by sen_moji at Sw239p on every path through the chain, so the "?" given
        ' here is never what the caller receives.
        Dim sen As String = "?"
        ' sen_moji does two jobs: it carries the category until Sw239p, and after that it is
        ' reused to build the HTML page.
        Dim sen_moji As String

        ' ans(0) to ans(5) hold the choices. Blocks fill slots 0 to 3, the answer scan reads 0 to
        ' 4, and the page lists them up to the first empty slot.
        Dim ans(5) As String
        ' tit(0) is the tag line; tit(1) to tit(7) are the stem lines shown on the page, so a
        ' question can carry at most seven of them.
        Dim tit(7) As String

        ' The directory is read once per call, so images resolve under whatever the process
        ' current directory is at that moment, not under a fixed install folder.
        stpath = System.IO.Directory.GetCurrentDirectory
        sen = "?"
        ' Only a matching block changes sen_moji, so this "?" is what mode 2 returns for a number
        ' that no block tests for.
        sen_moji = "?"

        ' Only tit(0) to tit(5) are set to "" here. tit(6) and tit(7) stay Nothing, and VB's
        ' string = treats Nothing as equal to "", so the stop test in the page loop still ends
        ' there.
        For f = 0 To 5
            ' Clearing ans(0) to ans(5) gives every slot a real empty string, so the answer scan
            ' and the list loop meet "" in any slot a block leaves unset.
            ans(f) = ""
            ' Stem lines that a block does not set stay empty, and that is how a one-line question
            ' ends the page loop at tit(2).
            tit(f) = ""
        Next

        ' Every block follows the same pattern: it tests mm and, on a mismatch, jumps to the next
        ' block's label. When mm matches, the block fills the arrays and then runs on into the
        ' next label. That label's own test fails, so control hops from label to label down to
        ' Sw239p. For a known number exactly one block fills the arrays. If two blocks tested the
        ' same number, the later one would overwrite the earlier one's choices and lines. A new
        ' block needs its own label, and the jumps of the block above it must be pointed at that
        ' label, or the new block is never reached.
        If mm <> 1095001 Then GoTo Sw00
            ' The category is set before the mode-2 exit so that com = 2 still returns it. Only
            ' 1095001 to 1095030 use this category.
            sen_moji = "必修問題"
            ' Mode 2 leaves here with ans and tit still empty, so neither the answer nor the page
            ' is built.
            If com = 2 Then GoTo Sw00
            ' Choices have the form "<! n On ->text" or "<! n Off ->text". Exactly one "On" per
            ' question yields a one-digit answer. The n in the tag is not read here; the answer
            ' digit comes from the array slot, ans(0) giving "1".
            ans(0) = "<! 1 On ->肺"
            ' Because ans(1) to ans(3) are all Off, the first pass of the scan collects a single
            ' digit and leaves the loop without trying "oNOr".
            ans(1) = "<! 2 Off ->胃"
            ans(2) = "<! 3 Off ->肝"
            ans(3) = "<! 4 Off ->大腸"
            ' Mode 3 stops once the choices are set, because the answer scan needs only ans.
            If com = 3 Then GoTo Sw00
            ' tit(0) carries the tags for this question. $Da 95; $am or $pm, matching the leading
            ' 1 or 2 of mm; $mon, equal to the last three digits of mm; $Kot, equal to the
            ' position of the On choice; and $no, repeating mm. This function reads only the On
            ' marks, so an edited answer must have $Kot changed to match by hand.
            tit(0) = "<! $Da 95 $am $mon 1 $Kot 1 $no 1095001 ->"
            ' The "<! 0 ->" prefix stays in the page text. An HTML parser treats "<!" not followed
            ' by "--" as a comment that closes at the next ">", so the prefix is not displayed.
            ' The same holds for the "<! n On ->" tags on the choices.
            tit(1) = "<! 0 ->平成１４年の男性の悪性新生物死亡数で最も多い部位はどれか。"

           '''''次の問題
Sw00:
        ' This label is reached in two ways. The first is the jumps of the block above, when mm is
        ' not 1095001. The second is plain fall-through after that block has filled the arrays. In
        ' the second case mm is 1095001, so this test fails and the chain is followed to the end
        ' without touching the arrays again.
        If mm <> 1095002 Then GoTo Sw01
            ' 1095002 still belongs to the first category, so mode 2 returns the same text for it
            ' as for 1095001.
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw01
            ans(0) = "<! 1 Off ->９０分"
            ans(1) = "<! 2 Off ->１２時間"
            ' ans(2) holds the On mark, so mode 3 for 1095002 returns "3", the value that $Kot 3
            ' repeats in tit(0).
            ans(2) = "<! 3 On ->２４時間"
            ans(3) = "<! 4 Off ->２８日"
            If com = 3 Then GoTo Sw01
            tit(0) = "<! $Da 95 $am $mon 2 $Kot 3 $no 1095002 ->"
            tit(1) = "<! 0 ->サーカディアンリズムの周期はどれか。"

           '''''次の問題
Sw01:
        ' Only mm = 1095003 enters here; ans(0) carries On, so mode 3 yields "1", in step with
        ' $Kot 1 in tit(0).
        If mm <> 1095003 Then GoTo Sw02
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw02
            ans(0) = "<! 1 On ->健康診断は給付対象外である。"
            ans(1) = "<! 2 Off ->高額療養費は医療給付には含まれない。"
            ans(2) = "<! 3 Off ->国民健康保険の保険者は国である。"
            ans(3) = "<! 4 Off ->医療給付は現金給付が原則である。"
            If com = 3 Then GoTo Sw02
            tit(0) = "<! $Da 95 $am $mon 3 $Kot 1 $no 1095003 ->"
            tit(1) = "<! 0 ->医療保険制度で正しいのはどれか。"

           '''''次の問題
Sw02:
        ' For 1095004 the mark sits on the last choice, ans(3); mode 3 returns "4" and the header
        ' line says $Kot 4.
        If mm <> 1095004 Then GoTo Sw03
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw03
            ans(0) = "<! 1 Off ->関係医療との連携"
            ans(1) = "<! 2 Off ->記録の保存"
            ans(2) = "<! 3 Off ->結果発生の予見"
            ans(3) = "<! 4 On ->秘密の保持"
            If com = 3 Then GoTo Sw03
            tit(0) = "<! $Da 95 $am $mon 4 $Kot 4 $no 1095004 ->"
            tit(1) = "<! 0 ->保健師助産師看護師法に定められている看護師の義務はどれか。"

           '''''次の問題
Sw03:
        ' 1095005 also has its On mark in ans(3), so the scan appends only "4"; any other mm jumps
        ' to Sw04 with the arrays untouched.
        If mm <> 1095005 Then GoTo Sw04
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw04
            ans(0) = "<! 1 Off ->承認"
            ans(1) = "<! 2 Off ->愛と帰属"
            ans(2) = "<! 3 Off ->自尊"
            ans(3) = "<! 4 On ->自己実現"
            If com = 3 Then GoTo Sw04
            tit(0) = "<! $Da 95 $am $mon 5 $Kot 4 $no 1095005 ->"
            tit(1) = "<! 0 ->自分の可能性を最高に発揮したいと願う社会的欲求はどれか。"

' Sw04 is reached when the 1095005 test fails, on an early exit for com 2 or 3, or by fall-through
' after that block has filled the arrays.
Sw04:
        ' For 1095006 the answer scan finds "On" in ans(2) and returns "3"; tit(0) agrees with
        ' $Kot 3.
        If mm <> 1095006 Then GoTo Sw05
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw05
            ans(0) = "<! 1 Off ->死なねばならないことへの怒り"
            ans(1) = "<! 2 Off ->延命のための取り引き"
            ans(2) = "<! 3 On ->死を認めようとしない否認"
            ans(3) = "<! 4 Off ->死の恐怖や不安による抑うつ"
            If com = 3 Then GoTo Sw05
            tit(0) = "<! $Da 95 $am $mon 6 $Kot 3 $no 1095006 ->"
            tit(1) = "<! 0 ->キューブラ・ロスによる死にゆく人の心理過程で第１段階はどれか。"

Sw05:
        ' 1095007 marks ans(1), giving "2" in mode 3; the digit comes from the slot, and here it
        ' also matches the 2 written in that tag.
        If mm <> 1095007 Then GoTo Sw06
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw06
            ans(0) = "<! 1 Off ->２ヶ月"
            ans(1) = "<! 2 On ->４ヶ月"
            ans(2) = "<! 3 Off ->６ヶ月"
            ans(3) = "<! 4 Off ->８ヶ月"
            If com = 3 Then GoTo Sw06
            tit(0) = "<! $Da 95 $am $mon 7 $Kot 2 $no 1095007 ->"
            tit(1) = "<! 0 ->日本版デンバー式発達スクリーニング検査で９０％の乳児の首がすわる月齢基準はどれか。"

Sw06:
        ' As with 1095007, the On mark is on ans(1), so mode 3 gives "2" and $Kot reads 2.
        If mm <> 1095008 Then GoTo Sw07
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw07
            ans(0) = "<! 1 Off ->１歳６ヶ月"
            ans(1) = "<! 2 On ->２歳６ヶ月"
            ans(2) = "<! 3 Off ->３歳６ヶ月"
            ans(3) = "<! 4 Off ->４歳６ヶ月"
            If com = 3 Then GoTo Sw07
            tit(0) = "<! $Da 95 $am $mon 8 $Kot 2 $no 1095008 ->"
            tit(1) = "<! 0 ->乳歯がはえそろう時期はどれか。"

Sw07:
        ' 1095009 is marked on ans(3), so mode 3 returns "4". The stem fits in tit(1), so the page
        ' stops its stem loop at tit(2).
        If mm <> 1095009 Then GoTo Sw08
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw08
            ans(0) = "<! 1 Off ->環境衛生"
            ans(1) = "<! 2 Off ->健康増進"
            ans(2) = "<! 3 Off ->疾病予防"
            ans(3) = "<! 4 On ->要介護認定"
            If com = 3 Then GoTo Sw08
            tit(0) = "<! $Da 95 $am $mon 9 $Kot 4 $no 1095009 ->"
            tit(1) = "<! 0 ->地域保健法に基づく保健所の事業で誤っているのはどれか。"

Sw08:
        ' For 1095010 the answer is the fourth choice, "4", and $Kot 4 agrees; mode 2 still
        ' returns the first-category text set on the next line.
        If mm <> 1095010 Then GoTo Sw09
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw09
            ans(0) = "<! 1 Off ->瞳孔の収縮"
            ans(1) = "<! 2 Off ->気管支の収縮"
            ans(2) = "<! 3 Off ->心拍数の減少"
            ans(3) = "<! 4 On ->抹消血管の収縮"
            If com = 3 Then GoTo Sw09
            tit(0) = "<! $Da 95 $am $mon 10 $Kot 4 $no 1095010 ->"
            tit(1) = "<! 0 ->交感神経の緊張状態はどれか。"

Sw09:
        ' 1095011 marks ans(3), so the scan gives "4". The dashes inside the choice text are plain
        ' characters and go into the page as written.
        If mm <> 1095011 Then GoTo Sw10
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw10
            ans(0) = "<! 1 Off ->肺動脈-----動脈血"
            ans(1) = "<! 2 Off ->肺静脈-----静脈血"
            ans(2) = "<! 3 Off ->右心房-----動脈血"
            ans(3) = "<! 4 On ->左心室-----動脈血"
            If com = 3 Then GoTo Sw10
            tit(0) = "<! $Da 95 $am $mon 11 $Kot 4 $no 1095011 ->"
            tit(1) = "<! 0 ->部位と流れる血液との組み合わせで正しいのはどれか。"

Sw10:
        ' For 1095012 the On choice is ans(0), so the answer is "1" and $Kot 1 repeats it.
        If mm <> 1095012 Then GoTo Sw11
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw11
            ans(0) = "<! 1 On ->尿量"
            ans(1) = "<! 2 Off ->尿比重"
            ans(2) = "<! 3 Off ->血漿浸透圧"
            ans(3) = "<! 4 Off ->血清ナトリウム値"
            If com = 3 Then GoTo Sw11
            tit(0) = "<! $Da 95 $am $mon 12 $Kot 1 $no 1095012 ->"
            tit(1) = "<! 0 ->水欠乏性脱水で低下するのはどれか。"

Sw11:
        ' 1095013 also puts the mark on ans(0), so mode 3 returns "1" after a single pass.
        If mm <> 1095013 Then GoTo Sw12
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw12
            ans(0) = "<! 1 On ->眼球結膜"
            ans(1) = "<! 2 Off ->爪床"
            ans(2) = "<! 3 Off ->口唇"
            ans(3) = "<! 4 Off ->耳朶"
            If com = 3 Then GoTo Sw12
            tit(0) = "<! $Da 95 $am $mon 13 $Kot 1 $no 1095013 ->"
            tit(1) = "<! 0 ->黄疸を最も認めやすい部位はどれか。"

Sw12:
        ' 1095014 marks the second slot, so mode 3 yields "2", in line with $Kot 2.
        If mm <> 1095014 Then GoTo Sw13
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw13
            ans(0) = "<! 1 Off ->期外収縮"
            ans(1) = "<! 2 On ->心室細動"
            ans(2) = "<! 3 Off ->脚ブロック"
            ans(3) = "<! 4 Off ->房室ブロック"
            If com = 3 Then GoTo Sw13
            tit(0) = "<! $Da 95 $am $mon 14 $Kot 2 $no 1095014 ->"
            tit(1) = "<! 0 ->電気的除細動の適応となる不整脈はどれか。"

Sw13:
        ' For 1095015 ans(2) holds On, so the answer string is "3". The full-width digits in the
        ' choices are text only and play no part in the scan.
        If mm <> 1095015 Then GoTo Sw14
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw14
            ans(0) = "<! 1 Off ->１００ml以下"
            ans(1) = "<! 2 Off ->２００ml以下"
            ans(2) = "<! 3 On ->４００ml以下"
            ans(3) = "<! 4 Off ->６００ml以下"
            If com = 3 Then GoTo Sw14
            tit(0) = "<! $Da 95 $am $mon 15 $Kot 3 $no 1095015 ->"
            tit(1) = "<! 0 ->成人の１日の残業で乏尿と判断する基準はどれか。"

Sw14:
        ' 1095016 is answered by ans(2), so mode 3 gives "3" and tit(0) carries $Kot 3.
        If mm <> 1095016 Then GoTo Sw15
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw15
            ans(0) = "<! 1 Off ->胆石症"
            ans(1) = "<! 2 Off ->尿管結石"
            ans(2) = "<! 3 On ->高脂血症"
            ans(3) = "<! 4 Off ->高尿酸血症"
            If com = 3 Then GoTo Sw15
            tit(0) = "<! $Da 95 $am $mon 16 $Kot 3 $no 1095016 ->"
            tit(1) = "<! 0 ->動脈硬化に最も関連のある危険因子はどれか。"

Sw15:
        ' For 1095017 the third choice is marked, giving "3"; the number 17 appears in tit(0) as
        ' $mon 17, the last three digits of mm.
        If mm <> 1095017 Then GoTo Sw16
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw16
            ans(0) = "<! 1 Off ->複数の骨が同時に折れている。"
            ans(1) = "<! 2 Off ->複雑な折れ方をしている。"
            ans(2) = "<! 3 On ->骨折部が外界と交通している。"
            ans(3) = "<! 4 Off ->骨片の転位を起こしていない。"
            If com = 3 Then GoTo Sw16
            tit(0) = "<! $Da 95 $am $mon 17 $Kot 3 $no 1095017 ->"
            tit(1) = "<! 0 ->開放骨折で正しいのはどれか。"

Sw16:
        ' 1095018 marks ans(0), so the scan returns "1" on its first pass.
        If mm <> 1095018 Then GoTo Sw17
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw17
            ans(0) = "<! 1 On ->無気力"
            ans(1) = "<! 2 Off ->せん妄"
            ans(2) = "<! 3 Off ->徘徊"
            ans(3) = "<! 4 Off ->幻覚"
            If com = 3 Then GoTo Sw17
            tit(0) = "<! $Da 95 $am $mon 18 $Kot 1 $no 1095018 ->"
            tit(1) = "<! 0 ->抑うつ状態でみられるのはどれか。"

Sw17:
        ' 1095019 also has its answer in ans(0), so mode 3 returns "1", matching $Kot 1.
        If mm <> 1095019 Then GoTo Sw18
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw18
            ans(0) = "<! 1 On ->骨粗鬆症"
            ans(1) = "<! 2 Off ->血圧低下"
            ans(2) = "<! 3 Off ->聴力障害"
            ans(3) = "<! 4 Off ->低血糖"
            If com = 3 Then GoTo Sw18
            tit(0) = "<! $Da 95 $am $mon 19 $Kot 1 $no 1095019 ->"
            tit(1) = "<! 0 ->副腎皮質ステロイド薬の長期投与による有害作用はどれか。"

Sw18:
        ' For 1095020 the mark is on ans(1), so mode 3 yields "2" and the header says $Kot 2.
        If mm <> 1095020 Then GoTo Sw19
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw19
            ans(0) = "<! 1 Off ->緑茶"
            ans(1) = "<! 2 On ->納豆"
            ans(2) = "<! 3 Off ->チーズ"
            ans(3) = "<! 4 Off ->グレープフルーツ"
            If com = 3 Then GoTo Sw19
            tit(0) = "<! $Da 95 $am $mon 20 $Kot 2 $no 1095020 ->"
            tit(1) = "<! 0 ->ワルファリンカリウム服用時に避けたほうがよい食品はどれか。"

Sw19:
        ' 1095021 is answered by ans(3), so mode 3 gives "4"; the slashes inside the choices are
        ' copied into the page unchanged.
        If mm <> 1095021 Then GoTo Sw20
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw20
            ans(0) = "<! 1 Off ->１３６/８４mmHg"
            ans(1) = "<! 2 Off ->１３４/８６mmHg"
            ans(2) = "<! 3 Off ->１２４/８８mmHg"
            ans(3) = "<! 4 On ->１２２/９２mmHg"
            If com = 3 Then GoTo Sw20
            tit(0) = "<! $Da 95 $am $mon 21 $Kot 4 $no 1095021 ->"
            tit(1) = "<! 0 ->成人で高血圧と判断するのはどれか。"

Sw20:
        ' For 1095022 the On choice is ans(2), giving "3", as $Kot 3 records.
        If mm <> 1095022 Then GoTo Sw21
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw21
            ans(0) = "<! 1 Off ->腹臥位"
            ans(1) = "<! 2 Off ->右側臥位"
            ans(2) = "<! 3 On ->左側臥位"
            ans(3) = "<! 4 Off ->ファウラー位"
            If com = 3 Then GoTo Sw21
            tit(0) = "<! $Da 95 $am $mon 22 $Kot 3 $no 1095022 ->"
            tit(1) = "<! 0 ->浣腸施行に適しているのはどれか。"

Sw21:
        ' 1095023 marks ans(2), so the answer string is "3".
        If mm <> 1095023 Then GoTo Sw22
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw22
            ans(0) = "<! 1 Off ->右から脱がせ、右から着せる。"
            ans(1) = "<! 2 Off ->右から脱がせ、左から着せる。"
            ans(2) = "<! 3 On ->左から脱がせ、右から着せる。"
            ans(3) = "<! 4 Off ->左から脱がせ、左から着せる。"
            If com = 3 Then GoTo Sw22
            tit(0) = "<! $Da 95 $am $mon 23 $Kot 3 $no 1095023 ->"
            tit(1) = "<! 0 ->右片麻痺患者の寝衣交感で正しいのはどれか。"

Sw22:
        ' For 1095024 the mark is on ans(3), so mode 3 returns "4" and $Kot 4 agrees.
        If mm <> 1095024 Then GoTo Sw23
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw23
            ans(0) = "<! 1 Off ->仙骨部への円座使用"
            ans(1) = "<! 2 Off ->褥瘡部へのマッサージ"
            ans(2) = "<! 3 Off ->４５度半坐位の保持"
            ans(3) = "<! 4 On ->体圧分散寝具の使用"
            If com = 3 Then GoTo Sw23
            tit(0) = "<! $Da 95 $am $mon 24 $Kot 4 $no 1095024 ->"
            tit(1) = "<! 0 ->仙骨部にある褥瘡のケアで適切なのはどれか。"

Sw23:
        ' 1095025 puts On in ans(0), giving "1". The parentheses in the choice text are plain
        ' characters in the page.
        If mm <> 1095025 Then GoTo Sw24
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw24
            ans(0) = "<! 1 On ->単位(U)"
            ans(1) = "<! 2 Off ->モル(mol)"
            ans(2) = "<! 3 Off ->マイクログラム(μg)"
            ans(3) = "<! 4 Off ->ミリグラム当量(mEq)"
            If com = 3 Then GoTo Sw24
            tit(0) = "<! $Da 95 $am $mon 25 $Kot 1 $no 1095025 ->"
            tit(1) = "<! 0 ->インスリン製剤の投与量を表すのはどれか。"

Sw24:
        ' For 1095026 the fourth slot is marked, so the scan returns "4".
        If mm <> 1095026 Then GoTo Sw25
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw25
            ans(0) = "<! 1 Off ->口腔ケア"
            ans(1) = "<! 2 Off ->陰部洗浄"
            ans(2) = "<! 3 Off ->ストーマ装具の交換"
            ans(3) = "<! 4 On ->導尿"
            If com = 3 Then GoTo Sw25
            tit(0) = "<! $Da 95 $am $mon 26 $Kot 4 $no 1095026 ->"
            tit(1) = "<! 0 ->滅菌手袋を使用しなければならないのはどれか。"

Sw25:
        ' 1095027 marks ans(1), so mode 3 gives "2", matching $Kot 2.
        If mm <> 1095027 Then GoTo Sw26
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw26
            ans(0) = "<! 1 Off ->肺炎"
            ans(1) = "<! 2 On ->気胸"
            ans(2) = "<! 3 Off ->嘔吐"
            ans(3) = "<! 4 Off ->無気肺"
            If com = 3 Then GoTo Sw26
            tit(0) = "<! $Da 95 $am $mon 27 $Kot 2 $no 1095027 ->"
            tit(1) = "<! 0 ->鎖骨下静脈へ中心静脈カテーテルを挿入する際に起こりやすい合併症はどれか。"

Sw26:
        ' 1095028 has text choices with ans(2) marked, so mode 3 returns "3". Its figure goes into
        ' tit(2), but the choices stay in the <ol> layout because ans(0) has no "$oi".
        If mm <> 1095028 Then GoTo Sw27
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw27
            ans(0) = "<! 1 Off ->A液のみ注入"
            ans(1) = "<! 2 Off ->B液のみ注入"
            ans(2) = "<! 3 On ->A液、B液ともに注入"
            ans(3) = "<! 4 Off ->A液、B液ともに中断"
            If com = 3 Then GoTo Sw27
            tit(0) = "<! $Da 95 $am $mon 28 $Kot 3 $no 1095028 ->"
            tit(1) = "<! 0 ->下図の三方活栓で、薬液の流れはどれか。"
            ' The $zu line holds an image tag. "@" becomes a quote and "$oi" becomes stpath, so
            ' the picture is read from the 095 folder under the current directory.
            tit(2) = "<! 0 2 $zu -><IMG SRC=@$oi\095\095am028_B.jpg@ align=@center@ >"

Sw27:
        ' For 1095029 the answer is ans(1), so mode 3 returns "2" and $Kot 2 repeats it.
        If mm <> 1095029 Then GoTo Sw28
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw28
            ans(0) = "<! 1 Off ->バルブを開けた時の噴出音"
            ans(1) = "<! 2 On ->圧力計の示す値"
            ans(2) = "<! 3 Off ->加湿ビン内の気泡の量"
            ans(3) = "<! 4 Off ->酸素流量計の目盛"
            If com = 3 Then GoTo Sw28
            tit(0) = "<! $Da 95 $am $mon 29 $Kot 2 $no 1095029 ->"
            tit(1) = "<! 0 ->酸素ボンベ内の残量を確認する方法はどれか。"

Sw28:
        ' 1095030 is the last number in the first category; its ans(1) is marked, giving "2".
        If mm <> 1095030 Then GoTo Sw29
            sen_moji = "必修問題"
            If com = 2 Then GoTo Sw29
            ans(0) = "<! 1 Off ->出血部より抹消側を圧迫する。"
            ans(1) = "<! 2 On ->圧迫部位を心臓より高く保つ。"
            ans(2) = "<! 3 Off ->直接圧迫は２～３分行う。"
            ans(3) = "<! 4 Off ->止血帯は９０分以上連続して使用する。"
            If com = 3 Then GoTo Sw29
            tit(0) = "<! $Da 95 $am $mon 30 $Kot 2 $no 1095030 ->"
            tit(1) = "<! 0 ->前腕の動脈性外出血の止血で正しいのはどれか。"

Sw29:
        ' 1095031 is answered by ans(1), so mode 3 gives "2" and $Kot 2 agrees.
        If mm <> 1095031 Then GoTo Sw30
            ' From 1095031 to 1095150 the category is 一般問題. Mode 2 for 1095001 to 1095030 returns
            ' 必修問題 instead.
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw30
            ans(0) = "<! 1 Off ->喫煙"
            ans(1) = "<! 2 On ->運動"
            ans(2) = "<! 3 Off ->飲酒"
            ans(3) = "<! 4 Off ->朝食の欠食"
            If com = 3 Then GoTo Sw30
            tit(0) = "<! $Da 95 $am $mon 31 $Kot 2 $no 1095031 ->"
            tit(1) = "<! 0 ->平成１４年国民栄養調査で、他の年代と比べて６０歳代の割合が最も高い生活習慣はどれか。"

Sw30:
        ' For 1095032 the fourth choice holds On, so the scan returns "4".
        If mm <> 1095032 Then GoTo Sw31
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw31
            ans(0) = "<! 1 Off ->異なる問題を抱えている個人の集団である。"
            ans(1) = "<! 2 Off ->家族はメンバーに含まれない。"
            ans(2) = "<! 3 Off ->リーダーは看護師が務める。"
            ans(3) = "<! 4 On ->治癒・回復者はメンバーに含まれる。"
            If com = 3 Then GoTo Sw31
            tit(0) = "<! $Da 95 $am $mon 32 $Kot 4 $no 1095032 ->"
            tit(1) = "<! 0 ->セルフヘルプグループで適切なのはどれか。"

Sw31:
        ' 1095033 marks ans(1), giving "2" in mode 3.
        If mm <> 1095033 Then GoTo Sw32
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw32
            ans(0) = "<! 1 Off ->義務教育の保証"
            ans(1) = "<! 2 On ->公衆衛生の向上"
            ans(2) = "<! 3 Off ->環境の保全"
            ans(3) = "<! 4 Off ->思想の自由"
            If com = 3 Then GoTo Sw32
            tit(0) = "<! $Da 95 $am $mon 33 $Kot 2 $no 1095033 ->"
            tit(1) = "<! 0 ->憲法第２５条で国が努められなければならないと定めているのはどれか。"

Sw32:
        ' For 1095034 the mark is on ans(0), so the answer string is "1", matching $Kot 1.
        If mm <> 1095034 Then GoTo Sw33
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw33
            ans(0) = "<! 1 On ->健康保険に加入していることが条件である。"
            ans(1) = "<! 2 Off ->被保険者が扶養している配偶者の出産には支給されない。"
            ans(2) = "<! 3 Off ->支給額は分娩費用によって異なる。"
            ans(3) = "<! 4 Off ->第３子の出産から支給される。"
            If com = 3 Then GoTo Sw33
            tit(0) = "<! $Da 95 $am $mon 34 $Kot 1 $no 1095034 ->"
            tit(1) = "<! 0 ->出産育児一時金で正しいのはどれか。"

Sw33:
        ' 1095035 is answered by ans(2), so mode 3 returns "3".
        If mm <> 1095035 Then GoTo Sw34
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw34
            ans(0) = "<! 1 Off ->呼吸器系の疾患"
            ans(1) = "<! 2 Off ->消化器系の疾患"
            ans(2) = "<! 3 On ->精神・行動の障害"
            ans(3) = "<! 4 Off ->循環器系の疾患"
            If com = 3 Then GoTo Sw34
            tit(0) = "<! $Da 95 $am $mon 35 $Kot 3 $no 1095035 ->"
            tit(1) = "<! 0 ->生活保護法の医療扶助を受けている入院患者で最も多いのはどれか。"

Sw34:
        ' For 1095036 the On mark is in ans(3), so mode 3 gives "4"; the nested parentheses in
        ' that choice are plain text.
        If mm <> 1095036 Then GoTo Sw35
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw35
            ans(0) = "<! 1 Off ->介護老人福祉施設(特別養護老人ホーム)"
            ans(1) = "<! 2 Off ->介護老人保健施設(老人保健施設)"
            ans(2) = "<! 3 Off ->介護利用型軽費老人ホーム(ケアハウス)"
            ans(3) = "<! 4 On ->認知症(痴呆)対応型共同生活介護(痴呆性老人グループホーム)"
            If com = 3 Then GoTo Sw35
            tit(0) = "<! $Da 95 $am $mon 36 $Kot 4 $no 1095036 ->"
            tit(1) = "<! 0 ->ゴールドプラン２１で新しく施設サービスの整備目標に加えられたのはどれか。"

Sw35:
        ' 1095037 marks ans(0), so the scan stops after its first pass with "1".
        If mm <> 1095037 Then GoTo Sw36
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw36
            ans(0) = "<! 1 On ->福祉事務所"
            ans(1) = "<! 2 Off ->児童相談所"
            ans(2) = "<! 3 Off ->保健所"
            ans(3) = "<! 4 Off ->社会福祉協議会"
            If com = 3 Then GoTo Sw36
            tit(0) = "<! $Da 95 $am $mon 37 $Kot 1 $no 1095037 ->"
            tit(1) = "<! 0 ->政令市・中核市よりも小さな規模の市でも必置の組織はどれか。"

Sw36:
        ' For 1095038 the answer is ans(1), "2", as $Kot 2 records.
        If mm <> 1095038 Then GoTo Sw37
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw37
            ans(0) = "<! 1 Off ->保健師"
            ans(1) = "<! 2 On ->介護支援専門員"
            ans(2) = "<! 3 Off ->介護福祉士"
            ans(3) = "<! 4 Off ->精神保健福祉士"
            If com = 3 Then GoTo Sw37
            tit(0) = "<! $Da 95 $am $mon 38 $Kot 2 $no 1095038 ->"
            tit(1) = "<! 0 ->４０歳の統合失調症患者の社会復帰に関与しないのはどれか。"

Sw37:
        ' 1095039 marks the third choice, so mode 3 returns "3".
        If mm <> 1095039 Then GoTo Sw38
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw38
            ans(0) = "<! 1 Off ->２０００年以降の年間死亡者数は増加傾向にある。"
            ans(1) = "<! 2 Off ->２００２年の死因順位では、不慮の事故より多い。"
            ans(2) = "<! 3 On ->男性は壮年期で高率となる。"
            ans(3) = "<! 4 Off ->死亡者数の男女比はほぼ１対１である。"
            If com = 3 Then GoTo Sw38
            tit(0) = "<! $Da 95 $am $mon 39 $Kot 3 $no 1095039 ->"
            tit(1) = "<! 0 ->我が国の自殺の動向で正しいのはどれか。"

Sw38:
        ' For 1095040 the mark is on ans(0), giving "1"; the dots in the stem are ordinary text.
        If mm <> 1095040 Then GoTo Sw39
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw39
            ans(0) = "<! 1 On ->セルフケア獲得のための支援"
            ans(1) = "<! 2 Off ->患者との対人相互作用の発展"
            ans(2) = "<! 3 Off ->刺激の操作による適応の促進"
            ans(3) = "<! 4 Off ->ケアリングによる調和の促進"
            If com = 3 Then GoTo Sw39
            tit(0) = "<! $Da 95 $am $mon 40 $Kot 1 $no 1095040 ->"
            tit(1) = "<! 0 ->D.E.オレムの看護の概念はどれか。"

Sw39:
        ' 1095041 is answered by ans(0), so mode 3 returns "1" and tit(0) carries $Kot 1.
        If mm <> 1095041 Then GoTo Sw40
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw40
            ans(0) = "<! 1 On ->病院の禁煙外来を受診する。"
            ans(1) = "<! 2 Off ->喫煙できないイライラを飲酒で解消する。"
            ans(2) = "<! 3 Off ->節煙でも効果は同じと考える。"
            ans(3) = "<! 4 Off ->喫煙したくなったら一口吸って消す。"
            If com = 3 Then GoTo Sw40
            tit(0) = "<! $Da 95 $am $mon 41 $Kot 1 $no 1095041 ->"
            tit(1) = "<! 0 ->禁煙のための問題解決型のコーピング行動はどれか。"

Sw40:
        ' For 1095042 the On mark is on ans(2), so mode 3 gives "3". The long choice strings need
        ' no splitting, since each <li> is wrapped by the browser.
        If mm <> 1095042 Then GoTo Sw41
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw41
            ans(0) = "<! 1 Off ->大部屋でポータブルトイレを使用中の患者からナースコールがあったので、インターホンを通して排便の確認をした。"
            ans(1) = "<! 2 Off ->痛みを伴う検査を受ける患者から痛みの程度を聞かれたので、大した痛みではないと答えた。"
            ans(2) = "<! 3 On ->肝生検終了直後の患者から全身清拭の依頼があったが、本日は実施できないことを説明した。"
            ans(3) = "<! 4 Off ->入院後初めて失禁した患者におむつを使用することを提案した。"
            If com = 3 Then GoTo Sw41
            tit(0) = "<! $Da 95 $am $mon 42 $Kot 3 $no 1095042 ->"
            tit(1) = "<! 0 ->看護師の対応で適切なのはどれか。"

Sw41:
        ' 1095043 marks ans(2), giving "3".
        If mm <> 1095043 Then GoTo Sw42
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw42
            ans(0) = "<! 1 Off ->短期目標の評価は退院時に行う。"
            ans(1) = "<! 2 Off ->看護計画は患者には開示しない。"
            ans(2) = "<! 3 On ->複数の看護問題には優先順位をつける。"
            ans(3) = "<! 4 Off ->家族に対する指導は計画に含めない。"
            If com = 3 Then GoTo Sw42
            tit(0) = "<! $Da 95 $am $mon 43 $Kot 3 $no 1095043 ->"
            tit(1) = "<! 0 ->看護過程で適切なのはどれか。"

Sw42:
        ' For 1095044 the mark is on ans(3), so mode 3 returns "4"; the corner brackets are part
        ' of the choice text.
        If mm <> 1095044 Then GoTo Sw43
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw43
            ans(0) = "<! 1 Off ->「体重が減るようもっとがんばりましょう」"
            ans(1) = "<! 2 Off ->「体重が減らないのは運動が足りないからですよ」"
            ans(2) = "<! 3 Off ->「体重が増えるようなものを食べていませんか」"
            ans(3) = "<! 4 On ->「体重が減らなくても困っているのですね」"
            If com = 3 Then GoTo Sw43
            tit(0) = "<! $Da 95 $am $mon 44 $Kot 4 $no 1095044 ->"
            tit(1) = "<! 0 ->減量がうまくいかない肥満の患者への理解的な対応はどれか。"

Sw43:
        ' For 1095045 the category stays the general one, and $Kot 4 in tit(0) matches the On mark
        ' on the fourth image.
        If mm <> 1095045 Then GoTo Sw44
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw44
            ' These four choices are images, so the page uses the numbered picture layout rather
            ' than <ol>. The fourth carries On, so mode 3 returns "4".
            ans(0) = "<! 1 Off $zu -><IMG SRC=@$oi\095\095am045_0.jpg@ align=@center@ >"
            ' The four file names differ only in the _0 to _3 suffix, one per slot, and every path
            ' keeps "$oi" until the Replace after the page is assembled.
            ans(1) = "<! 2 Off $zu -><IMG SRC=@$oi\095\095am045_1.jpg@ align=@center@ >"
            ans(2) = "<! 3 Off $zu -><IMG SRC=@$oi\095\095am045_2.jpg@ align=@center@ >"
            ans(3) = "<! 4 On $zu -><IMG SRC=@$oi\095\095am045_3.jpg@ align=@center@ >"
            If com = 3 Then GoTo Sw44
            tit(0) = "<! $Da 95 $am $mon 45 $Kot 4 $no 1095045 ->"
            tit(1) = "<! 0 ->減菌パックの開封の仕方で正しいのはどれか。"

Sw44:
        ' For 1095046 ans(2) is marked, so mode 3 gives "3".
        If mm <> 1095046 Then GoTo Sw45
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw45
            ans(0) = "<! 1 Off ->１０ml"
            ans(1) = "<! 2 Off ->２０ml"
            ans(2) = "<! 3 On ->４０ml"
            ans(3) = "<! 4 Off ->５０ml"
            If com = 3 Then GoTo Sw45
            tit(0) = "<! $Da 95 $am $mon 46 $Kot 3 $no 1095046 ->"
            tit(1) = "<! 0 ->５％グルコン酸クロルヘキシジンを用いて０.２％希釈液１,０００mlをつくるのに必要な薬液量はどれか。"

Sw45:
        ' 1095047 marks ans(0), giving "1"; the triple dashes separate two parts of each choice
        ' and are printed as they are.
        If mm <> 1095047 Then GoTo Sw46
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw46
            ans(0) = "<! 1 On ->気道内圧の上昇---喀痰を吸引する。"
            ans(1) = "<! 2 Off ->胸郭の左右差のある動き---挿管チューブを奥に挿入する。"
            ans(2) = "<! 3 Off ->喘鳴の聴取---蛇管の水滴を除去する。"
            ans(3) = "<! 4 Off ->呼吸音の減弱---加湿器に蒸留水を追加する。"
            If com = 3 Then GoTo Sw46
            tit(0) = "<! $Da 95 $am $mon 47 $Kot 1 $no 1095047 ->"
            tit(1) = "<! 0 ->気管挿管による人工呼吸器装着中の状態と対処との組み合わせで適切なのはどれか。"

Sw46:
        ' 1095048 has both a figure and image choices; its answer digit "4" comes from the On tag
        ' on ans(3), matching $Kot 4.
        If mm <> 1095048 Then GoTo Sw47
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw47
            ' Image choices again. The picture layout is chosen because ans(0) contains "$oi".
            ans(0) = "<! 1 Off $zu -><IMG SRC=@$oi\095\095am048_0.jpg@ align=@center@ >"
            ' Paths with _0 to _3 belong to the choice slots, while the _B path further down is
            ' the figure placed in tit(2).
            ans(1) = "<! 2 Off $zu -><IMG SRC=@$oi\095\095am048_1.jpg@ align=@center@ >"
            ans(2) = "<! 3 Off $zu -><IMG SRC=@$oi\095\095am048_2.jpg@ align=@center@ >"
            ans(3) = "<! 4 On $zu -><IMG SRC=@$oi\095\095am048_3.jpg@ align=@center@ >"
            If com = 3 Then GoTo Sw47
            tit(0) = "<! $Da 95 $am $mon 48 $Kot 4 $no 1095048 ->"
            tit(1) = "<! 0 ->患者を端坐位から立位にするときの足の位置で適切なのはどれか。"
            ' The figure comes after the question text in tit(2), so it is drawn below the
            ' question and above the image choices.
            tit(2) = "<! 0 2 $zu -><IMG SRC=@$oi\095\095am048_B.jpg@ align=@center@ >"

Sw47:
        ' For 1095049 the answer is ans(1), so mode 3 returns "2".
        If mm <> 1095049 Then GoTo Sw48
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw48
            ans(0) = "<! 1 Off ->視診は深吸気位で行う。"
            ans(1) = "<! 2 On ->脊柱の触診は前傾姿勢で行う。"
            ans(2) = "<! 3 Off ->ベル型聴診器は皮膚に押し付ける。"
            ans(3) = "<! 4 Off ->打診は肘を支点にして打つ。"
            If com = 3 Then GoTo Sw48
            tit(0) = "<! $Da 95 $am $mon 49 $Kot 2 $no 1095049 ->"
            tit(1) = "<! 0 ->胸背部の観察方法で適切なのはどれか。"

Sw48:
        ' 1095050 marks ans(1) as well, so mode 3 gives "2" and $Kot 2 agrees.
        If mm <> 1095050 Then GoTo Sw49
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw49
            ans(0) = "<! 1 Off ->BMI"
            ans(1) = "<! 2 On ->腹囲"
            ans(2) = "<! 3 Off ->皮下脂肪厚"
            ans(3) = "<! 4 Off ->体脂肪率"
            If com = 3 Then GoTo Sw49
            tit(0) = "<! $Da 95 $am $mon 50 $Kot 2 $no 1095050 ->"
            tit(1) = "<! 0 ->内臓脂肪型肥満の簡易指標はどれか。"

Sw49:
        ' For 1095051 the fourth choice is marked, giving "4".
        If mm <> 1095051 Then GoTo Sw50
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw50
            ans(0) = "<! 1 Off ->部屋の広さが１０㎡"
            ans(1) = "<! 2 Off ->窓の面積が１.５㎡"
            ans(2) = "<! 3 Off ->ベッドの間隔が１.２m"
            ans(3) = "<! 4 On ->ベッドの高さが７５cm"
            If com = 3 Then GoTo Sw50
            tit(0) = "<! $Da 95 $am $mon 51 $Kot 4 $no 1095051 ->"
            tit(1) = "<! 0 ->離床できる成人２人部屋の病床環境で適切でないのはどれか。"

Sw50:
        ' 1095052 marks ans(1), so mode 3 returns "2"; its two-sentence stem is held in the single
        ' line tit(1).
        If mm <> 1095052 Then GoTo Sw51
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw51
            ans(0) = "<! 1 Off ->３５g"
            ans(1) = "<! 2 On ->５５g"
            ans(2) = "<! 3 Off ->８０g"
            ans(3) = "<! 4 Off ->１００g"
            If com = 3 Then GoTo Sw51
            tit(0) = "<! $Da 95 $am $mon 52 $Kot 2 $no 1095052 ->"
            tit(1) = "<! 0 ->１日のエネルギー所要量が２,３００kcalの標準体型の成人男性。１日の脂肪摂取量で適切なのはどれか。"

Sw51:
        ' For 1095053 the On mark is on ans(1), giving "2".
        If mm <> 1095053 Then GoTo Sw52
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw52
            ans(0) = "<! 1 Off ->便器内にちり紙を敷く---殿部への冷感を軽減する。"
            ans(1) = "<! 2 On ->上体を軽度挙上する---腹圧をかけやすくなる。"
            ans(2) = "<! 3 Off ->陰部にちり紙をあてる---臭気を防止する。"
            ans(3) = "<! 4 Off ->便器を乾燥させる---殿部を安定させる。"
            If com = 3 Then GoTo Sw52
            tit(0) = "<! $Da 95 $am $mon 53 $Kot 2 $no 1095053 ->"
            tit(1) = "<! 0 ->女性の床上排泄の援助行為とその目的との組み合わせで適切なのはどれか。"

Sw52:
        ' 1095054 is answered by ans(3), so mode 3 returns "4".
        If mm <> 1095054 Then GoTo Sw53
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw53
            ans(0) = "<! 1 Off ->義歯の歯垢は整理食塩水に浸けて除去する。"
            ans(1) = "<! 2 Off ->皮膚の汚れは速乾性アルコールで取り除く。"
            ans(2) = "<! 3 Off ->ドライシャンプーには５０％メタノールを用いる。"
            ans(3) = "<! 4 On ->口臭予防には重曹水で含嗽する。"
            If com = 3 Then GoTo Sw53
            tit(0) = "<! $Da 95 $am $mon 54 $Kot 4 $no 1095054 ->"
            tit(1) = "<! 0 ->清潔援助の洗浄剤や薬剤の用い方で適切なのはどれか。"

Sw53:
        ' For 1095055 the mark is on ans(2), so mode 3 gives "3".
        If mm <> 1095055 Then GoTo Sw54
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw54
            ans(0) = "<! 1 Off ->横隔膜の運動制限"
            ans(1) = "<! 2 Off ->中心静脈圧の上昇"
            ans(2) = "<! 3 On ->収縮期血圧の低下"
            ans(3) = "<! 4 Off ->脈拍数の減少"
            If com = 3 Then GoTo Sw54
            tit(0) = "<! $Da 95 $am $mon 55 $Kot 3 $no 1095055 ->"
            tit(1) = "<! 0 ->抑臥位から立位になった直後に起こる変化はどれか。"

Sw54:
        ' 1095056 marks ans(3), so the scan returns "4", as $Kot 4 records.
        If mm <> 1095056 Then GoTo Sw55
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw55
            ans(0) = "<! 1 Off ->検査前禁食の必要はない。"
            ans(1) = "<! 2 Off ->大意は左側臥位にする。"
            ans(2) = "<! 3 Off ->挿入時に息を止めるよう指示する。"
            ans(3) = "<! 4 On ->苦痛時の合図を決めておく。"
            If com = 3 Then GoTo Sw55
            tit(0) = "<! $Da 95 $am $mon 56 $Kot 4 $no 1095056 ->"
            tit(1) = "<! 0 ->気管支鏡検査で正しいのはどれか。"

Sw55:
        ' For 1095057 the answer is the first choice, "1".
        If mm <> 1095057 Then GoTo Sw56
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw56
            ans(0) = "<! 1 On ->循環血液量の評価法として活用できる。"
            ans(1) = "<! 2 Off ->挿入中は入浴できない。"
            ans(2) = "<! 3 Off ->ウイルスはフィルターを通過しない。"
            ans(3) = "<! 4 Off ->刺入部の減菌フィルムは毎日交換する。"
            If com = 3 Then GoTo Sw56
            tit(0) = "<! $Da 95 $am $mon 57 $Kot 1 $no 1095057 ->"
            tit(1) = "<! 0 ->中心静脈ラインで正しいのはどれか。"

Sw56:
        ' 1095058 marks ans(2), giving "3".
        If mm <> 1095058 Then GoTo Sw57
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw57
            ans(0) = "<! 1 Off ->用時溶解の薬剤は溶解後冷凍保存する。"
            ans(1) = "<! 2 Off ->シロップ剤は常温で保存する。"
            ans(2) = "<! 3 On ->向精神薬は鍵のかかる所に保管する。"
            ans(3) = "<! 4 Off ->麻薬使用後の残った薬液は冷所保存する。"
            If com = 3 Then GoTo Sw57
            tit(0) = "<! $Da 95 $am $mon 58 $Kot 3 $no 1095058 ->"
            tit(1) = "<! 0 ->薬剤の取り扱いで正しいのはどれか。"

Sw57:
        ' For 1095059 ans(2) holds On, so mode 3 returns "3" and $Kot 3 repeats it.
        If mm <> 1095059 Then GoTo Sw58
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw58
            ans(0) = "<! 1 Off ->注射針の刃面は注射器の目盛り面と反対側にする。"
            ans(1) = "<! 2 Off ->ガラスのアンプルはカット後にカット面を消毒する。"
            ans(2) = "<! 3 On ->バイアルはゴム栓を下にして薬液を吸う。"
            ans(3) = "<! 4 Off ->針についた薬液はアルコール綿で抜き取る。"
            If com = 3 Then GoTo Sw58
            tit(0) = "<! $Da 95 $am $mon 59 $Kot 3 $no 1095059 ->"
            tit(1) = "<! 0 ->注射の準備で適切なのはどれか。"

Sw58:
        ' 1095060 marks ans(2), so mode 3 gives "3".
        If mm <> 1095060 Then GoTo Sw59
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw59
            ans(0) = "<! 1 Off ->救助活動に参加しているが額部に擦過傷がある。"
            ans(1) = "<! 2 Off ->歩行は可能だが上肢と肩に激痛があり骨折の可能性がある。"
            ans(2) = "<! 3 On ->意識消失、顔面蒼白、骨盤から下腿に挫減創がある。"
            ans(3) = "<! 4 Off ->意識消失、瞳孔散大、自発呼吸がなく心音は聴取できない。"
            If com = 3 Then GoTo Sw59
            tit(0) = "<! $Da 95 $am $mon 60 $Kot 3 $no 1095060 ->"
            tit(1) = "<! 0 ->被災者のトリアージで治療の優先度が最も高いのはどれか。"

Sw59:
        ' For 1095061 the mark is on ans(2), so the answer string is "3"; the full-width
        ' parentheses in the stem are text only.
        If mm <> 1095061 Then GoTo Sw60
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw60
            ans(0) = "<! 1 Off ->医療者と患者とは別々の目標を設定する。"
            ans(1) = "<! 2 Off ->バリアンスの判定は退院日に行う。"
            ans(2) = "<! 3 On ->必須項目は退院時達成目標である。"
            ans(3) = "<! 4 Off ->複数の疾患を持つ患者に有用である。"
            If com = 3 Then GoTo Sw60
            tit(0) = "<! $Da 95 $am $mon 61 $Kot 3 $no 1095061 ->"
            tit(1) = "<! 0 ->クリティカルパス（クリニカルパス）で正しいのはどれか。"

Sw60:
        ' 1095062 is answered by ans(0), giving "1".
        If mm <> 1095062 Then GoTo Sw61
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw61
            ans(0) = "<! 1 On ->本籍地の変更"
            ans(1) = "<! 2 Off ->居住都道府県の変更"
            ans(2) = "<! 3 Off ->勤務施設の変更"
            ans(3) = "<! 4 Off ->長期間の海外留学"
            If com = 3 Then GoTo Sw61
            tit(0) = "<! $Da 95 $am $mon 62 $Kot 1 $no 1095062 ->"
            tit(1) = "<! 0 ->看護師免許の登録変更の申請が必要なのはどれか。"

Sw61:
        ' 1095063 uses image choices, and $Kot 4 in tit(0) records the same fourth position that
        ' the On tag gives the scan.
        If mm <> 1095063 Then GoTo Sw62
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw62
            ' Image choices with the answer on the fourth picture; mode 3 returns "4".
            ans(0) = "<! 1 Off $zu -><IMG SRC=@$oi\095\095am063_0.jpg@ align=@center@ >"
            ' Each slot points at its own file, suffix _0 to _3 in slot order, so the display
            ' numbers 1 to 4 line up with the pictures.
            ans(1) = "<! 2 Off $zu -><IMG SRC=@$oi\095\095am063_1.jpg@ align=@center@ >"
            ans(2) = "<! 3 Off $zu -><IMG SRC=@$oi\095\095am063_2.jpg@ align=@center@ >"
            ans(3) = "<! 4 On $zu -><IMG SRC=@$oi\095\095am063_3.jpg@ align=@center@ >"
            If com = 3 Then GoTo Sw62
            tit(0) = "<! $Da 95 $am $mon 63 $Kot 4 $no 1095063 ->"
            tit(1) = "<! 0 ->頚髄損傷が疑われる場合の気道確保の方法で最も適切なのはどれか。"

Sw62:
        ' For 1095064 ans(2) is marked, so mode 3 returns "3".
        If mm <> 1095064 Then GoTo Sw63
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw63
            ans(0) = "<! 1 Off ->療養生活に必要な知識の提供"
            ans(1) = "<! 2 Off ->家族への介護技術の指導"
            ans(2) = "<! 3 On ->社会資源利用の決定"
            ans(3) = "<! 4 Off ->主治医との連絡調整"
            If com = 3 Then GoTo Sw63
            tit(0) = "<! $Da 95 $am $mon 64 $Kot 3 $no 1095064 ->"
            tit(1) = "<! 0 ->健康保険制度における訪問看護の機能で適切でないのはどれか。"

Sw63:
        ' 1095065 marks ans(3), giving "4".
        If mm <> 1095065 Then GoTo Sw64
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw64
            ans(0) = "<! 1 Off ->診断書"
            ans(1) = "<! 2 Off ->治療計画書"
            ans(2) = "<! 3 Off ->診療情報提供書"
            ans(3) = "<! 4 On ->訪問看護指示書"
            If com = 3 Then GoTo Sw64
            tit(0) = "<! $Da 95 $am $mon 65 $Kot 4 $no 1095065 ->"
            tit(1) = "<! 0 ->訪問看護サービスの開始で必要なのはどれか。"

Sw64:
        ' For 1095066 the answer is ans(1), "2"; its stem is split across tit(1) and tit(2).
        If mm <> 1095066 Then GoTo Sw65
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw65
            ans(0) = "<! 1 Off ->紙おむつ"
            ans(1) = "<! 2 On ->安楽尿器"
            ans(2) = "<! 3 Off ->差し込便器"
            ans(3) = "<! 4 Off ->ポータブルトイレ"
            If com = 3 Then GoTo Sw65
            tit(0) = "<! $Da 95 $am $mon 66 $Kot 2 $no 1095066 ->"
            ' The stem runs over two lines, tit(1) and tit(2). Each is printed with its own <BR>,
            ' so tit(2) starts on a new line.
            tit(1) = "<! 0 ->片麻痺の８５歳の男性。８２歳の妻と自宅で２人暮らし。尿意は伝えられるが、腰を上げることも寝返りもできない。"
            tit(2) = "<! 0 ->排尿に適切なのはどれか。"

Sw65:
        ' 1095067 marks ans(3), so mode 3 returns "4"; its case and its question share one long
        ' tit(1).
        If mm <> 1095067 Then GoTo Sw66
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw66
            ans(0) = "<! 1 Off ->香辛料の多い食事にする。"
            ans(1) = "<! 2 Off ->水分含有量の少ない食事にする。"
            ans(2) = "<! 3 Off ->食間にオリーブオイルを舌表面に塗布する。"
            ans(3) = "<! 4 On ->やわらかい歯ブラシで舌苔を除去する。"
            If com = 3 Then GoTo Sw66
            tit(0) = "<! $Da 95 $am $mon 67 $Kot 4 $no 1095067 ->"
            tit(1) = "<! 0 ->８３歳の男性。左半身麻痺で要介護３。妻と２人暮らし。訪問看護時に、「このごろ食事がおいしくない」と訴えがあり、口腔内に舌苔が観察された。妻への指導で適切なのはどれか。"

Sw66:
        ' For 1095068 the On mark is on ans(0), giving "1".
        If mm <> 1095068 Then GoTo Sw67
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw67
            ans(0) = "<! 1 On ->薬を曜日、時間別に薬ケースに仕分けする。"
            ans(1) = "<! 2 Off ->冷所保存の薬は冷蔵庫に入れて保管する。"
            ans(2) = "<! 3 Off ->飲み忘れた薬は次回にまとめて服用する。"
            ans(3) = "<! 4 Off ->近所の民生委員に服薬確認を依頼する。"
            If com = 3 Then GoTo Sw67
            tit(0) = "<! $Da 95 $am $mon 68 $Kot 1 $no 1095068 ->"
            tit(1) = "<! 0 ->独居の高齢者への服薬指導で最も適切なのはどれか。"

Sw67:
        ' 1095069 marks ans(2), so mode 3 returns "3".
        If mm <> 1095069 Then GoTo Sw68
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw68
            ans(0) = "<! 1 Off ->同伴者がいなければ外出できない。"
            ans(1) = "<! 2 Off ->酸素チューブの長さは２m以内とする。"
            ans(2) = "<! 3 On ->直火を使わない調理方法を選択する。"
            ans(3) = "<! 4 Off ->動作時には浅い呼吸を頻回にする。"
            If com = 3 Then GoTo Sw68
            tit(0) = "<! $Da 95 $am $mon 69 $Kot 3 $no 1095069 ->"
            tit(1) = "<! 0 ->在宅酸素療法中の独居高齢者への生活指導で正しいのはどれか。"

Sw68:
        ' For 1095070 the answer is ans(0), "1", as $Kot 1 records.
        If mm <> 1095070 Then GoTo Sw69
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw69
            ans(0) = "<! 1 On ->人工呼吸器の設定値変更の判断"
            ans(1) = "<! 2 Off ->アンビューバッグの使用方法"
            ans(2) = "<! 3 Off ->人工呼吸器の回路交換時期"
            ans(3) = "<! 4 Off ->痰の吸引手技"
            If com = 3 Then GoTo Sw69
            tit(0) = "<! $Da 95 $am $mon 70 $Kot 1 $no 1095070 ->"
            tit(1) = "<! 0 ->在宅人工呼吸療法中の患者の家族への指導内容で適切でないのはどれか。"

Sw69:
        ' 1095071 is answered by ans(0) as well, giving "1".
        If mm <> 1095071 Then GoTo Sw70
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw70
            ans(0) = "<! 1 On ->紙おむつの購入"
            ans(1) = "<! 2 Off ->廊下や階段の手すりの設置"
            ans(2) = "<! 3 Off ->ポータブルトイレの購入"
            ans(3) = "<! 4 Off ->電動ベッドの貸与"
            If com = 3 Then GoTo Sw70
            tit(0) = "<! $Da 95 $am $mon 71 $Kot 1 $no 1095071 ->"
            tit(1) = "<! 0 ->在宅介護で介護保険給付の対象でないのはどれか。"

Sw70:
        ' For 1095072 the mark is on ans(1), so mode 3 gives "2".
        If mm <> 1095072 Then GoTo Sw71
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw71
            ans(0) = "<! 1 Off ->３０歳代で身体的成長が完了する。"
            ans(1) = "<! 2 On ->４０歳代で暗順応の低下が起こりやすい。"
            ans(2) = "<! 3 Off ->５０歳代で聴力の低下が起こりやすい。"
            ans(3) = "<! 4 Off ->６０歳代で味覚の低下が起こりやすい。"
            If com = 3 Then GoTo Sw71
            tit(0) = "<! $Da 95 $am $mon 72 $Kot 2 $no 1095072 ->"
            tit(1) = "<! 0 ->成人の身体的変化で正しいのはどれか。"

Sw71:
        ' 1095073 marks ans(2), giving "3".
        If mm <> 1095073 Then GoTo Sw72
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw72
            ans(0) = "<! 1 Off ->声帯ポリープ"
            ans(1) = "<! 2 Off ->窒素酸化物"
            ans(2) = "<! 3 On ->喫煙"
            ans(3) = "<! 4 Off ->炭酸飲料"
            If com = 3 Then GoTo Sw72
            tit(0) = "<! $Da 95 $am $mon 73 $Kot 3 $no 1095073 ->"
            tit(1) = "<! 0 ->喉頭癌の危険因子はどれか。"

Sw72:
        ' For 1095074 ans(1) holds On, so mode 3 returns "2".
        If mm <> 1095074 Then GoTo Sw73
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw73
            ans(0) = "<! 1 Off ->体位ドレナージ"
            ans(1) = "<! 2 On ->在宅酸素療法"
            ans(2) = "<! 3 Off ->去痰薬"
            ans(3) = "<! 4 Off ->抗菌薬の予防投与"
            If com = 3 Then GoTo Sw73
            tit(0) = "<! $Da 95 $am $mon 74 $Kot 2 $no 1095074 ->"
            tit(1) = "<! 0 ->慢性閉塞性肺疾患の生命予後を改善するのはどれか。"

Sw73:
        ' 1095075 marks ans(0), so the answer string is "1".
        If mm <> 1095075 Then GoTo Sw74
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw74
            ans(0) = "<! 1 On ->痛みの部位や増強因子を把握する。"
            ans(1) = "<! 2 Off ->鎮痛薬は痛みが出現してから内服する。"
            ans(2) = "<! 3 Off ->鎮痛薬の緊急追加は最小限にする。"
            ans(3) = "<! 4 Off ->筋緊張法によって痛みの軽減を図る。"
            If com = 3 Then GoTo Sw74
            tit(0) = "<! $Da 95 $am $mon 75 $Kot 1 $no 1095075 ->"
            tit(1) = "<! 0 ->癌性疼痛への患者自身の対処で適切なのはどれか。"

Sw74:
        ' For 1095076 the mark is on ans(2), giving "3".
        If mm <> 1095076 Then GoTo Sw75
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw75
            ans(0) = "<! 1 Off ->食塩の摂取量は１日１５gを目安にする。"
            ans(1) = "<! 2 Off ->蛋白質の摂取は動物性を主体にする。"
            ans(2) = "<! 3 On ->食事は１日３日摂取する。"
            ans(3) = "<! 4 Off ->間食は１日５００kcalを目安にする。"
            If com = 3 Then GoTo Sw75
            tit(0) = "<! $Da 95 $am $mon 76 $Kot 3 $no 1095076 ->"
            tit(1) = "<! 0 ->健康増進のための食習慣で適切なのはどれか。"

Sw75:
        ' 1095077 is answered by the fourth choice, so mode 3 returns "4".
        If mm <> 1095077 Then GoTo Sw76
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw76
            ans(0) = "<! 1 Off ->電解質の異常"
            ans(1) = "<! 2 Off ->ショック"
            ans(2) = "<! 3 Off ->感染"
            ans(3) = "<! 4 On ->拘縮"
            If com = 3 Then GoTo Sw76
            tit(0) = "<! $Da 95 $am $mon 77 $Kot 4 $no 1095077 ->"
            tit(1) = "<! 0 ->身体の４０％にⅡ度の熱傷を受けた患者で、受傷２４時間以内に起こりにくいのはどれか。"

Sw76:
        ' For 1095078 ans(2) is marked, so the scan gives "3".
        If mm <> 1095078 Then GoTo Sw77
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw77
            ans(0) = "<! 1 Off ->筋反射低下"
            ans(1) = "<! 2 Off ->吃逆"
            ans(2) = "<! 3 On ->呼吸抑制"
            ans(3) = "<! 4 Off ->肺塞栓"
            If com = 3 Then GoTo Sw77
            tit(0) = "<! $Da 95 $am $mon 78 $Kot 3 $no 1095078 ->"
            tit(1) = "<! 0 ->全身麻酔後の気管チューブ抜管直後に注意するのはどれか。"

Sw77:
        ' 1095079 marks ans(1), giving "2", with $Kot 2 to match.
        If mm <> 1095079 Then GoTo Sw78
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw78
            ans(0) = "<! 1 Off ->好塩基球"
            ans(1) = "<! 2 On ->好中球"
            ans(2) = "<! 3 Off ->赤血球"
            ans(3) = "<! 4 Off ->CRP(C反応性蛋白)"
            If com = 3 Then GoTo Sw78
            tit(0) = "<! $Da 95 $am $mon 79 $Kot 2 $no 1095079 ->"
            tit(1) = "<! 0 ->抗癌薬治療中の感染予防で重要な検査項目はどれか。"

Sw78:
        ' For 1095080 the On mark is on ans(0), so mode 3 returns "1".
        If mm <> 1095080 Then GoTo Sw79
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw79
            ans(0) = "<! 1 On ->血管外漏出"
            ans(1) = "<! 2 Off ->感染"
            ans(2) = "<! 3 Off ->血栓形成"
            ans(3) = "<! 4 Off ->アレルギー反応"
            If com = 3 Then GoTo Sw79
            tit(0) = "<! $Da 95 $am $mon 80 $Kot 1 $no 1095080 ->"
            tit(1) = "<! 0 ->抗癌薬を末梢静脈から注入している患者が刺入部の痛みを訴えたため、看護師は直ちに注入を中止した。予期した危険性はどれか。"

Sw79:
        ' 1095081 marks ans(3), so mode 3 gives "4".
        If mm <> 1095081 Then GoTo Sw80
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw80
            ans(0) = "<! 1 Off ->外来受診の頻度を患者が決める。"
            ans(1) = "<! 2 Off ->インスリンの投与間隔を患者が変更する。"
            ans(2) = "<! 3 Off ->医療者の助言を実行する。"
            ans(3) = "<! 4 On ->冷汗が出たら低血糖を疑う。"
            If com = 3 Then GoTo Sw80
            tit(0) = "<! $Da 95 $am $mon 81 $Kot 4 $no 1095081 ->"
            tit(1) = "<! 0 ->１型糖尿病患者の自己モニタリングに該当するのはどれか。"

Sw80:
        ' For 1095082 the answer is ans(2), "3".
        If mm <> 1095082 Then GoTo Sw81
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw81
            ans(0) = "<! 1 Off ->ドレナージ中は輸液を行わない。"
            ans(1) = "<! 2 Off ->呼吸困難が消失するまでドレナージをする。"
            ans(2) = "<! 3 On ->胸腔ドレーンは水封にして管理する。"
            ans(3) = "<! 4 Off ->歩行時は胸腔ドレーンをクランプしない。"
            If com = 3 Then GoTo Sw81
            tit(0) = "<! $Da 95 $am $mon 82 $Kot 3 $no 1095082 ->"
            tit(1) = "<! 0 ->胸水貯留時の胸腔ドレナージ法で正しいのはどれか。"

Sw81:
        ' For 1095083 the stem carries no figure, so tit(2) stays empty and the numbered pictures
        ' follow tit(1) directly on the page.
        If mm <> 1095083 Then GoTo Sw82
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw82
            ' Image choices for a case question. The case text is in tit(1) alone, and the answer
            ' is the fourth picture.
            ans(0) = "<! 1 Off $zu -><IMG SRC=@$oi\095\095am083_0.jpg@ align=@center@ >"
            ans(1) = "<! 2 Off $zu -><IMG SRC=@$oi\095\095am083_1.jpg@ align=@center@ >"
            ans(2) = "<! 3 Off $zu -><IMG SRC=@$oi\095\095am083_2.jpg@ align=@center@ >"
            ans(3) = "<! 4 On $zu -><IMG SRC=@$oi\095\095am083_3.jpg@ align=@center@ >"
            If com = 3 Then GoTo Sw82
            tit(0) = "<! $Da 95 $am $mon 83 $Kot 4 $no 1095083 ->"
            tit(1) = "<! 0 ->２２歳の女性。四肢のしびれと胸部絞扼感とを訴えている。胸部聴診所見は正常、呼吸数３５/分、脈拍数８８/分、整、血圧１１８/７２mmHgであった。この患者の動脈血ガス分析で最も考えられるのはどれか。"

Sw82:
        ' For 1095084 ans(2) is marked, so mode 3 returns "3".
        If mm <> 1095084 Then GoTo Sw83
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw83
            ans(0) = "<! 1 Off ->心室性期外収縮"
            ans(1) = "<! 2 Off ->皮下気腫"
            ans(2) = "<! 3 On ->心タンポナーデ"
            ans(3) = "<! 4 Off ->麻酔覚醒遅延"
            If com = 3 Then GoTo Sw83
            tit(0) = "<! $Da 95 $am $mon 84 $Kot 3 $no 1095084 ->"
            tit(1) = "<! 0 ->開心術後１日の成人患者。脈拍数１１６/分、整、血圧８８/７８mmHg。時間尿量は徐々に減少し、ぐったりとして反応は鈍い。考えられるのはどれか。"

Sw83:
        ' 1095085 marks ans(0), giving "1".
        If mm <> 1095085 Then GoTo Sw84
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw84
            ans(0) = "<! 1 On ->カリウム値"
            ans(1) = "<! 2 Off ->カルシウム値"
            ans(2) = "<! 3 Off ->ビリルビン値"
            ans(3) = "<! 4 Off ->クレアチニン値"
            If com = 3 Then GoTo Sw84
            tit(0) = "<! $Da 95 $am $mon 85 $Kot 1 $no 1095085 ->"
            tit(1) = "<! 0 ->ループ系利尿薬とジギタリス製剤を服用している。最も注意すべき血液検査項目はどれか。"

Sw84:
        ' For 1095086 the On mark is on ans(1), so mode 3 gives "2".
        If mm <> 1095086 Then GoTo Sw85
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw85
            ans(0) = "<! 1 Off ->栄養剤の注入時は仰臥位にする。"
            ans(1) = "<! 2 On ->下痢のときは栄養剤の注入速度を遅くする。"
            ans(2) = "<! 3 Off ->術後２週間は瘻孔周囲を消毒する。"
            ans(3) = "<! 4 Off ->入浴時には創傷被覆材で保護する。"
            If com = 3 Then GoTo Sw85
            tit(0) = "<! $Da 95 $am $mon 86 $Kot 2 $no 1095086 ->"
            tit(1) = "<! 0 ->胃瘻造設患者の看護で適切なのはどれか。"

Sw85:
        ' 1095087 is answered by ans(3), so the scan returns "4".
        If mm <> 1095087 Then GoTo Sw86
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw86
            ans(0) = "<! 1 Off ->瘻孔形成"
            ans(1) = "<! 2 Off ->腸管癒着"
            ans(2) = "<! 3 Off ->裏急後重"
            ans(3) = "<! 4 On ->腸管穿孔"
            If com = 3 Then GoTo Sw86
            tit(0) = "<! $Da 95 $am $mon 87 $Kot 4 $no 1095087 ->"
            tit(1) = "<! 0 ->大腸ポリープの内視鏡的切除を受けた患者がその日の夜、顔面蒼白で、激しい腹痛を訴えて救急外来を受診した。考えられるのはどれか。"

Sw86:
        ' 1095088 to 1095090 are standalone questions, each with its whole stem in tit(1) alone.
        If mm <> 1095088 Then GoTo Sw87
            ' 1095088 keeps the general category; its On mark is on ans(1), so mode 3 returns "2".
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw87
            ans(0) = "<! 1 Off ->血中アンモニアの上昇"
            ans(1) = "<! 2 On ->アルブミンの低下"
            ans(2) = "<! 3 Off ->γ-GTPの上昇"
            ans(3) = "<! 4 Off ->プロトロンビン時間の延長"
            If com = 3 Then GoTo Sw87
            tit(0) = "<! $Da 95 $am $mon 88 $Kot 2 $no 1095088 ->"
            tit(1) = "<! 0 ->肝硬変患者の腹水貯留に関連するのはどれか。"

Sw87:
        ' For 1095089 the answer is ans(0), "1".
        If mm <> 1095089 Then GoTo Sw88
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw88
            ans(0) = "<! 1 On ->摂取カロリーは標準体重から算出する。"
            ans(1) = "<! 2 Off ->インスリン治療中はカロリー制限をしない。"
            ans(2) = "<! 3 Off ->糖質による摂取カロリーは全体の３０％以下にする。"
            ans(3) = "<! 4 Off ->肥満がある場合には１,２００kcal/日以下とする。"
            If com = 3 Then GoTo Sw88
            tit(0) = "<! $Da 95 $am $mon 89 $Kot 1 $no 1095089 ->"
            tit(1) = "<! 0 ->２型糖尿病患者への食事指導で正しいのはどれか。"

Sw88:
        ' 1095090 marks ans(3), giving "4"; the figures inside its one-line stem are text only.
        If mm <> 1095090 Then GoTo Sw89
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw89
            ans(0) = "<! 1 Off ->多価不飽和脂肪酸よりも飽和脂肪酸の摂取を多くする。"
            ans(1) = "<! 2 Off ->水溶性食物繊維よりも不溶性食物繊維の摂取を多くする。"
            ans(2) = "<! 3 Off ->糖質では単糖類の摂取を多くする。"
            ans(3) = "<! 4 On ->抗酸化ビタミンを含む食品の摂取を多くする。"
            If com = 3 Then GoTo Sw89
            tit(0) = "<! $Da 95 $am $mon 90 $Kot 4 $no 1095090 ->"
            tit(1) = "<! 0 ->５３歳の男性。身長１７５cm、体重８５kg。検査値はコレステロール２８０mg/dl、トリグリセライド１６０mg/dl、空腹時血糖１１０mg/dlであった。食事指導で正しいのはどれか。"

Sw89:
        ' For 1095091 ans(1) holds On, so mode 3 returns "2".
        If mm <> 1095091 Then GoTo Sw90
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw90
            ans(0) = "<! 1 Off ->PSP(フェノールスルホンフタレイン)１５分値"
            ans(1) = "<! 2 On ->内因性クレアチニンクリアランス"
            ans(2) = "<! 3 Off ->点滴静注腎盂造影(DIP)"
            ans(3) = "<! 4 Off ->逆行性腎盂造影(RP)"
            If com = 3 Then GoTo Sw90
            tit(0) = "<! $Da 95 $am $mon 91 $Kot 2 $no 1095091 ->"
            tit(1) = "<! 0 ->慢性腎不全で透析導入を判断するときの指標となる腎機能検査はどれか。"

Sw90:
        ' 1095092 marks ans(0), so mode 3 gives "1".
        If mm <> 1095092 Then GoTo Sw91
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw91
            ans(0) = "<! 1 On ->マラリア"
            ans(1) = "<! 2 Off ->コレラ"
            ans(2) = "<! 3 Off ->赤痢"
            ans(3) = "<! 4 Off ->破傷風"
            If com = 3 Then GoTo Sw91
            tit(0) = "<! $Da 95 $am $mon 92 $Kot 1 $no 1095092 ->"
            tit(1) = "<! 0 ->海外出張から帰国した会社員が、この１週間に３９℃の発熱と解熱を繰り返すため受診した。考えられるのはどれか。"

Sw91:
        ' For 1095093 the mark is on ans(2), giving "3".
        If mm <> 1095093 Then GoTo Sw92
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw92
            ans(0) = "<! 1 Off ->薬物依存"
            ans(1) = "<! 2 Off ->無月経"
            ans(2) = "<! 3 On ->消化性潰瘍"
            ans(3) = "<! 4 Off ->糖尿病"
            If com = 3 Then GoTo Sw92
            tit(0) = "<! $Da 95 $am $mon 93 $Kot 3 $no 1095093 ->"
            tit(1) = "<! 0 ->非ステロイド性抗炎症薬で注意すべき有害作用はどれか。"

Sw92:
        ' 1095094 is answered by ans(0), so the answer string is "1". "IgE" in that choice does
        ' not contain "On", so the choice text adds no digit.
        If mm <> 1095094 Then GoTo Sw93
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw93
            ans(0) = "<! 1 On ->IgE抗体が関与する。"
            ans(1) = "<! 2 Off ->抗核抗体が陽性になる。"
            ans(2) = "<! 3 Off ->四肢の伸側に好発する。"
            ans(3) = "<! 4 Off ->患者の発汗が増加する。"
            If com = 3 Then GoTo Sw93
            tit(0) = "<! $Da 95 $am $mon 94 $Kot 1 $no 1095094 ->"
            tit(1) = "<! 0 ->アトピー性皮膚炎で正しいのはどれか。"

Sw93:
        ' For 1095095 ans(2) is marked, so mode 3 returns "3".
        If mm <> 1095095 Then GoTo Sw94
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw94
            ans(0) = "<! 1 Off ->高齢者では低音域が障害される。"
            ans(1) = "<! 2 Off ->音叉検査では患耳の方が大きく聞こえる。"
            ans(2) = "<! 3 On ->気導聴力と骨導聴力の両方が低下する。"
            ans(3) = "<! 4 Off ->聴覚の明瞭度は障害されない。"
            If com = 3 Then GoTo Sw94
            tit(0) = "<! $Da 95 $am $mon 95 $Kot 3 $no 1095095 ->"
            tit(1) = "<! 0 ->感音性難聴の特徴はどれか。"

Sw94:
        ' 1095096 marks ans(2) too, giving "3".
        If mm <> 1095096 Then GoTo Sw95
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw95
            ans(0) = "<! 1 Off ->眼圧上昇"
            ans(1) = "<! 2 Off ->硝子体混濁"
            ans(2) = "<! 3 On ->視野欠損"
            ans(3) = "<! 4 Off ->瞳孔縮小"
            If com = 3 Then GoTo Sw95
            tit(0) = "<! $Da 95 $am $mon 96 $Kot 3 $no 1095096 ->"
            tit(1) = "<! 0 ->網膜剥離で正しいのはどれか。"

Sw95:
        ' For 1095097 the fourth choice is marked, so mode 3 returns "4".
        If mm <> 1095097 Then GoTo Sw96
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw96
            ans(0) = "<! 1 Off ->言葉を流暢に話せなくなる。"
            ans(1) = "<! 2 Off ->話せるが錯語が多くなる。"
            ans(2) = "<! 3 Off ->安定して立っていられない。"
            ans(3) = "<! 4 On ->手にした物品が閉眼では識別できない。"
            If com = 3 Then GoTo Sw96
            tit(0) = "<! $Da 95 $am $mon 97 $Kot 4 $no 1095097 ->"
            tit(1) = "<! 0 ->頭頂葉の障害で出現しやすい症状はどれか。"

Sw96:
        ' 1095098 marks ans(1), giving "2".
        If mm <> 1095098 Then GoTo Sw97
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw97
            ans(0) = "<! 1 Off ->外傷による皮膚の瘢痕"
            ans(1) = "<! 2 On ->長期間のギプス固定"
            ans(2) = "<! 3 Off ->頚椎カラーの装着"
            ans(3) = "<! 4 Off ->脳血管障害による麻痺"
            If com = 3 Then GoTo Sw97
            tit(0) = "<! $Da 95 $am $mon 98 $Kot 2 $no 1095098 ->"
            tit(1) = "<! 0 ->フォルクマン拘縮(阻血性拘縮)を起こしやすいのはどれか。"

Sw97:
        ' For 1095099 the On mark is on ans(1), so mode 3 gives "2".
        If mm <> 1095099 Then GoTo Sw98
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw98
            ans(0) = "<! 1 Off ->尿量の増加"
            ans(1) = "<! 2 On ->排ガスの停止"
            ans(2) = "<! 3 Off ->胃管からの排液量の減少"
            ans(3) = "<! 4 Off ->創部からの血性浸出液"
            If com = 3 Then GoTo Sw98
            tit(0) = "<! $Da 95 $am $mon 99 $Kot 2 $no 1095099 ->"
            tit(1) = "<! 0 ->開腹術後患者の閉塞性(単純性)イレウスの徴候はどれか。"

Sw98:
        ' 1095100 marks ans(3), so the scan returns "4". Its $mon is 100, the last three digits of
        ' mm.
        If mm <> 1095100 Then GoTo Sw99
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw99
            ans(0) = "<! 1 Off ->残尿測定は自力排尿後毎回行う。"
            ans(1) = "<! 2 Off ->尿意を感じるまで膀胱内にカテーテルを留置する。"
            ans(2) = "<! 3 Off ->排尿時の用手膀胱圧迫は行わない。"
            ans(3) = "<! 4 On ->残尿量３０～５０mlが残尿測定中止の目安となる。"
            If com = 3 Then GoTo Sw99
            tit(0) = "<! $Da 95 $am $mon 100 $Kot 4 $no 1095100 ->"
            tit(1) = "<! 0 ->広汎子宮全摘出術後の排尿障害時の看護で適切なのはどれか。"

Sw99:
        ' For 1095101 the answer is ans(0), "1".
        If mm <> 1095101 Then GoTo Sw100
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw100
            ans(0) = "<! 1 On ->糖尿病"
            ans(1) = "<! 2 Off ->高血圧症"
            ans(2) = "<! 3 Off ->甲状腺機能亢進症"
            ans(3) = "<! 4 Off ->胆石症"
            If com = 3 Then GoTo Sw100
            tit(0) = "<! $Da 95 $am $mon 101 $Kot 1 $no 1095101 ->"
            tit(1) = "<! 0 ->勃起障害を起こすのはどれか。"

Sw100:
        ' 1095102 marks ans(1), giving "2".
        If mm <> 1095102 Then GoTo Sw101
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw101
            ans(0) = "<! 1 Off ->虚血性心疾患"
            ans(1) = "<! 2 On ->高血圧性疾患"
            ans(2) = "<! 3 Off ->糖尿病"
            ans(3) = "<! 4 Off ->関節症"
            If com = 3 Then GoTo Sw101
            tit(0) = "<! $Da 95 $am $mon 102 $Kot 2 $no 1095102 ->"
            tit(1) = "<! 0 ->平成１４年患者調査における６５歳以上の外来受診で最も多い傷病はどれか。"

Sw101:
        ' For 1095103 ans(0) holds On, so mode 3 returns "1".
        If mm <> 1095103 Then GoTo Sw102
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw102
            ans(0) = "<! 1 On ->体験の一部を忘れる。"
            ans(1) = "<! 2 Off ->物忘れの自覚がない。"
            ans(2) = "<! 3 Off ->行動障害を伴うことがある。"
            ans(3) = "<! 4 Off ->時間や判断が不確かとなる。"
            If com = 3 Then GoTo Sw102
            tit(0) = "<! $Da 95 $am $mon 103 $Kot 1 $no 1095103 ->"
            tit(1) = "<! 0 ->加齢に伴う生理的記憶障害はどれか。"

Sw102:
        ' 1095104 is answered by ans(3), so mode 3 gives "4".
        If mm <> 1095104 Then GoTo Sw103
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw103
            ans(0) = "<! 1 Off ->排泄機能"
            ans(1) = "<! 2 Off ->言語機能"
            ans(2) = "<! 3 Off ->感覚機能"
            ans(3) = "<! 4 On ->精神機能"
            If com = 3 Then GoTo Sw103
            tit(0) = "<! $Da 95 $am $mon 104 $Kot 4 $no 1095104 ->"
            tit(1) = "<! 0 ->一人暮らしの高齢者。老人クラブの班長として活発に活動していたが、辞めたあと急に閉じこもりがちとなった。今後の観察で最も優先度が高いのはどれか。"

Sw103:
        ' For 1095105 the mark is on ans(2), giving "3".
        If mm <> 1095105 Then GoTo Sw104
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw104
            ans(0) = "<! 1 Off ->つなぎ服を着用してもらう。"
            ans(1) = "<! 2 Off ->ベッドがら降りられないように柵で囲む。"
            ans(2) = "<! 3 On ->排尿パターンを把握する。"
            ans(3) = "<! 4 Off ->睡眠薬を服用させる。"
            If com = 3 Then GoTo Sw104
            tit(0) = "<! $Da 95 $am $mon 105 $Kot 3 $no 1095105 ->"
            tit(1) = "<! 0 ->８２歳の女性。中等度認知症(痴呆)と診断され、失禁のためおむつを使用している。夜間におむつを外し歩き回ることがある。適切なのはどれか。"

Sw104:
        ' 1095106 marks ans(1), so mode 3 returns "2".
        If mm <> 1095106 Then GoTo Sw105
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw105
            ans(0) = "<! 1 Off ->バーセル・インデックス"
            ans(1) = "<! 2 On ->ブレーデン・スケール"
            ans(2) = "<! 3 Off ->グラスゴー・コーマ・スケール"
            ans(3) = "<! 4 Off ->カッツ・インデックス"
            If com = 3 Then GoTo Sw105
            tit(0) = "<! $Da 95 $am $mon 106 $Kot 2 $no 1095106 ->"
            tit(1) = "<! 0 ->褥瘡発生の予測に用いるのはどれか。"

Sw105:
        ' For 1095107 ans(2) is marked, giving "3".
        If mm <> 1095107 Then GoTo Sw106
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw106
            ans(0) = "<! 1 Off ->蛋白質の摂取量は年齢とともに増加する。"
            ans(1) = "<! 2 Off ->総エネルギー摂取量は成人と変わらない。"
            ans(2) = "<! 3 On ->糖質に偏った摂取傾向にある。"
            ans(3) = "<! 4 Off ->脂質の摂取量は成人よりも増加する。"
            If com = 3 Then GoTo Sw106
            tit(0) = "<! $Da 95 $am $mon 107 $Kot 3 $no 1095107 ->"
            tit(1) = "<! 0 ->高齢者の栄養摂取の実態で正しいのはどれか。"

Sw106:
        ' 1095108 marks ans(2), so mode 3 returns "3".
        If mm <> 1095108 Then GoTo Sw107
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw107
            ans(0) = "<! 1 Off ->清拭には薬用石けんを用いる。"
            ans(1) = "<! 2 Off ->化学繊維のパジャマを着用する。"
            ans(2) = "<! 3 On ->就寝前に保湿クリームを塗布する。"
            ans(3) = "<! 4 Off ->室内湿度は３０％～４０％を保つ。"
            If com = 3 Then GoTo Sw107
            tit(0) = "<! $Da 95 $am $mon 108 $Kot 3 $no 1095108 ->"
            tit(1) = "<! 0 ->全身のそう痒感が強く夜間覚醒することが多い高齢者の援助で適切なのはどれか。"

Sw107:
        ' For 1095109 the On mark is on ans(3), so mode 3 gives "4".
        If mm <> 1095109 Then GoTo Sw108
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw108
            ans(0) = "<! 1 Off ->オーバーテーブルにつかまって立ち上がるよう指導する。"
            ans(1) = "<! 2 Off ->ベッド柵は外れないように全柵を固定する。"
            ans(2) = "<! 3 Off ->ポータブルトイレは高齢者の左側に置く。"
            ans(3) = "<! 4 On ->車椅子を止めている時はフットレストから足を床に下ろす。"
            If com = 3 Then GoTo Sw108
            tit(0) = "<! $Da 95 $am $mon 109 $Kot 4 $no 1095109 ->"
            tit(1) = "<! 0 ->左片麻痺のある高齢者の転倒・転落の防止対策で適切なのはどれか。"

Sw108:
        ' 1095110 marks ans(3), giving "4".
        If mm <> 1095110 Then GoTo Sw109
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw109
            ans(0) = "<! 1 Off ->機能性尿失禁症"
            ans(1) = "<! 2 Off ->切迫性尿失禁"
            ans(2) = "<! 3 Off ->腹圧性尿失禁"
            ans(3) = "<! 4 On ->溢流性尿失禁"
            If com = 3 Then GoTo Sw109
            tit(0) = "<! $Da 95 $am $mon 110 $Kot 4 $no 1095110 ->"
            tit(1) = "<! 0 ->前立腺肥大症で尿失禁のタイプはどれか。"

Sw109:
        ' For 1095111 the answer is ans(0), "1"; the triple dashes pair a condition with a sign
        ' and are printed as written.
        If mm <> 1095111 Then GoTo Sw110
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw110
            ans(0) = "<! 1 On ->老人性膣炎---白色帯下"
            ans(1) = "<! 2 Off ->パーキンソン病---起立性低血圧"
            ans(2) = "<! 3 Off ->頚椎症---上肢のしびれ"
            ans(3) = "<! 4 Off ->白内障---視力低下"
            If com = 3 Then GoTo Sw110
            tit(0) = "<! $Da 95 $am $mon 111 $Kot 1 $no 1095111 ->"
            tit(1) = "<! 0 ->高齢者に多くみられる疾患とその症状との組み合わせで誤っているのはどれか。"

Sw110:
        ' 1095112 marks ans(1), so mode 3 returns "2".
        If mm <> 1095112 Then GoTo Sw111
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw111
            ans(0) = "<! 1 Off ->起立性低血圧"
            ans(1) = "<! 2 On ->脱水"
            ans(2) = "<! 3 Off ->低アルブミン血症"
            ans(3) = "<! 4 Off ->肝機能障害"
            If com = 3 Then GoTo Sw111
            tit(0) = "<! $Da 95 $am $mon 112 $Kot 2 $no 1095112 ->"
            tit(1) = "<! 0 ->８０歳の男性。心不全で利尿薬を服用している。昨日から下痢が４回あり、傾眠状態である。アセスメントで適切なのはどれか。"

Sw111:
        ' For 1095113 ans(0) holds On, so mode 3 gives "1".
        If mm <> 1095113 Then GoTo Sw112
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw112
            ans(0) = "<! 1 On ->いつでも家族と会えるように配慮する。"
            ans(1) = "<! 2 Off ->落ち込まないように励ます。"
            ans(2) = "<! 3 Off ->睡眠薬の使用を検討する。"
            ans(3) = "<! 4 Off ->楽しい話題で会話する。"
            If com = 3 Then GoTo Sw112
            tit(0) = "<! $Da 95 $am $mon 113 $Kot 1 $no 1095113 ->"
            tit(1) = "<! 0 ->死の恐怖を訴える終末期の高齢者へのケアで適切なのはどれか。"

Sw112:
        ' 1095114 marks ans(1), giving "2".
        If mm <> 1095114 Then GoTo Sw113
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw113
            ans(0) = "<! 1 Off ->長期療養が必要と認められる要支援者を対象とする。"
            ans(1) = "<! 2 On ->看護職員数の基準は常勤換算方法で入院患者６人に１人以上である。"
            ans(2) = "<! 3 Off ->介護支援専門員は入院患者１００人に３人以上を配置する。"
            ans(3) = "<! 4 Off ->病室の病床数は６床以下とする。"
            If com = 3 Then GoTo Sw113
            tit(0) = "<! $Da 95 $am $mon 114 $Kot 2 $no 1095114 ->"
            tit(1) = "<! 0 ->指定介護療養型医療施設(療養病床)で正しいのはどれか。"

Sw113:
        ' For 1095115 the mark is on ans(2), so mode 3 returns "3".
        If mm <> 1095115 Then GoTo Sw114
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw114
            ans(0) = "<! 1 Off ->介護老人保健施設を小規模化したものである。"
            ans(1) = "<! 2 Off ->知人の来訪には時間の制限がある。"
            ans(2) = "<! 3 On ->入居者が中心となり掃除や洗濯などを行う。"
            ans(3) = "<! 4 Off ->援助者は訓練的治療を計画する必要がある。"
            If com = 3 Then GoTo Sw114
            tit(0) = "<! $Da 95 $am $mon 115 $Kot 3 $no 1095115 ->"
            tit(1) = "<! 0 ->認知症(痴呆)対応型共同生活介護(グループホーム)で正しいのはどれか。"

Sw114:
        ' 1095116 is answered by ans(3), giving "4".
        If mm <> 1095116 Then GoTo Sw115
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw115
            ans(0) = "<! 1 Off ->事故防止への援助"
            ans(1) = "<! 2 Off ->家族介護負担の軽減"
            ans(2) = "<! 3 Off ->セルフケアへの支援"
            ans(3) = "<! 4 On ->居宅サービス計画の作成"
            If com = 3 Then GoTo Sw115
            tit(0) = "<! $Da 95 $am $mon 116 $Kot 4 $no 1095116 ->"
            tit(1) = "<! 0 ->高齢者への訪問看護の目的で誤っているのはどれか。"

Sw115:
        ' For 1095117 ans(0) is marked, so mode 3 gives "1".
        If mm <> 1095117 Then GoTo Sw116
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw116
            ans(0) = "<! 1 On ->配偶者を介護する者が最も多い。"
            ans(1) = "<! 2 Off ->８０歳以上の者が最も多い。"
            ans(2) = "<! 3 Off ->５割の者が終日介護している。"
            ans(3) = "<! 4 Off ->８割の者が３年以上介護している。"
            If com = 3 Then GoTo Sw116
            tit(0) = "<! $Da 95 $am $mon 117 $Kot 1 $no 1095117 ->"
            tit(1) = "<! 0 ->男性介護者の現状で正しいのはどれか。"

Sw116:
        ' 1095118 marks ans(1), so the answer string is "2".
        If mm <> 1095118 Then GoTo Sw117
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw117
            ans(0) = "<! 1 Off ->基本的信頼"
            ans(1) = "<! 2 On ->自律性"
            ans(2) = "<! 3 Off ->自発性"
            ans(3) = "<! 4 Off ->勤勉性"
            If com = 3 Then GoTo Sw117
            tit(0) = "<! $Da 95 $am $mon 118 $Kot 2 $no 1095118 ->"
            tit(1) = "<! 0 ->エリクソンによる幼児前期の発達課題はどれか。"

Sw117:
        ' For 1095119 the On mark is on ans(0), giving "1".
        If mm <> 1095119 Then GoTo Sw118
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw118
            ans(0) = "<! 1 On ->カウプ指数１５は正常範囲である。"
            ans(1) = "<! 2 Off ->肥満度２０％以上は高度肥満である。"
            ans(2) = "<! 3 Off ->身長の発育速度は思春期に最大になる。"
            ans(3) = "<! 4 Off ->骨端線の閉鎖が早いほど最終身長は高くなる。"
            If com = 3 Then GoTo Sw118
            tit(0) = "<! $Da 95 $am $mon 119 $Kot 1 $no 1095119 ->"
            tit(1) = "<! 0 ->身体発育で正しいのはどれか。"

Sw118:
        ' 1095120 marks ans(2), so mode 3 returns "3".
        If mm <> 1095120 Then GoTo Sw119
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw119
            ans(0) = "<! 1 Off ->毎日の体重測定"
            ans(1) = "<! 2 Off ->出生直後の抗菌薬の点眼"
            ans(2) = "<! 3 On ->沐浴時の胎脂の除去"
            ans(3) = "<! 4 Off ->臍帯脱落までの臍部消毒"
            If com = 3 Then GoTo Sw119
            tit(0) = "<! $Da 95 $am $mon 120 $Kot 3 $no 1095120 ->"
            tit(1) = "<! 0 ->早期新生児の看護で必要がないのはどれか。"

Sw119:
        ' For 1095121 ans(1) holds On, so mode 3 gives "2".
        If mm <> 1095121 Then GoTo Sw120
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw120
            ans(0) = "<! 1 Off ->生後３ヶ月"
            ans(1) = "<! 2 On ->体重７kg"
            ans(2) = "<! 3 Off ->舌の挺出反射の出現"
            ans(3) = "<! 4 Off ->咬反射の出現"
            If com = 3 Then GoTo Sw120
            tit(0) = "<! $Da 95 $am $mon 121 $Kot 2 $no 1095121 ->"
            tit(1) = "<! 0 ->標準的な離乳開始の目安はどれか。"

Sw120:
        ' 1095122 marks ans(2), giving "3".
        If mm <> 1095122 Then GoTo Sw121
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw121
            ans(0) = "<! 1 Off ->頸部リンパ節の腫脹消失後"
            ans(1) = "<! 2 Off ->解熱後３日"
            ans(2) = "<! 3 On ->発疹消失後"
            ans(3) = "<! 4 Off ->色素沈着消失後"
            If com = 3 Then GoTo Sw121
            tit(0) = "<! $Da 95 $am $mon 122 $Kot 3 $no 1095122 ->"
            tit(1) = "<! 0 ->風疹罹患後の児童の登校開始可能時期はどれか。"

Sw121:
        ' For 1095123 the answer is ans(1), so mode 3 returns "2".
        If mm <> 1095123 Then GoTo Sw122
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw122
            ans(0) = "<! 1 Off ->泣いている児を単独で体重計に載せて測定する。"
            ans(1) = "<! 2 On ->母親が抱いて測定し、値から母親の体重を引く。"
            ans(2) = "<! 3 Off ->母親から児の体重を聞く。"
            ans(3) = "<! 4 Off ->１ヶ月前の受診時に測定した値を用いる。"
            If com = 3 Then GoTo Sw122
            tit(0) = "<! $Da 95 $am $mon 123 $Kot 2 $no 1095123 ->"
            tit(1) = "<! 0 ->ファロー四徴症で通院中の１歳児が入院した。体重を把握する方法で最も適切なのはどれか。"

Sw122:
        ' 1095124 marks ans(3), so mode 3 gives "4".
        If mm <> 1095124 Then GoTo Sw123
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw123
            ans(0) = "<! 1 Off ->「動くと１回で終わらないよ」"
            ans(1) = "<! 2 Off ->「この検査は痛くないよ」"
            ans(2) = "<! 3 Off ->「泣いちゃいけないよ」"
            ans(3) = "<! 4 On ->「終わったら何をしようか」"
            If com = 3 Then GoTo Sw123
            tit(0) = "<! $Da 95 $am $mon 124 $Kot 4 $no 1095124 ->"
            tit(1) = "<! 0 ->採血を受ける５歳児への声掛けで適切なのはどれか。"

Sw123:
        ' For 1095125 the fourth choice is marked, giving "4".
        If mm <> 1095125 Then GoTo Sw124
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw124
            ans(0) = "<! 1 Off ->散剤と水とを口に含ませる。"
            ans(1) = "<! 2 Off ->ジュース１００mlに溶く。"
            ans(2) = "<! 3 Off ->オブラートに包む。"
            ans(3) = "<! 4 On ->少量の白湯に溶く。"
            If com = 3 Then GoTo Sw124
            tit(0) = "<! $Da 95 $am $mon 125 $Kot 4 $no 1095125 ->"
            tit(1) = "<! 0 ->２歳児への散剤の与薬方法で正しいのはどれか。"

Sw124:
        ' 1095126 marks ans(3), so mode 3 returns "4".
        If mm <> 1095126 Then GoTo Sw125
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw125
            ans(0) = "<! 1 Off ->孤独感---ビデオレターの活用"
            ans(1) = "<! 2 Off ->感覚刺激の不足---テレビゲームの持込許可"
            ans(2) = "<! 3 Off ->学校教育の中断---養護学校への転籍"
            ans(3) = "<! 4 On ->医療従事者への恐怖心---医療従事者のマスク非着用"
            If com = 3 Then GoTo Sw125
            tit(0) = "<! $Da 95 $am $mon 126 $Kot 4 $no 1095126 ->"
            tit(1) = "<! 0 ->長期の隔離入院が子どもに及ぼす影響とその対策との組み合わせで誤っているのはどれか。"

Sw125:
        ' For 1095127 ans(0) holds On, so the answer string is "1".
        If mm <> 1095127 Then GoTo Sw126
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw126
            ans(0) = "<! 1 On ->感染症症状の確認"
            ans(1) = "<! 2 Off ->育児相談"
            ans(2) = "<! 3 Off ->病棟との連携"
            ans(3) = "<! 4 Off ->社会資源の紹介"
            If com = 3 Then GoTo Sw126
            tit(0) = "<! $Da 95 $am $mon 127 $Kot 1 $no 1095127 ->"
            tit(1) = "<! 0 ->小児の外来看護で最も優先されるのはどれか。"

Sw126:
        ' 1095128 marks ans(2), giving "3".
        If mm <> 1095128 Then GoTo Sw127
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw127
            ans(0) = "<! 1 Off ->心臓マッサージ３回につき１回人工呼吸をする。"
            ans(1) = "<! 2 Off ->心臓マッサージは６０回/分を目安に行う。"
            ans(2) = "<! 3 On ->心臓マッサージは胸骨中央下部を圧迫する。"
            ans(3) = "<! 4 Off ->心臓マッサージは実施者の示指と中指とで行う。"
            If com = 3 Then GoTo Sw127
            tit(0) = "<! $Da 95 $am $mon 128 $Kot 3 $no 1095128 ->"
            tit(1) = "<! 0 ->幼児の心肺蘇生で正しいのはどれか。"

Sw127:
        ' For 1095129 the mark is on ans(0), so mode 3 returns "1".
        If mm <> 1095129 Then GoTo Sw128
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw128
            ans(0) = "<! 1 On ->雇用者全体に占める女性割合の上昇"
            ans(1) = "<! 2 Off ->合計特殊出生率の上昇"
            ans(2) = "<! 3 Off ->乳がん死亡率の低下"
            ans(3) = "<! 4 Off ->未婚率の低下"
            If com = 3 Then GoTo Sw128
            tit(0) = "<! $Da 95 $am $mon 129 $Kot 1 $no 1095129 ->"
            tit(1) = "<! 0 ->昭和５０年(１９７５年)以降の推移で正しいのはどれか。"

Sw128:
        ' 1095130 is answered by ans(2), so mode 3 gives "3".
        If mm <> 1095130 Then GoTo Sw129
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw129
            ans(0) = "<! 1 Off ->精子の受精能力は射精後１２時間である。"
            ans(1) = "<! 2 Off ->卵子の受精能力は排卵後４８時間である。"
            ans(2) = "<! 3 On ->受精は卵管膨大部で起こる。"
            ans(3) = "<! 4 Off ->受精後２４時間で着床する。"
            If com = 3 Then GoTo Sw129
            tit(0) = "<! $Da 95 $am $mon 130 $Kot 3 $no 1095130 ->"
            tit(1) = "<! 0 ->妊娠の成立で正しいのはどれか。"

Sw129:
        ' For 1095131 ans(2) is marked, giving "3".
        If mm <> 1095131 Then GoTo Sw130
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw130
            ans(0) = "<! 1 Off ->基礎体温が二相性になると初経が発来する。"
            ans(1) = "<! 2 Off ->BMIが低いほど初経発来が早い。"
            ans(2) = "<! 3 On ->持続(性)無月経の原因は視床下部性が多い。"
            ans(3) = "<! 4 Off ->月経周期は初経後２年で整順化する。"
            If com = 3 Then GoTo Sw130
            tit(0) = "<! $Da 95 $am $mon 131 $Kot 3 $no 1095131 ->"
            tit(1) = "<! 0 ->思春期の月経で正しいのはどれか。"

Sw130:
        ' 1095132 marks ans(1), so mode 3 returns "2".
        If mm <> 1095132 Then GoTo Sw131
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw131
            ans(0) = "<! 1 Off ->便秘---浣腸"
            ans(1) = "<! 2 On ->つわり---補食"
            ans(2) = "<! 3 Off ->下肢けいれん---葉酸摂取"
            ans(3) = "<! 4 Off ->頻尿---水分制限"
            If com = 3 Then GoTo Sw131
            tit(0) = "<! $Da 95 $am $mon 132 $Kot 2 $no 1095132 ->"
            tit(1) = "<! 0 ->妊娠期のマイナートラブルと保健指導との組み合わせで適切なのはどれか。"

Sw131:
        ' For 1095133 the On mark is on ans(3), so mode 3 gives "4".
        If mm <> 1095133 Then GoTo Sw132
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw132
            ans(0) = "<! 1 Off ->妊婦健康診断を受ける医療機関で交付される。"
            ans(1) = "<! 2 Off ->妊婦健康診断の結果は妊婦が記載する。"
            ans(2) = "<! 3 Off ->妊娠から３歳までの母と子の健康・成長記録である。"
            ans(3) = "<! 4 On ->子どもの予防接種記録が含まれる。"
            If com = 3 Then GoTo Sw132
            tit(0) = "<! $Da 95 $am $mon 133 $Kot 4 $no 1095133 ->"
            tit(1) = "<! 0 ->母子健康手帳で正しいのはどれか。"

Sw132:
        ' 1095134 marks ans(1), giving "2".
        If mm <> 1095134 Then GoTo Sw133
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw133
            ans(0) = "<! 1 Off ->子宮収縮促進"
            ans(1) = "<! 2 On ->便秘予防"
            ans(2) = "<! 3 Off ->乳管開通"
            ans(3) = "<! 4 Off ->母児愛着形成"
            If com = 3 Then GoTo Sw133
            tit(0) = "<! $Da 95 $am $mon 134 $Kot 2 $no 1095134 ->"
            tit(1) = "<! 0 ->早期授乳の利点でないのはどれか。"

Sw133:
        ' For 1095135 ans(2) holds On, so mode 3 returns "3".
        If mm <> 1095135 Then GoTo Sw134
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw134
            ans(0) = "<! 1 Off ->排尿を済ませてから実施する。"
            ans(1) = "<! 2 Off ->産褥ガードルを外して実施する。"
            ans(2) = "<! 3 On ->腹筋運動から開始する。"
            ans(3) = "<! 4 Off ->１日に２,３回実施する。"
            If com = 3 Then GoTo Sw134
            tit(0) = "<! $Da 95 $am $mon 135 $Kot 3 $no 1095135 ->"
            tit(1) = "<! 0 ->産褥体操で適切でないのはどれか。"

Sw134:
        ' 1095136 has a one-line stem and image choices, so the page goes from tit(1) straight to
        ' the numbered pictures.
        If mm <> 1095136 Then GoTo Sw135
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw135
            ' Image choices with On on the second picture, so mode 3 returns "2".
            ans(0) = "<! 1 Off $zu -><IMG SRC=@$oi\095\095am136_0.jpg@ align=@center@ >"
            ans(1) = "<! 2 On $zu -><IMG SRC=@$oi\095\095am136_1.jpg@ align=@center@ >"
            ans(2) = "<! 3 Off $zu -><IMG SRC=@$oi\095\095am136_2.jpg@ align=@center@ >"
            ans(3) = "<! 4 Off $zu -><IMG SRC=@$oi\095\095am136_3.jpg@ align=@center@ >"
            If com = 3 Then GoTo Sw135
            tit(0) = "<! $Da 95 $am $mon 136 $Kot 2 $no 1095136 ->"
            tit(1) = "<! 0 ->緊張性頚反射はどれか。"

Sw135:
        ' 1095137 marks ans(0), giving "1".
        If mm <> 1095137 Then GoTo Sw136
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw136
            ans(0) = "<! 1 On ->分娩監視装置を装着する。"
            ans(1) = "<! 2 Off ->膀胱留置カテーテルを挿入する。"
            ans(2) = "<! 3 Off ->抗菌薬を準備する。"
            ans(3) = "<! 4 Off ->飲食を禁止する。"
            If com = 3 Then GoTo Sw136
            tit(0) = "<! $Da 95 $am $mon 137 $Kot 1 $no 1095137 ->"
            tit(1) = "<! 0 ->妊娠４１週５日。点滴静脈内注射で陣痛誘発を開始した。開始時の対応で適切なのはどれか。"

Sw136:
        ' For 1095138 the answer is ans(3), so mode 3 returns "4".
        If mm <> 1095138 Then GoTo Sw137
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw137
            ans(0) = "<! 1 Off ->溶血性貧血"
            ans(1) = "<! 2 Off ->高血糖"
            ans(2) = "<! 3 Off ->低カリウム血症"
            ans(3) = "<! 4 On ->高ビリルビン血症"
            If com = 3 Then GoTo Sw137
            tit(0) = "<! $Da 95 $am $mon 138 $Kot 4 $no 1095138 ->"
            tit(1) = "<! 0 ->正期産の低出生体重児に起こりやすいのはどれか。"

Sw137:
        ' 1095139 marks ans(3), so mode 3 gives "4".
        If mm <> 1095139 Then GoTo Sw138
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw138
            ans(0) = "<! 1 Off ->妊娠末期の鉄欠乏性貧血"
            ans(1) = "<! 2 Off ->遷延分娩による排尿障害"
            ans(2) = "<! 3 Off ->頚管裂傷による分娩時出血"
            ans(3) = "<! 4 On ->帝王切開術による離床遅延"
            If com = 3 Then GoTo Sw138
            tit(0) = "<! $Da 95 $am $mon 139 $Kot 4 $no 1095139 ->"
            tit(1) = "<! 0 ->産褥期に血栓性静脈炎を最も起こしやすいのはどれか。"

Sw138:
        ' For 1095140 ans(0) is marked, giving "1".
        If mm <> 1095140 Then GoTo Sw139
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw139
            ans(0) = "<! 1 On ->破壊的衝動をスポーツや文化的な活動に向ける。"
            ans(1) = "<! 2 Off ->怒りの感情を直接相手にぶつけず物にあたる。"
            ans(2) = "<! 3 Off ->嫌いな人に対して必要以上に丁寧に接する。"
            ans(3) = "<! 4 Off ->他人の考えや良い面を模倣する。"
            If com = 3 Then GoTo Sw139
            tit(0) = "<! $Da 95 $am $mon 140 $Kot 1 $no 1095140 ->"
            tit(1) = "<! 0 ->昇華という防衛機制の説明で正しいのはどれか。"

Sw139:
        ' 1095141 marks ans(2), so mode 3 returns "3".
        If mm <> 1095141 Then GoTo Sw140
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw140
            ans(0) = "<! 1 Off ->食事の量"
            ans(1) = "<! 2 Off ->睡眠の質"
            ans(2) = "<! 3 On ->言動の変化"
            ans(3) = "<! 4 Off ->服薬の状況"
            If com = 3 Then GoTo Sw140
            tit(0) = "<! $Da 95 $am $mon 141 $Kot 3 $no 1095141 ->"
            tit(1) = "<! 0 ->希死念慮を訴えて入院したうつ病患者。１週が経過し、行動抑制は改善され始め、活動も活発化してきた。最も注意すべきことはどれか。"

Sw140:
        ' For 1095142 ans(2) holds On, giving "3". A mismatch goes to Sw141p, the next label down;
        ' labels are only jump targets, so the GoTo text and the label must agree.
        If mm <> 1095142 Then GoTo Sw141p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw141p
            ans(0) = "<! 1 Off ->人格(パーソナリティ)障害"
            ans(1) = "<! 2 Off ->感情障害"
            ans(2) = "<! 3 On ->心的外傷後、ストレス障害"
            ans(3) = "<! 4 Off ->全般性不安障害"
            If com = 3 Then GoTo Sw141p
            tit(0) = "<! $Da 95 $am $mon 142 $Kot 3 $no 1095142 ->"
            tit(1) = "<! 0 ->２０代の女性。交通事故に遭って２ヶ月経過したが、事故の夢を見たり、事故の様子が突然よみがえり怖くて仕事が手につかないと訴えて受診した。この障害はどれか。"

Sw141p:
        ' 1095143 marks ans(3), so mode 3 returns "4".
        If mm <> 1095143 Then GoTo Sw142
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw142
            ans(0) = "<! 1 Off ->血統妄想がある。"
            ans(1) = "<! 2 Off ->注察妄想がある。"
            ans(2) = "<! 3 Off ->追跡妄想がある。"
            ans(3) = "<! 4 On ->被害妄想がある。"
            If com = 3 Then GoTo Sw142
            tit(0) = "<! $Da 95 $am $mon 143 $Kot 4 $no 1095143 ->"
            tit(1) = "<! 0 ->統合失調症患者が自宅を訪問した看護師に「あなたは先週来たとき私のお金をとったでしょう」と言葉を荒げて尋ねた。解釈で正しいのはどれか。"

Sw142:
        ' For 1095144 the On mark is on ans(0), giving "1".
        If mm <> 1095144 Then GoTo Sw143
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw143
            ans(0) = "<! 1 On ->発作の持続時間を観察する。"
            ans(1) = "<! 2 Off ->上肢を固定し発作を抑制する。"
            ans(2) = "<! 3 Off ->舌圧子を口腔内に挿入する。"
            ans(3) = "<! 4 Off ->頸部を固定し保護する。"
            If com = 3 Then GoTo Sw143
            tit(0) = "<! $Da 95 $am $mon 144 $Kot 1 $no 1095144 ->"
            tit(1) = "<! 0 ->てんかんの患者が強直間代性のけいれん発作を起こし畳の上に仰向け倒れた。正しい対応はどれか。"

Sw143:
        ' 1095145 marks ans(3), so mode 3 gives "4".
        If mm <> 1095145 Then GoTo Sw144
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw144
            ans(0) = "<! 1 Off ->考えが進まない。"
            ans(1) = "<! 2 Off ->考えが外から吹き込まれる。"
            ans(2) = "<! 3 Off ->考えが抜き取られる。"
            ans(3) = "<! 4 On ->考えが次々と浮かぶ。"
            If com = 3 Then GoTo Sw144
            tit(0) = "<! $Da 95 $am $mon 145 $Kot 4 $no 1095145 ->"
            tit(1) = "<! 0 ->躁状態の患者にみられる特徴的な訴えはどれか。"

Sw144:
        ' For 1095146 the answer is ans(3), "4".
        If mm <> 1095146 Then GoTo Sw145
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw145
            ans(0) = "<! 1 Off ->患者の生活ペースに合わせる。"
            ans(1) = "<! 2 Off ->患者の意思の発動を待つ。"
            ans(2) = "<! 3 Off ->患者に今の状態を振り返らせる。"
            ans(3) = "<! 4 On ->患者に具体的な活動を提案する。"
            If com = 3 Then GoTo Sw145
            tit(0) = "<! $Da 95 $am $mon 146 $Kot 4 $no 1095146 ->"
            tit(1) = "<! 0 ->陰性症状の強い統合失調症患者に対して社会復帰を促すのに適切な対応はどれか。"

Sw145:
        ' 1095147 marks ans(0), so mode 3 returns "1".
        If mm <> 1095147 Then GoTo Sw146
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw146
            ans(0) = "<! 1 On ->過呼吸"
            ans(1) = "<! 2 Off ->巨大結腸症"
            ans(2) = "<! 3 Off ->悪性症候群"
            ans(3) = "<! 4 Off ->頻脈"
            If com = 3 Then GoTo Sw146
            tit(0) = "<! $Da 95 $am $mon 147 $Kot 1 $no 1095147 ->"
            tit(1) = "<! 0 ->長期に抗精神病薬を服用している患者の副作用でないのはどれか。"

Sw146:
        ' For 1095148 ans(1) holds On, so mode 3 gives "2". The letters in its stem never reach
        ' the answer scan, which reads only ans.
        If mm <> 1095148 Then GoTo Sw147
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw147
            ans(0) = "<! 1 Off ->そう痒感"
            ans(1) = "<! 2 On ->嘔吐"
            ans(2) = "<! 3 Off ->口腔の不随意運動"
            ans(3) = "<! 4 Off ->除脈"
            If com = 3 Then GoTo Sw147
            tit(0) = "<! $Da 95 $am $mon 148 $Kot 2 $no 1095148 ->"
            tit(1) = "<! 0 ->うつ病患者がSSRI(選択的セロトニン再取り込み阻害薬)の服用を開始した。観察が必要な症状はどれか。"

Sw147:
        ' 1095149 marks ans(2), giving "3".
        If mm <> 1095149 Then GoTo Sw148
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw148
            ans(0) = "<! 1 Off ->同僚"
            ans(1) = "<! 2 Off ->家族"
            ans(2) = "<! 3 On ->法務局"
            ans(3) = "<! 4 Off ->警察署"
            If com = 3 Then GoTo Sw148
            tit(0) = "<! $Da 95 $am $mon 149 $Kot 3 $no 1095149 ->"
            tit(1) = "<! 0 ->精神科病棟に入院中の患者に制限してはならない連絡先はどれか。"

Sw148:
        ' 1095150 is the last $am number; ans(1) holds On, so mode 3 returns "2", and a mismatch
        ' goes on to the first $pm block.
        If mm <> 1095150 Then GoTo Sw149p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw149p
            ans(0) = "<! 1 Off ->週に２４時間は休暇を取る"
            ans(1) = "<! 2 On ->時間外労働を月４５時間以下にする。"
            ans(2) = "<! 3 Off ->平均睡眠時間を７時間維持する。"
            ans(3) = "<! 4 Off ->通勤時間を片道２時間以内にする。"
            If com = 3 Then GoTo Sw149p
            tit(0) = "<! $Da 95 $am $mon 150 $Kot 2 $no 1095150 ->"
            tit(1) = "<! 0 ->過重労働による健康障害を防止するための総合対策で事業者が努めるのはどれか。"

Sw149p:
        ' This is the first $pm question; its number starts with 2 and tit(0) carries $pm. The
        ' category stays 一般問題 through 2095030.
        If mm <> 2095001 Then GoTo Sw150p
            ' 2095001 marks ans(1), so mode 3 gives "2"; only the leading digit of mm separates it
            ' from 1095001.
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw150p
            ans(0) = "<! 1 Off ->細胞は器官によって異なる遺伝情報を持つ。"
            ans(1) = "<! 2 On ->３つの塩基で１種類のアミノ酸をコードする。"
            ans(2) = "<! 3 Off ->動物と植物のDNAは異なる塩基を持つ。"
            ans(3) = "<! 4 Off ->遺伝情報に基づき核内で蛋白合成が行われる。"
            If com = 3 Then GoTo Sw150p
            tit(0) = "<! $Da 95 $pm $mon 1 $Kot 2 $no 2095001 ->"
            tit(1) = "<! 0 ->遺伝で正しいのはどれか。"

Sw150p:
        ' For 2095002 ans(2) is marked, so mode 3 returns "3", and tit(0) carries $pm $mon 2.
        If mm <> 2095002 Then GoTo Sw151p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw151p
            ans(0) = "<! 1 Off ->トロンボプラスチン"
            ans(1) = "<! 2 Off ->カルシウムイオン"
            ans(2) = "<! 3 On ->プラスミン"
            ans(3) = "<! 4 Off ->トロンビン"
            If com = 3 Then GoTo Sw151p
            tit(0) = "<! $Da 95 $pm $mon 2 $Kot 3 $no 2095002 ->"
            tit(1) = "<! 0 ->生体内で生じた血栓を溶解するのはどれか。"

Sw151p:
        ' 2095003 marks ans(1), giving "2".
        If mm <> 2095003 Then GoTo Sw152p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw152p
            ans(0) = "<! 1 Off ->巨核球"
            ans(1) = "<! 2 On ->好中球"
            ans(2) = "<! 3 Off ->形質細胞"
            ans(3) = "<! 4 Off ->T細胞"
            If com = 3 Then GoTo Sw152p
            tit(0) = "<! $Da 95 $pm $mon 3 $Kot 2 $no 2095003 ->"
            tit(1) = "<! 0 ->貧食能を有するのはどれか。"

Sw152p:
        ' For 2095004 the On mark is on ans(2), so mode 3 returns "3".
        If mm <> 2095004 Then GoTo Sw153p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw153p
            ans(0) = "<! 1 Off ->ヒス束"
            ans(1) = "<! 2 Off ->房室結節"
            ans(2) = "<! 3 On ->洞結節"
            ans(3) = "<! 4 Off ->プルキンエ線維"
            If com = 3 Then GoTo Sw153p
            tit(0) = "<! $Da 95 $pm $mon 4 $Kot 3 $no 2095004 ->"
            tit(1) = "<! 0 ->心臓の刺激電導系で最も早く興奮するのはどれか。"

Sw153p:
        ' 2095005 marks ans(3), so mode 3 gives "4".
        If mm <> 2095005 Then GoTo Sw154p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw154p
            ans(0) = "<! 1 Off ->大脳の表面は白質と黒質とからなる。"
            ans(1) = "<! 2 Off ->小脳の下端に下垂体が位置する。"
            ans(2) = "<! 3 Off ->脳幹は延髄と脊椎とからなる。"
            ans(3) = "<! 4 On ->間脳は視床と視床下部とからなる。"
            If com = 3 Then GoTo Sw154p
            tit(0) = "<! $Da 95 $pm $mon 5 $Kot 4 $no 2095005 ->"
            tit(1) = "<! 0 ->中枢神経系で正しいのはどれか。"

Sw154p:
        ' For 2095006 the On tag is on ans(2), so mode 3 returns "3"; the one-character labels
        ' themselves carry no answer information.
        If mm <> 2095006 Then GoTo Sw155p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw155p
            ' The choices are bare labels that point into the figure added as tit(2), so the
            ' question reads correctly only in page mode with that image present.
            ans(0) = "<! 1 Off ->ア"
            ' These labels are plain text, so ans(0) has no "$oi" and they go into the <ol> list,
            ' numbered 1 to 4 beside the labels.
            ans(1) = "<! 2 Off ->イ"
            ans(2) = "<! 3 On ->ウ"
            ans(3) = "<! 4 Off ->エ"
            If com = 3 Then GoTo Sw155p
            tit(0) = "<! $Da 95 $pm $mon 6 $Kot 3 $no 2095006 ->"
            tit(1) = "<! 0 ->近くを見るときに弛緩するのはどれか。"
            ' This is the figure the labeled choices refer to. Its path uses "pm" in the file
            ' name, as the $pm questions do.
            tit(2) = "<! 0 2 $zu -><IMG SRC=@$oi\095\095pm006_B.jpg@ align=@center@ >"

Sw155p:
        ' 2095007 marks ans(0), giving "1".
        If mm <> 2095007 Then GoTo Sw156p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw156p
            ans(0) = "<! 1 On ->痛覚"
            ans(1) = "<! 2 Off ->嗅覚"
            ans(2) = "<! 3 Off ->味覚"
            ans(3) = "<! 4 Off ->視覚"
            If com = 3 Then GoTo Sw156p
            tit(0) = "<! $Da 95 $pm $mon 7 $Kot 1 $no 2095007 ->"
            tit(1) = "<! 0 ->最も順応しにくいのはどれか。"

Sw156p:
        ' For 2095008 the mark is on ans(2), so mode 3 returns "3".
        If mm <> 2095008 Then GoTo Sw157p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw157p
            ans(0) = "<! 1 Off ->アルドステロン"
            ans(1) = "<! 2 Off ->テストステロン"
            ans(2) = "<! 3 On ->副腎皮質刺激ホルモン"
            ans(3) = "<! 4 Off ->甲状腺ホルモン"
            If com = 3 Then GoTo Sw157p
            tit(0) = "<! $Da 95 $pm $mon 8 $Kot 3 $no 2095008 ->"
            tit(1) = "<! 0 ->低血糖によって分泌が刺激されうのはどれか。"

Sw157p:
        ' 2095009 marks ans(0), so mode 3 gives "1".
        If mm <> 2095009 Then GoTo Sw158p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw158p
            ans(0) = "<! 1 On ->前脛骨筋"
            ans(1) = "<! 2 Off ->大腿二頭筋"
            ans(2) = "<! 3 Off ->腓腹筋"
            ans(3) = "<! 4 Off ->ヒラメ筋"
            If com = 3 Then GoTo Sw158p
            tit(0) = "<! $Da 95 $pm $mon 9 $Kot 1 $no 2095009 ->"
            tit(1) = "<! 0 ->つま先を引きずって歩行しているとき、障害されているのはどれか。"

Sw158p:
        ' For 2095010 ans(0) holds On as well, giving "1".
        If mm <> 2095010 Then GoTo Sw159p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw159p
            ans(0) = "<! 1 On ->肺胞表面積"
            ans(1) = "<! 2 Off ->気道抵抗"
            ans(2) = "<! 3 Off ->死腔換気量"
            ans(3) = "<! 4 Off ->残気量"
            If com = 3 Then GoTo Sw159p
            tit(0) = "<! $Da 95 $pm $mon 10 $Kot 1 $no 2095010 ->"
            tit(1) = "<! 0 ->肺拡散能に影響を与えるのはどれか。"

Sw159p:
        ' 2095011 marks ans(3), so mode 3 returns "4". The arrow signs in one choice are text and
        ' need no escaping.
        If mm <> 2095011 Then GoTo Sw160p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw160p
            ans(0) = "<! 1 Off ->嚥下運動は不随意運動である。"
            ans(1) = "<! 2 Off ->食塊は口腔→喉頭→食道と移動する。"
            ans(2) = "<! 3 Off ->軟口蓋は気管と食道との交通を遮断する。"
            ans(3) = "<! 4 On ->食塊は蠕動運動によって食道内を移送される。"
            If com = 3 Then GoTo Sw160p
            tit(0) = "<! $Da 95 $pm $mon 11 $Kot 4 $no 2095011 ->"
            tit(1) = "<! 0 ->嚥下で正しいのはどれか。"

Sw160p:
        ' For 2095012 the answer is ans(1), "2".
        If mm <> 2095012 Then GoTo Sw161p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw161p
            ans(0) = "<! 1 Off ->バソプレシン"
            ans(1) = "<! 2 On ->アルドステロン"
            ans(2) = "<! 3 Off ->レニン"
            ans(3) = "<! 4 Off ->心房性ナトリウム利尿ペプチド"
            If com = 3 Then GoTo Sw161p
            tit(0) = "<! $Da 95 $pm $mon 12 $Kot 2 $no 2095012 ->"
            tit(1) = "<! 0 ->腎臓でナトリウムイオンの再吸収を促進するのはどれか。"

Sw161p:
        ' 2095013 marks ans(3), so mode 3 gives "4".
        If mm <> 2095013 Then GoTo Sw162p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw162p
            ans(0) = "<! 1 Off ->横隔膜を収縮できない。"
            ans(1) = "<! 2 Off ->腹筋を収縮できない。"
            ans(2) = "<! 3 Off ->内肛門括約筋を弛緩できない。"
            ans(3) = "<! 4 On ->外肛門括約筋を収縮できない。"
            If com = 3 Then GoTo Sw162p
            tit(0) = "<! $Da 95 $pm $mon 13 $Kot 4 $no 2095013 ->"
            tit(1) = "<! 0 ->腰髄レベルの脊髄損傷による排便障害で正しいのはどれか。"

Sw162p:
        ' For 2095014 ans(1) is marked, so mode 3 returns "2".
        If mm <> 2095014 Then GoTo Sw163p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw163p
            ans(0) = "<! 1 Off ->黄体形成ホルモン"
            ans(1) = "<! 2 On ->卵細刺激ホルモン"
            ans(2) = "<! 3 Off ->プロラクチン"
            ans(3) = "<! 4 Off ->成長ホルモン"
            If com = 3 Then GoTo Sw163p
            tit(0) = "<! $Da 95 $pm $mon 14 $Kot 2 $no 2095014 ->"
            tit(1) = "<! 0 ->精子の形成を促すのはどれか。"

Sw163p:
        ' 2095015 marks ans(1), giving "2".
        If mm <> 2095015 Then GoTo Sw164p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw164p
            ans(0) = "<! 1 Off ->心筋梗塞に伴うショック"
            ans(1) = "<! 2 On ->アナフィラキシーショック"
            ans(2) = "<! 3 Off ->出血性ショック"
            ans(3) = "<! 4 Off ->肺動脈塞栓症に伴うショック"
            If com = 3 Then GoTo Sw164p
            tit(0) = "<! $Da 95 $pm $mon 15 $Kot 2 $no 2095015 ->"
            tit(1) = "<! 0 ->末梢血管抵抗が低下するのはどれか。"

Sw164p:
        ' For 2095016 the On mark is on ans(2), so mode 3 returns "3".
        If mm <> 2095016 Then GoTo Sw165p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw165p
            ans(0) = "<! 1 Off ->血圧上昇時の心拍数減少"
            ans(1) = "<! 2 Off ->体温上昇時の発汗"
            ans(2) = "<! 3 On ->分娩時の子宮収縮"
            ans(3) = "<! 4 Off ->多飲時の尿量増加"
            If com = 3 Then GoTo Sw165p
            tit(0) = "<! $Da 95 $pm $mon 16 $Kot 3 $no 2095016 ->"
            tit(1) = "<! 0 ->正のフィードバック機構はどれか。"

Sw165p:
        ' 2095017 marks ans(2), so mode 3 gives "3".
        If mm <> 2095017 Then GoTo Sw166p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw166p
            ans(0) = "<! 1 Off ->腺腫の非上皮性腫瘍である。"
            ans(1) = "<! 2 Off ->大腸の腺腫は癌化しない。"
            ans(2) = "<! 3 On ->癌腫は上皮性腫瘍である。"
            ans(3) = "<! 4 Off ->平滑筋腫は上皮性腫瘍"
            If com = 3 Then GoTo Sw166p
            tit(0) = "<! $Da 95 $pm $mon 17 $Kot 3 $no 2095017 ->"
            tit(1) = "<! 0 ->消化管の腫瘍で正しいのはどれか。"

Sw166p:
        ' For 2095018 ans(3) holds On, giving "4".
        If mm <> 2095018 Then GoTo Sw167p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw167p
            ans(0) = "<! 1 Off ->Ⅰ型アレルギー"
            ans(1) = "<! 2 Off ->Ⅱ型アレルギー"
            ans(2) = "<! 3 Off ->Ⅲ型アレルギー"
            ans(3) = "<! 4 On ->Ⅳ型アレルギー"
            If com = 3 Then GoTo Sw167p
            tit(0) = "<! $Da 95 $pm $mon 18 $Kot 4 $no 2095018 ->"
            tit(1) = "<! 0 ->ツベルクリン反応の機序はどれか。"

Sw167p:
        ' 2095019 marks ans(3), so mode 3 returns "4".
        If mm <> 2095019 Then GoTo Sw168p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw168p
            ans(0) = "<! 1 Off ->C型肝炎"
            ans(1) = "<! 2 Off ->成人T細胞白血病"
            ans(2) = "<! 3 Off ->伝染性紅斑"
            ans(3) = "<! 4 On ->クラミジア感染症"
            If com = 3 Then GoTo Sw168p
            tit(0) = "<! $Da 95 $pm $mon 19 $Kot 4 $no 2095019 ->"
            tit(1) = "<! 0 ->輸血によって感染しないのはどれか。"

Sw168p:
        ' For 2095020 the answer is ans(0), so mode 3 gives "1".
        If mm <> 2095020 Then GoTo Sw169p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw169p
            ans(0) = "<! 1 On ->黄色ブドウ球菌"
            ans(1) = "<! 2 Off ->レンサ球菌"
            ans(2) = "<! 3 Off ->B型肝炎ウイルス"
            ans(3) = "<! 4 Off ->ヒト免疫不全ウイルス"
            If com = 3 Then GoTo Sw169p
            tit(0) = "<! $Da 95 $pm $mon 20 $Kot 1 $no 2095020 ->"
            tit(1) = "<! 0 ->皮膚・髪・鼻腔が感染源になるのはどれか。"

Sw169p:
        ' 2095021 marks ans(0), giving "1".
        If mm <> 2095021 Then GoTo Sw170p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw170p
            ans(0) = "<! 1 On ->現時点では根治療法がない。"
            ans(1) = "<! 2 Off ->性的接触によって感染する。"
            ans(2) = "<! 3 Off ->病原体はウイルスである。"
            ans(3) = "<! 4 Off ->項部強直がみられる。"
            If com = 3 Then GoTo Sw170p
            tit(0) = "<! $Da 95 $pm $mon 21 $Kot 1 $no 2095021 ->"
            tit(1) = "<! 0 ->クロイツフェルト・ヤコブ病で正しいのはどれか。"

Sw170p:
        ' For 2095022 ans(0) is marked, so mode 3 returns "1".
        If mm <> 2095022 Then GoTo Sw171p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw171p
            ans(0) = "<! 1 On ->アスピリン"
            ans(1) = "<! 2 Off ->クエン酸ナトリウム"
            ans(2) = "<! 3 Off ->へパリン"
            ans(3) = "<! 4 Off ->ウロキナーゼ"
            If com = 3 Then GoTo Sw171p
            tit(0) = "<! $Da 95 $pm $mon 22 $Kot 1 $no 2095022 ->"
            tit(1) = "<! 0 ->少量投与によって血小板の機能を抑制し血栓形成を防ぐのはどれか。"

Sw171p:
        ' 2095023 marks ans(3), so mode 3 gives "4".
        If mm <> 2095023 Then GoTo Sw172p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw172p
            ans(0) = "<! 1 Off ->回盲部に好発する。"
            ans(1) = "<! 2 Off ->大量の水様性下痢をみる。"
            ans(2) = "<! 3 Off ->家族性に発症する。"
            ans(3) = "<! 4 On ->大腸癌の危険因子である。"
            If com = 3 Then GoTo Sw172p
            tit(0) = "<! $Da 95 $pm $mon 23 $Kot 4 $no 2095023 ->"
            tit(1) = "<! 0 ->潰瘍性大腸炎で正しいのはどれか。"

Sw172p:
        ' For 2095024 the On mark is on ans(0), giving "1".
        If mm <> 2095024 Then GoTo Sw173p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw173p
            ans(0) = "<! 1 On ->インスリンの作用不足に基づく。"
            ans(1) = "<! 2 Off ->体重減少と血糖値改善は比例する。"
            ans(2) = "<! 3 Off ->若年者ではインスリン注射が不可欠である。"
            ans(3) = "<! 4 Off ->ケトーシスを生じることはない。"
            If com = 3 Then GoTo Sw173p
            tit(0) = "<! $Da 95 $pm $mon 24 $Kot 1 $no 2095024 ->"
            tit(1) = "<! 0 ->２型糖尿病で正しいのはどれか。"

Sw173p:
        ' 2095025 marks ans(3), so mode 3 returns "4"; the letter A in the stem is plain text.
        If mm <> 2095025 Then GoTo Sw174p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw174p
            ans(0) = "<! 1 Off ->脱水"
            ans(1) = "<! 2 Off ->心不全"
            ans(2) = "<! 3 Off ->急性肝盂腎炎"
            ans(3) = "<! 4 On ->急性尿細管壊死"
            If com = 3 Then GoTo Sw174p
            tit(0) = "<! $Da 95 $pm $mon 25 $Kot 4 $no 2095025 ->"
            tit(1) = "<! 0 ->抗癌薬による治療を受けていたAさんに、一昨日から発熱と乏尿とがみられる。血圧９２/６０mmHg、尿比重１,００５。最も考えられるのはどれか。"

Sw174p:
        ' 2095026 uses image choices, so the page switches to the numbered picture layout; the
        ' stem is tit(1) alone.
        If mm <> 2095026 Then GoTo Sw175p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw175p
            ' Image choices for a $pm question; the answer is the fourth picture.
            ans(0) = "<! 1 Off $zu -><IMG SRC=@$oi\095\095pm026_0.jpg@ align=@center@ >"
            ' Slot order and file suffix agree, _0 for ans(0) through _3 for ans(3), so picture n
            ' appears under number n.
            ans(1) = "<! 2 Off $zu -><IMG SRC=@$oi\095\095pm026_1.jpg@ align=@center@ >"
            ans(2) = "<! 3 Off $zu -><IMG SRC=@$oi\095\095pm026_2.jpg@ align=@center@ >"
            ans(3) = "<! 4 On $zu -><IMG SRC=@$oi\095\095pm026_3.jpg@ align=@center@ >"
            If com = 3 Then GoTo Sw175p
            tit(0) = "<! $Da 95 $pm $mon 26 $Kot 4 $no 2095026 ->"
            tit(1) = "<! 0 ->膝関節を含むギプス固定で起こりやすいのはどれか。"

Sw175p:
        ' For 2095027 ans(2) holds On, so mode 3 returns "3".
        If mm <> 2095027 Then GoTo Sw176p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw176p
            ans(0) = "<! 1 Off ->紫斑症"
            ans(1) = "<! 2 Off ->爪白癬"
            ans(2) = "<! 3 On ->接触皮膚炎"
            ans(3) = "<! 4 Off ->結節性紅斑"
            If com = 3 Then GoTo Sw176p
            tit(0) = "<! $Da 95 $pm $mon 27 $Kot 3 $no 2095027 ->"
            tit(1) = "<! 0 ->そう痒が強いのはどれか。"

Sw176p:
        ' 2095028 marks ans(1), giving "2".
        If mm <> 2095028 Then GoTo Sw177p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw177p
            ans(0) = "<! 1 Off ->えくぼ症状がある。"
            ans(1) = "<! 2 On ->境界は明瞭である。"
            ans(2) = "<! 3 Off ->表面に凹凸がある。"
            ans(3) = "<! 4 Off ->可動性が乏しい。"
            If com = 3 Then GoTo Sw177p
            tit(0) = "<! $Da 95 $pm $mon 28 $Kot 2 $no 2095028 ->"
            tit(1) = "<! 0 ->良性乳腺腫瘍の視診・触診で正しいのはどれか。"

Sw177p:
        ' For 2095029 the mark is on ans(2), so mode 3 gives "3".
        If mm <> 2095029 Then GoTo Sw178p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw178p
            ans(0) = "<! 1 Off ->栄養指導"
            ans(1) = "<! 2 Off ->心理相談"
            ans(2) = "<! 3 On ->運動指導"
            ans(3) = "<! 4 Off ->治療相談"
            If com = 3 Then GoTo Sw178p
            tit(0) = "<! $Da 95 $pm $mon 29 $Kot 3 $no 2095029 ->"
            tit(1) = "<! 0 ->トータル・ヘルスプロモーション・プラン(THP)の指導で全ての労働者に対して行われるのはどれか。"

Sw178p:
        ' 2095030 is the last number before the case questions; ans(0) holds On, so mode 3 returns
        ' "1".
        If mm <> 2095030 Then GoTo Sw179p
            sen_moji = "一般問題"
            If com = 2 Then GoTo Sw179p
            ans(0) = "<! 1 On ->医療機関・医療従事者の過失による。"
            ans(1) = "<! 2 Off ->事故に至らなかったものも含む。"
            ans(2) = "<! 3 Off ->非侵襲的行為によるものは含まれない。"
            ans(3) = "<! 4 Off ->被害者に医療従事者が含まれる。"
            If com = 3 Then GoTo Sw179p
            tit(0) = "<! $Da 95 $pm $mon 30 $Kot 1 $no 2095030 ->"
            tit(1) = "<! 0 ->医療過誤で正しいのはどれか。"

Sw179p:
        ' From 2095031 to 2095090 the category is 状況設定問題. The questions come in consecutive threes
        ' that share one case text in tit(2), with only tit(3) differing.
        If mm <> 2095031 Then GoTo Sw180p
            ' 2095031 marks ans(3), so mode 3 gives "4"; mode 2 for this number and the next 59
            ' returns the case category set here.
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw180p
            ans(0) = "<! 1 Off ->経済力"
            ans(1) = "<! 2 Off ->男児の友人の人数"
            ans(2) = "<! 3 Off ->家屋の構造"
            ans(3) = "<! 4 On ->母親の介護技術"
            If com = 3 Then GoTo Sw180p
            tit(0) = "<! $Da 95 $pm $mon 31 $Kot 4 $no 2095031 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095032 and 2095033.
            tit(2) = "<! 0 ->５歳の男児。両親との３人家族。交通事故に遭い、遷延性意識障害で５ヶ月間入院した。両親が在宅療養を希望し、介護方法の指導を受けて退院した。現在は経鼻経管栄養を１日３回実施し、排泄は失禁状態でおむつを使用している。口腔内に唾液が貯留するため、吸引を必要としている。父親は会社員で出張が多く、世話は母親が１人で行っている。"
            ' tit(1) is the shared instruction line, tit(2) the case and tit(3) the question, so
            ' the page loop prints three lines and stops at the empty tit(4).
            tit(3) = "<! 0 ->初回の訪問看護で優先度の高い情報はどれか。"

Sw180p:
        ' For 2095032 the On mark is on ans(1), giving "2".
        If mm <> 2095032 Then GoTo Sw181p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw181p
            ans(0) = "<! 1 Off ->口内炎"
            ans(1) = "<! 2 On ->肺炎"
            ans(2) = "<! 3 Off ->膀胱炎"
            ans(3) = "<! 4 Off ->関節炎"
            If com = 3 Then GoTo Sw181p
            tit(0) = "<! $Da 95 $pm $mon 32 $Kot 2 $no 2095032 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Each block holds its own copy of the case text, so this copy must stay the same as
            ' those in 2095031 and 2095033 for the three pages to show one case.
            tit(2) = "<! 0 ->５歳の男児。両親との３人家族。交通事故に遭い、遷延性意識障害で５ヶ月間入院した。両親が在宅療養を希望し、介護方法の指導を受けて退院した。現在は経鼻経管栄養を１日３回実施し、排泄は失禁状態でおむつを使用している。口腔内に唾液が貯留するため、吸引を必要としている。父親は会社員で出張が多く、世話は母親が１人で行っている。"
            tit(3) = "<! 0 ->最近、唾液量が多く頻繁にむせるようになってきた。児はテレビの画面に反応して開眼することがあるため、母親は児をテレビと向き合う右側臥位にさせてることが多くなった。最も起こりやすいのはどれか。"

Sw181p:
        ' 2095033 marks ans(2), so mode 3 returns "3".
        If mm <> 2095033 Then GoTo Sw182p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw182p
            ans(0) = "<! 1 Off ->男児の再入院"
            ans(1) = "<! 2 Off ->男児の施設入所"
            ans(2) = "<! 3 On ->ホームヘルパーの利用"
            ans(3) = "<! 4 Off ->児童相談所の活用"
            If com = 3 Then GoTo Sw182p
            tit(0) = "<! $Da 95 $pm $mon 33 $Kot 3 $no 2095033 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->５歳の男児。両親との３人家族。交通事故に遭い、遷延性意識障害で５ヶ月間入院した。両親が在宅療養を希望し、介護方法の指導を受けて退院した。現在は経鼻経管栄養を１日３回実施し、排泄は失禁状態でおむつを使用している。口腔内に唾液が貯留するため、吸引を必要としている。父親は会社員で出張が多く、世話は母親が１人で行っている。"
            tit(3) = "<! 0 ->母親は「介護に疲れてしまった」と訪問看護師に繰り返し言った。母親の提案で最も適切なのはどれか。"

Sw182p:
        ' For 2095034 ans(3) is marked, so mode 3 gives "4"; a new case starts with this block.
        If mm <> 2095034 Then GoTo Sw183p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw183p
            ans(0) = "<! 1 Off ->長男からの経済的支援"
            ans(1) = "<! 2 Off ->介護保険の利用状況"
            ans(2) = "<! 3 Off ->通帳と財布の保管場所"
            ans(3) = "<! 4 On ->妻の病状"
            If com = 3 Then GoTo Sw183p
            tit(0) = "<! $Da 95 $pm $mon 34 $Kot 4 $no 2095034 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095035 and 2095036.
            tit(2) = "<! 0 ->Aさん、９２歳の男性。高血圧症と両膝関節症。要介護３。室内を這いながら移動し、在宅で生活している。介護者である妻(８５歳：要介護１)と２人暮らし。妻は「通帳を盗まれた」「財布がなくなった」などと言うことが多くなったが、身体的には腰痛があるだけで日常の家事は何とかこなしている。若いときから近所との交流は全くない。独身の長男は同敷地内別棟に住んでいるが、生計は別で介護への協力はない。訪問看護サービスを週１回利用することになった。"
            tit(3) = "<! 0 ->在宅生活を継続するために、訪問看護師が把握しなければならない情報で優先度が高いのはどれか。"

Sw183p:
        ' 2095035 marks ans(3), giving "4".
        If mm <> 2095035 Then GoTo Sw184p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw184p
            ans(0) = "<! 1 Off ->Aさんの機能訓練を積極的に勧める。"
            ans(1) = "<! 2 Off ->Aさんの施設入所を勧める。"
            ans(2) = "<! 3 Off ->妻に趣味を持つように勧める。"
            ans(3) = "<! 4 On ->緊急時の対応について確認する。"
            If com = 3 Then GoTo Sw184p
            tit(0) = "<! $Da 95 $pm $mon 35 $Kot 4 $no 2095035 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Because the case text is repeated rather than shared, an edit to it has to be made
            ' in all three blocks that use it.
            tit(2) = "<! 0 ->Aさん、９２歳の男性。高血圧症と両膝関節症。要介護３。室内を這いながら移動し、在宅で生活している。介護者である妻(８５歳：要介護１)と２人暮らし。妻は「通帳を盗まれた」「財布がなくなった」などと言うことが多くなったが、身体的には腰痛があるだけで日常の家事は何とかこなしている。若いときから近所との交流は全くない。独身の長男は同敷地内別棟に住んでいるが、生計は別で介護への協力はない。訪問看護サービスを週１回利用することになった。"
            tit(3) = "<! 0 ->AさんのADL低下が著しくなったが、妻は「もう少し夫婦２人で自宅で暮らしたい」と希望している。訪問看護師の対応で適切なのはどれか。"

Sw184p:
        ' For 2095036 the answer is ans(1), so mode 3 returns "2".
        If mm <> 2095036 Then GoTo Sw185p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw185p
            ans(0) = "<! 1 Off ->介護タクシー"
            ans(1) = "<! 2 On ->訪問介護"
            ans(2) = "<! 3 Off ->配食サービス"
            ans(3) = "<! 4 Off ->グループホーム"
            If com = 3 Then GoTo Sw185p
            tit(0) = "<! $Da 95 $pm $mon 36 $Kot 2 $no 2095036 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->Aさん、９２歳の男性。高血圧症と両膝関節症。要介護３。室内を這いながら移動し、在宅で生活している。介護者である妻(８５歳：要介護１)と２人暮らし。妻は「通帳を盗まれた」「財布がなくなった」などと言うことが多くなったが、身体的には腰痛があるだけで日常の家事は何とかこなしている。若いときから近所との交流は全くない。独身の長男は同敷地内別棟に住んでいるが、生計は別で介護への協力はない。訪問看護サービスを週１回利用することになった。"
            tit(3) = "<! 0 ->妻の介護負担を軽減するために考えられる介護保険サービスで適切なのはどれか。"

Sw185p:
        ' 2095037 marks ans(1), giving "2".
        If mm <> 2095037 Then GoTo Sw186p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw186p
            ans(0) = "<! 1 Off ->後頭部"
            ans(1) = "<! 2 On ->坐骨結節部"
            ans(2) = "<! 3 Off ->大転子部"
            ans(3) = "<! 4 Off ->大腿後面"
            If com = 3 Then GoTo Sw186p
            tit(0) = "<! $Da 95 $pm $mon 37 $Kot 2 $no 2095037 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095038 and 2095039.
            tit(2) = "<! 0 ->２２歳の男性。２０歳のとき、建築作業中の事故で第５頚髄を損傷し、現在両親と３人暮らし。自宅で母親が介護している。ここ２ヶ月、大半の時間を車椅子に乗車し、朝方までパソコンを操作して過ごしている。食事は不規則でスナック菓子で済ませることが多い。身長１７０cm、体重７５kg。膀胱瘻を造設している。"
            tit(3) = "<! 0 ->パソコン操作中は車椅子からずり落ちそうになっていることも多い。褥瘡が最もできやすいのはどれか。"

Sw186p:
        ' For 2095038 ans(0) holds On, so mode 3 returns "1".
        If mm <> 2095038 Then GoTo Sw187p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw187p
            ans(0) = "<! 1 On ->水分を多く摂取する。"
            ans(1) = "<! 2 Off ->腹部温罨法を行う。"
            ans(2) = "<! 3 Off ->臥床時間を長くする。"
            ans(3) = "<! 4 Off ->下腹部を用手圧迫する。"
            If com = 3 Then GoTo Sw187p
            tit(0) = "<! $Da 95 $pm $mon 38 $Kot 1 $no 2095038 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->２２歳の男性。２０歳のとき、建築作業中の事故で第５頚髄を損傷し、現在両親と３人暮らし。自宅で母親が介護している。ここ２ヶ月、大半の時間を車椅子に乗車し、朝方までパソコンを操作して過ごしている。食事は不規則でスナック菓子で済ませることが多い。身長１７０cm、体重７５kg。膀胱瘻を造設している。"
            tit(3) = "<! 0 ->１週前から食事摂取量が少ない状態が続いている。尿中に浮遊物が多くなり、膀胱瘻カテーテルの閉塞を起こし、往診医がカテーテルを交換した。感染徴候はない。訪問看護師の指導で適切なのはどれか。"

Sw187p:
        ' 2095039 marks ans(2), so mode 3 gives "3".
        If mm <> 2095039 Then GoTo Sw188p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw188p
            ans(0) = "<! 1 Off ->食事内容の改善"
            ans(1) = "<! 2 Off ->生活リズムの改善"
            ans(2) = "<! 3 On ->体重の増加"
            ans(3) = "<! 4 Off ->家族との交流促進"
            If com = 3 Then GoTo Sw188p
            tit(0) = "<! $Da 95 $pm $mon 39 $Kot 3 $no 2095039 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->２２歳の男性。２０歳のとき、建築作業中の事故で第５頚髄を損傷し、現在両親と３人暮らし。自宅で母親が介護している。ここ２ヶ月、大半の時間を車椅子に乗車し、朝方までパソコンを操作して過ごしている。食事は不規則でスナック菓子で済ませることが多い。身長１７０cm、体重７５kg。膀胱瘻を造設している。"
            tit(3) = "<! 0 ->訪問看護師は１日３回家族と食事をすることを提案した。指導目的で誤っているのはどれか。"

Sw188p:
        ' For 2095040 the On mark is on ans(1), giving "2".
        If mm <> 2095040 Then GoTo Sw189p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw189p
            ans(0) = "<! 1 Off ->胸水貯留"
            ans(1) = "<! 2 On ->気道狭窄"
            ans(2) = "<! 3 Off ->気胸"
            ans(3) = "<! 4 Off ->放射線肺炎"
            If com = 3 Then GoTo Sw189p
            tit(0) = "<! $Da 95 $pm $mon 40 $Kot 2 $no 2095040 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095041 and 2095042.
            tit(2) = "<! 0 ->６０歳の男性。右主気管支入口部の扁平上皮癌に対する放射線療法施行後、肺炎を起こした。入院時、体温３７.２℃、呼吸数２０/分、脈拍数８６/分、整、血圧１２４/７４mmHg。経皮的動脈血酸素飽和度(SpO２)９２％、右呼吸音が弱く、喘鳴がある。白色粘稠痰を少量ずつ喀出しているが、息を吐き出しにくいと呼吸困難を訴えている。抗菌薬が投与され、鼻腔カニューレでの酸素投与が３L/分で開始された。"
            tit(3) = "<! 0 ->息を吐き出しにくい原因で考えられるのはどれか。"

Sw189p:
        ' 2095041 marks ans(1), so mode 3 returns "2".
        If mm <> 2095041 Then GoTo Sw190p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw190p
            ans(0) = "<! 1 Off ->呼吸回数を増やすように促す。"
            ans(1) = "<! 2 On ->痰を吸引する。"
            ans(2) = "<! 3 Off ->器具による呼吸訓練を勧める。"
            ans(3) = "<! 4 Off ->口すぼめ呼吸を指導する。"
            If com = 3 Then GoTo Sw190p
            tit(0) = "<! $Da 95 $pm $mon 41 $Kot 2 $no 2095041 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->６０歳の男性。右主気管支入口部の扁平上皮癌に対する放射線療法施行後、肺炎を起こした。入院時、体温３７.２℃、呼吸数２０/分、脈拍数８６/分、整、血圧１２４/７４mmHg。経皮的動脈血酸素飽和度(SpO２)９２％、右呼吸音が弱く、喘鳴がある。白色粘稠痰を少量ずつ喀出しているが、息を吐き出しにくいと呼吸困難を訴えている。抗菌薬が投与され、鼻腔カニューレでの酸素投与が３L/分で開始された。"
            tit(3) = "<! 0 ->入院時の対応で適切なのはどれか。"

Sw190p:
        ' For 2095042 ans(2) is marked, so mode 3 gives "3".
        If mm <> 2095042 Then GoTo Sw191p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw191p
            ans(0) = "<! 1 Off ->呼吸筋の疲労"
            ans(1) = "<! 2 Off ->心原性ショック"
            ans(2) = "<! 3 On ->肺血症性ショック"
            ' The text of this choice begins with a full-width space, which the page shows after
            ' the one the list loop already adds following <li>.
            ans(3) = "<! 4 Off ->　脱水"
            If com = 3 Then GoTo Sw191p
            tit(0) = "<! $Da 95 $pm $mon 42 $Kot 3 $no 2095042 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->６０歳の男性。右主気管支入口部の扁平上皮癌に対する放射線療法施行後、肺炎を起こした。入院時、体温３７.２℃、呼吸数２０/分、脈拍数８６/分、整、血圧１２４/７４mmHg。経皮的動脈血酸素飽和度(SpO２)９２％、右呼吸音が弱く、喘鳴がある。白色粘稠痰を少量ずつ喀出しているが、息を吐き出しにくいと呼吸困難を訴えている。抗菌薬が投与され、鼻腔カニューレでの酸素投与が３L/分で開始された。"
            ' However long, tit(3) is one line in the page and ends with a single <BR>.
            tit(3) = "<! 0 ->３日後、病状は改善せず食事もほとんど摂取できないため、輸液が開始され、酸素投与はリザーバーマスク５L/分に変更された。その夜、体温３８.８℃、呼吸数３０/分、脈拍数１２８/分、整、血圧８８/６８mmHg。経皮的動脈血酸素飽和度(SpO２)９０％となった。この日の輸液量は１.６００ml、尿量は３００ml、血液所見は、白血球１６.８００/μl、CRP１８.６mg/dl。声を掛けるとようやく返答するが、すぐうとうとしてしまう。この状況のアセスメントで最も最適なのはどれか。"

Sw191p:
        ' 2095043 marks ans(0), giving "1".
        If mm <> 2095043 Then GoTo Sw192p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw192p
            ans(0) = "<! 1 On ->心電図の持続モニタリング"
            ans(1) = "<! 2 Off ->中心静脈圧の測定"
            ans(2) = "<! 3 Off ->静脈ラインの確保"
            ans(3) = "<! 4 Off ->LABP(大動脈内バルーン・パンピング)"
            If com = 3 Then GoTo Sw192p
            tit(0) = "<! $Da 95 $pm $mon 43 $Kot 1 $no 2095043 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095044 and 2095045.
            tit(2) = "<! 0 ->５５歳の男性。営業職、１０年前に定期健康診断で高血圧症と高脂血症とを指摘され、薬物治療を続けてきた。２年前から階段昇降時に胸部圧迫感を感じていた。今朝、駅の階段を登ったところ、胸痛と息苦しさとが出現し、労作性狭心症の疑いで入院した。身長１７０cm、体重８４kg、脈拍数８４/分、整、血圧１６２/８０mmHg。入院後の１２誘導心電図は正常である。血清クレアチンキナーゼ(CK)、AST(GOT)の上昇はみられない。"
            tit(3) = "<! 0 ->入院直後に行われる処置で適切なのはどれか。"

Sw192p:
        ' For 2095044 the answer is ans(2), so mode 3 returns "3".
        If mm <> 2095044 Then GoTo Sw193p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw193p
            ans(0) = "<! 1 Off ->検査は全身麻酔で行われる。"
            ans(1) = "<! 2 Off ->造影で息苦しさが改善される。"
            ans(2) = "<! 3 On ->検査後、穿刺部の圧迫止血が行われる。"
            ans(3) = "<! 4 Off ->造影用カテーテルは２４時間留置される。"
            If com = 3 Then GoTo Sw193p
            tit(0) = "<! $Da 95 $pm $mon 44 $Kot 3 $no 2095044 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->５５歳の男性。営業職、１０年前に定期健康診断で高血圧症と高脂血症とを指摘され、薬物治療を続けてきた。２年前から階段昇降時に胸部圧迫感を感じていた。今朝、駅の階段を登ったところ、胸痛と息苦しさとが出現し、労作性狭心症の疑いで入院した。身長１７０cm、体重８４kg、脈拍数８４/分、整、血圧１６２/８０mmHg。入院後の１２誘導心電図は正常である。血清クレアチンキナーゼ(CK)、AST(GOT)の上昇はみられない。"
            tit(3) = "<! 0 ->翌日の午前中に冠状動脈造影を行うことになった。事前の説明で適切なのはどれか。"

Sw193p:
        ' 2095045 marks ans(2), so mode 3 gives "3".
        If mm <> 2095045 Then GoTo Sw194p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw194p
            ans(0) = "<! 1 Off ->「胸痛が出現したら救急車を呼んでください」"
            ans(1) = "<! 2 Off ->「階段の昇降はしないでください」"
            ans(2) = "<! 3 On ->「塩分は１日７g以内を目指してください」"
            ans(3) = "<! 4 Off ->　「蛋白質は１日３０g以内にしてください」"
            If com = 3 Then GoTo Sw194p
            tit(0) = "<! $Da 95 $pm $mon 45 $Kot 3 $no 2095045 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->５５歳の男性。営業職、１０年前に定期健康診断で高血圧症と高脂血症とを指摘され、薬物治療を続けてきた。２年前から階段昇降時に胸部圧迫感を感じていた。今朝、駅の階段を登ったところ、胸痛と息苦しさとが出現し、労作性狭心症の疑いで入院した。身長１７０cm、体重８４kg、脈拍数８４/分、整、血圧１６２/８０mmHg。入院後の１２誘導心電図は正常である。血清クレアチンキナーゼ(CK)、AST(GOT)の上昇はみられない。"
            tit(3) = "<! 0 ->容態は安定し退院が決まった。退院後の生活指導で適切なのはどれか。"

Sw194p:
        ' For 2095046 ans(0) holds On, giving "1".
        If mm <> 2095046 Then GoTo Sw195p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw195p
            ans(0) = "<! 1 On ->低栄養状態"
            ans(1) = "<! 2 Off ->肝機能障害"
            ans(2) = "<! 3 Off ->腎機能障害"
            ans(3) = "<! 4 Off ->出血傾向"
            If com = 3 Then GoTo Sw195p
            tit(0) = "<! $Da 95 $pm $mon 46 $Kot 1 $no 2095046 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095047 and 2095048.
            tit(2) = "<! 0 ->６４歳の男性。最近仕事上のストレスが続き、疲労感を訴えていた。１～２ヶ月前から食事のつかえ感があり、体重が２ヶ月で１０kg減少したため受診した。検査の結果、胸部食道癌と診断された。検査所見は、Hb９.５g/dl、血清総蛋白５.４g/dl、アルブミン２.５g/dl、AST(GOT)２４単位/l、尿素窒素１８mg/dl、プロトロンピン時間１０秒。手術目的で入院した。"
            tit(3) = "<! 0 ->手術前の身体的リスクが最も高いのはどれか。"

Sw195p:
        ' 2095047 marks ans(2), so mode 3 returns "3".
        If mm <> 2095047 Then GoTo Sw196p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw196p
            ans(0) = "<! 1 Off ->右肺気胸"
            ans(1) = "<! 2 Off ->食道気管支瘻"
            ans(2) = "<! 3 On ->無気肺"
            ans(3) = "<! 4 Off ->縦隔炎"
            If com = 3 Then GoTo Sw196p
            tit(0) = "<! $Da 95 $pm $mon 47 $Kot 3 $no 2095047 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->６４歳の男性。最近仕事上のストレスが続き、疲労感を訴えていた。１～２ヶ月前から食事のつかえ感があり、体重が２ヶ月で１０kg減少したため受診した。検査の結果、胸部食道癌と診断された。検査所見は、Hb９.５g/dl、血清総蛋白５.４g/dl、アルブミン２.５g/dl、AST(GOT)２４単位/l、尿素窒素１８mg/dl、プロトロンピン時間１０秒。手術目的で入院した。"
            tit(3) = "<! 0 ->右開胸開腹胸部食道全摘術と胃を用いた食道再建術が行われた。術後、人工呼吸器が装着され、術後２日朝に気管チューブを抜管した。創部痛のため痰の喀出が少なかった。その日の夕方、患者は呼吸困難を訴え、経皮的動脈血酸素飽和度(SPO２)が９３％に低下した。右下肺野で肺雑音を聴取したが、胸郭の動きに左右差はなかった。患者に起こっていると考えられるのはどれか。"

Sw196p:
        ' For 2095048 the On mark is on ans(3), so mode 3 gives "4".
        If mm <> 2095048 Then GoTo Sw197p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw197p
            ans(0) = "<! 1 Off ->水分で流し込みながら食べる。"
            ans(1) = "<! 2 Off ->固形物摂取を一時控える。"
            ans(2) = "<! 3 Off ->食後は仰臥位で過ごす。"
            ans(3) = "<! 4 On ->一口ずつゆっくり食べる。"
            If com = 3 Then GoTo Sw197p
            tit(0) = "<! $Da 95 $pm $mon 48 $Kot 4 $no 2095048 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->６４歳の男性。最近仕事上のストレスが続き、疲労感を訴えていた。１～２ヶ月前から食事のつかえ感があり、体重が２ヶ月で１０kg減少したため受診した。検査の結果、胸部食道癌と診断された。検査所見は、Hb９.５g/dl、血清総蛋白５.４g/dl、アルブミン２.５g/dl、AST(GOT)２４単位/l、尿素窒素１８mg/dl、プロトロンピン時間１０秒。手術目的で入院した。"
            tit(3) = "<! 0 ->術後１４日、五分粥食を摂取しているが、嗄声があり、時々食事中にむせている。食事指導で適切なのはどれか。"

Sw197p:
        ' 2095049 marks ans(3), giving "4".
        If mm <> 2095049 Then GoTo Sw198p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw198p
            ans(0) = "<! 1 Off ->日中の眠気"
            ans(1) = "<! 2 Off ->満月様顔貌"
            ans(2) = "<! 3 Off ->末端肥大"
            ans(3) = "<! 4 On ->易疲労感"
            If com = 3 Then GoTo Sw198p
            tit(0) = "<! $Da 95 $pm $mon 49 $Kot 4 $no 2095049 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095050 and 2095051.
            tit(2) = "<! 0 ->Aさん、２６歳の女性。夫、３歳と生後６ヶ月の子どもとの４人家族で、現在授乳中である。頸部腫大に気付き近医を受診したところ、甲状腺機能亢進症と診断された。"
            tit(3) = "<! 0 ->出現している可能性が高いのはどれか。"

Sw198p:
        ' For 2095050 ans(2) is marked, so mode 3 returns "3".
        If mm <> 2095050 Then GoTo Sw199p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw199p
            ans(0) = "<! 1 Off ->検査前後３日間は子どもを抱っこできない。"
            ans(1) = "<! 2 Off ->検査中は搾乳によって母乳を続けることができる。"
            ans(2) = "<! 3 On ->検査の１週前から海藻類の摂取を避ける。"
            ans(3) = "<! 4 Off ->検査前にヨード剤で含嗽を行う。"
            If com = 3 Then GoTo Sw199p
            tit(0) = "<! $Da 95 $pm $mon 50 $Kot 3 $no 2095050 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->Aさん、２６歳の女性。夫、３歳と生後６ヶ月の子どもとの４人家族で、現在授乳中である。頸部腫大に気付き近医を受診したところ、甲状腺機能亢進症と診断された。"
            tit(3) = "<! 0 ->甲状腺アイソトープ(１２３Ⅰ)摂取率検査を受けることになった。検査前の説明で正しいのはどれか。"

Sw199p:
        ' 2095051 marks ans(1), so mode 3 gives "2".
        If mm <> 2095051 Then GoTo Sw200p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw200p
            ans(0) = "<! 1 Off ->テタニー"
            ans(1) = "<! 2 On ->クリーゼ"
            ans(2) = "<! 3 Off ->代謝性アルカローシス"
            ans(3) = "<! 4 Off ->CO２ナルコーシス"
            If com = 3 Then GoTo Sw200p
            tit(0) = "<! $Da 95 $pm $mon 51 $Kot 2 $no 2095051 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->Aさん、２６歳の女性。夫、３歳と生後６ヶ月の子どもとの４人家族で、現在授乳中である。頸部腫大に気付き近医を受診したところ、甲状腺機能亢進症と診断された。"
            tit(3) = "<! 0 ->３歳の子どもが風邪をひいたのをきっかけに、Aさんも４０℃の発熱、頻脈、嘔気、嘔吐、下痢、呼吸困難を起こし、救急車で来院した。意識レベルの低下もみられる。最も考えられるのはどれか。"

Sw200p:
        ' For 2095052 the answer is ans(0), "1"; the letters in the choice parentheses include no
        ' "On", so no extra digit is added.
        If mm <> 2095052 Then GoTo Sw201p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw201p
            ans(0) = "<! 1 On ->C反応性蛋白(CRP)"
            ans(1) = "<! 2 Off ->αフェトプロテイン(AFP)"
            ans(2) = "<! 3 Off ->ヒト白血球抗原(HLA)"
            ans(3) = "<! 4 Off ->ヒト絨毛性ゴナドトロピン(hCG)"
            If com = 3 Then GoTo Sw201p
            tit(0) = "<! $Da 95 $pm $mon 52 $Kot 1 $no 2095052 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095053 and 2095054.
            tit(2) = "<! 0 ->２８歳の女性。会社員(経理係)。最近手指の関節に痛みを感じるようになったが、腱鞘炎と思い湿布薬やマッサージで様子を見ていた。しかし、除々に肘関節に痛みとこわばりが出現し、微熱と全体倦怠感もみられるようになった。医師から「関節が少し腫れているようですね。診断のため血液検査をいくつかしましょう」と言われ、外来通院するようになった。"
            tit(3) = "<! 0 ->診断に役立つのはどれか。"

Sw201p:
        ' 2095053 marks ans(0), so mode 3 returns "1".
        If mm <> 2095053 Then GoTo Sw202p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw202p
            ans(0) = "<! 1 On ->関節を保温する。"
            ans(1) = "<! 2 Off ->部屋の湿度を高く保つ。"
            ans(2) = "<! 3 Off ->低カルシウム食を心掛ける。"
            ans(3) = "<! 4 Off ->寝具は柔らかいマットレスを使用する。"
            If com = 3 Then GoTo Sw202p
            tit(0) = "<! $Da 95 $pm $mon 53 $Kot 1 $no 2095053 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->２８歳の女性。会社員(経理係)。最近手指の関節に痛みを感じるようになったが、腱鞘炎と思い湿布薬やマッサージで様子を見ていた。しかし、除々に肘関節に痛みとこわばりが出現し、微熱と全体倦怠感もみられるようになった。医師から「関節が少し腫れているようですね。診断のため血液検査をいくつかしましょう」と言われ、外来通院するようになった。"
            tit(3) = "<! 0 ->薬物療法でしばらく様子をみることになった。生活指導で適切なのはどれか。"

Sw202p:
        ' 2095054 has text in its stem lines and pictures for choices; ans(0) holds "$oi", so the
        ' numbered picture layout is used.
        If mm <> 2095054 Then GoTo Sw203p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw203p
            ans(0) = "<! 1 Off $zu -><IMG SRC=@$oi\095\095pm054_0.jpg@ align=@center@ >"
            ' The second image carries On, so mode 3 returns "2" even though the choices are
            ' pictures.
            ans(1) = "<! 2 On $zu -><IMG SRC=@$oi\095\095pm054_1.jpg@ align=@center@ >"
            ans(2) = "<! 3 Off $zu -><IMG SRC=@$oi\095\095pm054_2.jpg@ align=@center@ >"
            ans(3) = "<! 4 Off $zu -><IMG SRC=@$oi\095\095pm054_3.jpg@ align=@center@ >"
            If com = 3 Then GoTo Sw203p
            tit(0) = "<! $Da 95 $pm $mon 54 $Kot 2 $no 2095054 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->２８歳の女性。会社員(経理係)。最近手指の関節に痛みを感じるようになったが、腱鞘炎と思い湿布薬やマッサージで様子を見ていた。しかし、除々に肘関節に痛みとこわばりが出現し、微熱と全体倦怠感もみられるようになった。医師から「関節が少し腫れているようですね。診断のため血液検査をいくつかしましょう」と言われ、外来通院するようになった。"
            tit(3) = "<! 0 ->手関節と肘関節の痛みが増強し、食材の買い物が負担になってきた。荷物の持ち方で適切なのはどれか。"

Sw203p:
        ' For 2095055 ans(1) holds On, giving "2".
        If mm <> 2095055 Then GoTo Sw204p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw204p
            ans(0) = "<! 1 Off ->嚥下困難がある。"
            ans(1) = "<! 2 On ->筋力の低下がある。"
            ans(2) = "<! 3 Off ->関節の強直がある。"
            ans(3) = "<! 4 Off ->痛みは我慢できる程度である。"
            If com = 3 Then GoTo Sw204p
            tit(0) = "<! $Da 95 $pm $mon 55 $Kot 2 $no 2095055 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095056 and 2095057.
            tit(2) = "<! 0 ->７６歳の女性。夫と２人暮らし。毎朝散歩し、週２回趣味の会に外出していた。散歩中にしりもちをつき、殿部から腰背部にかけて痛みがあったが放置していた。２週前から痛みのため徐々に布団から１人で起き上がれなくなり、夫の介助でトイレに行くが、ふらつくようになった。５日前から、１日中臥床するようになった。市販の弁当と緑茶で食事を済ませていた。夫の介助で受診し入院した。検査の結果、骨粗鬆症による腰椎圧迫骨折と診断され、鎮痛剤とコルセットが処方された。"
            tit(3) = "<! 0 ->入院時のアセスメントで最も適切なのはどれか。"

Sw204p:
        ' 2095056 marks ans(0), so mode 3 returns "1".
        If mm <> 2095056 Then GoTo Sw205p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw205p
            ans(0) = "<! 1 On ->ゆっくりとした歩行を勧める。"
            ans(1) = "<! 2 Off ->痛みが強いときはきつく締め歩行する。"
            ans(2) = "<! 3 Off ->腹部を圧迫するので食事の量を控えめにする。"
            ans(3) = "<! 4 Off ->就寝中も装着するように勧める。"
            If com = 3 Then GoTo Sw205p
            tit(0) = "<! $Da 95 $pm $mon 56 $Kot 1 $no 2095056 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->７６歳の女性。夫と２人暮らし。毎朝散歩し、週２回趣味の会に外出していた。散歩中にしりもちをつき、殿部から腰背部にかけて痛みがあったが放置していた。２週前から痛みのため徐々に布団から１人で起き上がれなくなり、夫の介助でトイレに行くが、ふらつくようになった。５日前から、１日中臥床するようになった。市販の弁当と緑茶で食事を済ませていた。夫の介助で受診し入院した。検査の結果、骨粗鬆症による腰椎圧迫骨折と診断され、鎮痛剤とコルセットが処方された。"
            tit(3) = "<! 0 ->コルセットをつけて病室内を歩くようになった。適切なのはどれか。"

Sw205p:
        ' For 2095057 the On mark is on ans(3), so mode 3 gives "4".
        If mm <> 2095057 Then GoTo Sw206p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw206p
            ans(0) = "<! 1 Off ->肉類中心の食事を勧める。"
            ans(1) = "<! 2 Off ->布団は柔らかいものを利用する。"
            ans(2) = "<! 3 Off ->痛みが消失してもコルセットの使用を継続する。"
            ans(3) = "<! 4 On ->散歩や趣味の会への外出を勧める。"
            If com = 3 Then GoTo Sw206p
            tit(0) = "<! $Da 95 $pm $mon 57 $Kot 4 $no 2095057 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->７６歳の女性。夫と２人暮らし。毎朝散歩し、週２回趣味の会に外出していた。散歩中にしりもちをつき、殿部から腰背部にかけて痛みがあったが放置していた。２週前から痛みのため徐々に布団から１人で起き上がれなくなり、夫の介助でトイレに行くが、ふらつくようになった。５日前から、１日中臥床するようになった。市販の弁当と緑茶で食事を済ませていた。夫の介助で受診し入院した。検査の結果、骨粗鬆症による腰椎圧迫骨折と診断され、鎮痛剤とコルセットが処方された。"
            tit(3) = "<! 0 ->順調に経過し退院が決まった。退院時の生活指導で適切なのはどれか。"

Sw206p:
        ' 2095058 marks ans(2), giving "3".
        If mm <> 2095058 Then GoTo Sw207p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw207p
            ans(0) = "<! 1 Off ->声かけすると覚醒する。"
            ans(1) = "<! 2 Off ->呼びかけを繰り返すと、かろうじて開眼する。"
            ans(2) = "<! 3 On ->痛み刺激で払いのける動作が見られるが、開眼しない。"
            ans(3) = "<! 4 Off ->痛み刺激に反応しない。"
            If com = 3 Then GoTo Sw207p
            tit(0) = "<! $Da 95 $pm $mon 58 $Kot 3 $no 2095058 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095059 and 2095060.
            tit(2) = "<! 0 ->７８歳の男性。自宅で突然倒れ救急車で来院した。体温３６.６℃、呼吸数１４/分、脈拍数８０/分、血圧１８０/１００mmHg、ジャパン・コーマ・スケールⅢ-１００であった。検査の結果、右中大脳動脈領域の脳梗塞と診断され、保存療法を行うことになった。"
            tit(3) = "<! 0 ->意識レベルを判断したときの患者の状態はどれか。"

Sw207p:
        ' For 2095059 ans(1) is marked, so mode 3 returns "2".
        If mm <> 2095059 Then GoTo Sw208p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw208p
            ans(0) = "<! 1 Off ->関節可動域訓練を積極的に行う。"
            ans(1) = "<! 2 On ->三角巾で固定する。"
            ans(2) = "<! 3 Off ->温罨法を行う。"
            ans(3) = "<! 4 Off ->ベッド上安静にする。"
            If com = 3 Then GoTo Sw208p
            tit(0) = "<! $Da 95 $pm $mon 59 $Kot 2 $no 2095059 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->７８歳の男性。自宅で突然倒れ救急車で来院した。体温３６.６℃、呼吸数１４/分、脈拍数８０/分、血圧１８０/１００mmHg、ジャパン・コーマ・スケールⅢ-１００であった。検査の結果、右中大脳動脈領域の脳梗塞と診断され、保存療法を行うことになった。"
            tit(3) = "<! 0 ->入院後、意識状態は改善し、車椅子でトイレでの排泄が可能になったころから、左肩関節の熱感と痛みとを訴えはじめた。対応で適切なのはどれか。"

Sw208p:
        ' 2095060 marks ans(0), so mode 3 gives "1".
        If mm <> 2095060 Then GoTo Sw209p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw209p
            ans(0) = "<! 1 On ->半側空間無視"
            ans(1) = "<! 2 Off ->失行"
            ans(2) = "<! 3 Off ->見当識障害"
            ans(3) = "<! 4 Off ->記憶障害"
            If com = 3 Then GoTo Sw209p
            tit(0) = "<! $Da 95 $pm $mon 60 $Kot 1 $no 2095060 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->７８歳の男性。自宅で突然倒れ救急車で来院した。体温３６.６℃、呼吸数１４/分、脈拍数８０/分、血圧１８０/１００mmHg、ジャパン・コーマ・スケールⅢ-１００であった。検査の結果、右中大脳動脈領域の脳梗塞と診断され、保存療法を行うことになった。"
            tit(3) = "<! 0 ->１ヶ月後歩行可能になったが、身体の片側を壁や扉にぶつけるようになった。廊下で看護師とすれ違っても気付かないことがある。どのような異常が生じていると考えられるか。"

Sw209p:
        ' For 2095061 the answer is ans(2), "3"; the corner brackets in the choices are text only.
        If mm <> 2095061 Then GoTo Sw210p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw210p
            ans(0) = "<! 1 Off ->「上体は水平のまま、輸液で栄養を補給します」"
            ans(1) = "<! 2 Off ->「上体を４０度ぐらい起こして、鼻からチューブで栄養を補給します」"
            ans(2) = "<! 3 On ->「上体を４０度ぐらい起こして、介助で食べていただきます」"
            ans(3) = "<! 4 Off ->「寝たまま体を横に向けた姿勢で、ご自身で食べていただきます」"
            If com = 3 Then GoTo Sw210p
            tit(0) = "<! $Da 95 $pm $mon 61 $Kot 3 $no 2095061 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095062 and 2095063.
            tit(2) = "<! 0 ->９４歳の男性。身長１５０cm、体重３８kg。家族と暮らしている。白内障のため視力低下があるが、食事はこぼしながらも自力で摂取していた。高度難聴のため家族は手掌上の指筆談で意思疎通を図っていた。軽度前立腺肥大であるが、排尿障害はない。自宅でトイレへ行こうとしたときに転倒し、動けなくなったため入院した。右大腿骨頸部骨折と診断され、鋼線牽引３kgを開始した。"
            tit(3) = "<! 0 ->家族から牽引中の食事はどのようにするのかと質問があった。説明で適切なのはどれか。"

Sw210p:
        ' 2095062 marks ans(1), so mode 3 returns "2".
        If mm <> 2095062 Then GoTo Sw211p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw211p
            ans(0) = "<! 1 Off ->今は夜なので静かに眠るよう説明した。"
            ans(1) = "<! 2 On ->手足の紐を外したので安心するよう説明した。"
            ans(2) = "<! 3 Off ->鐘の音は難聴のために聞こえないことを説明した。"
            ans(3) = "<! 4 Off ->点滴静脈内注射の必要性を説明した。"
            If com = 3 Then GoTo Sw211p
            tit(0) = "<! $Da 95 $pm $mon 62 $Kot 2 $no 2095062 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->９４歳の男性。身長１５０cm、体重３８kg。家族と暮らしている。白内障のため視力低下があるが、食事はこぼしながらも自力で摂取していた。高度難聴のため家族は手掌上の指筆談で意思疎通を図っていた。軽度前立腺肥大であるが、排尿障害はない。自宅でトイレへ行こうとしたときに転倒し、動けなくなったため入院した。右大腿骨頸部骨折と診断され、鋼線牽引３kgを開始した。"
            tit(3) = "<! 0 ->腰椎麻酔下で内固定法による骨接合術が行われた。術後ブラウン架台上で良肢位がとられた。手術当日の夜、点滴チューブを引っ張りながら「お侍さんが朝から俺の手足を縛って、大きな鐘を鳴らしている」と身体を動かしながら大声で言い続けている。対応で最も適切なのはどれか。"

Sw211p:
        ' For 2095063 ans(3) holds On, so mode 3 gives "4". The Latin word in its tit(3) does not
        ' matter to the scan, which reads only ans.
        If mm <> 2095063 Then GoTo Sw212p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw212p
            ans(0) = "<! 1 Off ->低体重"
            ans(1) = "<! 2 Off ->筋力低下"
            ans(2) = "<! 3 Off ->白内障"
            ans(3) = "<! 4 On ->前立腺肥大症"
            If com = 3 Then GoTo Sw212p
            tit(0) = "<! $Da 95 $pm $mon 63 $Kot 4 $no 2095063 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->９４歳の男性。身長１５０cm、体重３８kg。家族と暮らしている。白内障のため視力低下があるが、食事はこぼしながらも自力で摂取していた。高度難聴のため家族は手掌上の指筆談で意思疎通を図っていた。軽度前立腺肥大であるが、排尿障害はない。自宅でトイレへ行こうとしたときに転倒し、動けなくなったため入院した。右大腿骨頸部骨折と診断され、鋼線牽引３kgを開始した。"
            tit(3) = "<! 0 ->退院時に大腿骨頸部骨折予防装具(hipprotector)を使用することになった。使用の理由で最も考えにくいのはどれか。"

Sw212p:
        ' 2095064 marks ans(1), giving "2".
        If mm <> 2095064 Then GoTo Sw213p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw213p
            ans(0) = "<! 1 Off ->根治手術が完了したことを話す。"
            ans(1) = "<! 2 On ->心配の内容について話し合う。"
            ans(2) = "<! 3 Off ->人工肛門のケアについて説明する。"
            ans(3) = "<! 4 Off ->在宅ケアの情報を伝える。"
            If com = 3 Then GoTo Sw213p
            tit(0) = "<! $Da 95 $pm $mon 64 $Kot 2 $no 2095064 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095065 and 2095066.
            tit(2) = "<! 0 ->在胎３９週、３,２００gで出生した男児。鎖肛のため小児専門病院に移送された。倒立エックス線撮影で高位鎖肛と診断されたが、他の合併奇形はみられなかった。父親に説明し同意を得て、生後１日に人工肛門造設術が行われた。"
            tit(3) = "<! 0 ->手術は無事終了した。父親は主治医から手術結果と今後の見通しとについて説明を受けたが、その後同席していた看護師に「この子は将来どうなってしまうのでしょう」と不安そうに話しかけた。対応で適切なのはどれか。"

Sw213p:
        ' For 2095065 the On mark is on ans(2), so mode 3 returns "3".
        If mm <> 2095065 Then GoTo Sw214p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw214p
            ans(0) = "<! 1 Off ->排尿ごとにガーゼ交換する。"
            ans(1) = "<! 2 Off ->泣かせないようにする。"
            ans(2) = "<! 3 On ->経鼻胃管から十分吸引する。"
            ans(3) = "<! 4 Off ->全身を抑制する。"
            If com = 3 Then GoTo Sw214p
            tit(0) = "<! $Da 95 $pm $mon 65 $Kot 3 $no 2095065 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->在胎３９週、３,２００gで出生した男児。鎖肛のため小児専門病院に移送された。倒立エックス線撮影で高位鎖肛と診断されたが、他の合併奇形はみられなかった。父親に説明し同意を得て、生後１日に人工肛門造設術が行われた。"
            tit(3) = "<! 0 ->術後１日の看護で適切なのはどれか。"

Sw214p:
        ' 2095066 marks ans(2), so mode 3 gives "3".
        If mm <> 2095066 Then GoTo Sw215p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw215p
            ans(0) = "<! 1 Off ->手術経過を説明する。"
            ans(1) = "<! 2 Off ->窓越しに面会してもらう。"
            ans(2) = "<! 3 On ->抱っこを勧める。"
            ans(3) = "<! 4 Off ->人工肛門を見るように促す。"
            If com = 3 Then GoTo Sw215p
            tit(0) = "<! $Da 95 $pm $mon 66 $Kot 3 $no 2095066 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->在胎３９週、３,２００gで出生した男児。鎖肛のため小児専門病院に移送された。倒立エックス線撮影で高位鎖肛と診断されたが、他の合併奇形はみられなかった。父親に説明し同意を得て、生後１日に人工肛門造設術が行われた。"
            tit(3) = "<! 0 ->術後の経過は良好であった。１週間後、産科を退院した母親は父親とともに面会に訪れた。母親は「普通に触っても大丈夫かしら」と看護師に話しかけた。母親への対応で最初に行うのはどれか。"

Sw215p:
        ' For 2095067 ans(0) is marked, giving "1".
        If mm <> 2095067 Then GoTo Sw216p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw216p
            ans(0) = "<! 1 On ->母親に面会を延長してもらう。"
            ans(1) = "<! 2 Off ->お気に入りの毛布を持ってきてもらう。"
            ans(2) = "<! 3 Off ->身体を使った遊びや散歩に誘う。"
            ans(3) = "<! 4 Off ->他児のおもちゃを借りる。"
            If com = 3 Then GoTo Sw216p
            tit(0) = "<! $Da 95 $pm $mon 67 $Kot 1 $no 2095067 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095068 and 2095069.
            tit(2) = "<! 0 ->１歳６ヶ月の女児。父親と専業主婦の母親との３人家族である。６日前から発熱と左頸部リンパ節腫脹があり、近医を受診していた。熱が下がらず、体幹に発疹が出現し眼球結膜の充血、いちご舌があり、紹介された入院した。入院時、体温３９,５℃、呼吸数３２/分、心拍数１４５/分。川崎病と診断された。"
            tit(3) = "<! 0 ->入院当日、女児は機嫌が悪くて泣いており、母親が帰宅しようとするとさらに激しく泣き叫んだ。このときの対応で最も適切なのはどれか。"

Sw216p:
        ' 2095068 marks ans(0), so mode 3 returns "1".
        If mm <> 2095068 Then GoTo Sw217p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw217p
            ans(0) = "<! 1 On ->アレルギー反応"
            ans(1) = "<! 2 Off ->けいれん発作"
            ans(2) = "<! 3 Off ->心筋梗塞"
            ans(3) = "<! 4 Off ->クループ"
            If com = 3 Then GoTo Sw217p
            tit(0) = "<! $Da 95 $pm $mon 68 $Kot 1 $no 2095068 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->１歳６ヶ月の女児。父親と専業主婦の母親との３人家族である。６日前から発熱と左頸部リンパ節腫脹があり、近医を受診していた。熱が下がらず、体幹に発疹が出現し眼球結膜の充血、いちご舌があり、紹介された入院した。入院時、体温３９,５℃、呼吸数３２/分、心拍数１４５/分。川崎病と診断された。"
            tit(3) = "<! 0 ->血液検査の結果、白血球１５,０００/μl、血小板４５万/μl、CRP４,８mg/dlであり、γ-グロブリン製剤の点滴静脈内注射が開始された。開始１０分後には女児は腹部をかきはじめ、喘鳴と口唇のチアノーゼが出現した。女児に起こっているのはどれか。"

Sw217p:
        ' For 2095069 the answer is ans(2), so mode 3 gives "3".
        If mm <> 2095069 Then GoTo Sw218p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw218p
            ans(0) = "<! 1 Off ->川崎病のパンフレットを渡す。"
            ans(1) = "<! 2 Off ->父親と連絡をとるように勧める。"
            ans(2) = "<! 3 On ->母親からじっくり話を聞く。"
            ans(3) = "<! 4 Off ->川崎病の親の会を紹介する。"
            If com = 3 Then GoTo Sw218p
            tit(0) = "<! $Da 95 $pm $mon 69 $Kot 3 $no 2095069 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->１歳６ヶ月の女児。父親と専業主婦の母親との３人家族である。６日前から発熱と左頸部リンパ節腫脹があり、近医を受診していた。熱が下がらず、体幹に発疹が出現し眼球結膜の充血、いちご舌があり、紹介された入院した。入院時、体温３９,５℃、呼吸数３２/分、心拍数１４５/分。川崎病と診断された。"
            tit(3) = "<! 0 ->病日１７日の心エコー検査で軽度の冠状動脈瘤の形成が認められた。主治医からの検査結果の説明後、母親は児の将来を悲観し泣きじゃくっている。対応で最も優先されるのはどれか。"

Sw218p:
        ' 2095070 marks ans(1), giving "2".
        If mm <> 2095070 Then GoTo Sw219p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw219p
            ans(0) = "<! 1 Off ->食事の制限をしない。"
            ans(1) = "<! 2 On ->ベッド上安静とする。"
            ans(2) = "<! 3 Off ->体重測定を週１回行う。"
            ans(3) = "<! 4 Off ->毎日入浴させる。"
            If com = 3 Then GoTo Sw219p
            tit(0) = "<! $Da 95 $pm $mon 70 $Kot 2 $no 2095070 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095071 and 2095072.
            tit(2) = "<! 0 ->７歳の男児。１０日前に急性扁桃炎に罹患し、近医で治療を受けていた。２日前から食欲が低下し、尿量の減少と眼瞼浮腫とが出現したため、外来を受診した。体温３６,７℃、脈拍数７２/分、血圧１３６/８６mmHg。尿検査では肉眼的血尿がみられ、尿蛋白(２＋)、尿沈渣で赤血球円柱が多数確認され、急性糸球体腎炎と診断された。血液検査の結果、尿素窒素２５mg/dl、クレアチニン１,０mg/dl、ストレプトリジンO抗体(ASO)は上昇、補体価(CH５０)は低下していた。男児は４人部屋に入院した。"
            tit(3) = "<! 0 ->入院当初の看護で正しいのはどれか。"

Sw219p:
        ' For 2095071 ans(3) holds On, so mode 3 returns "4".
        If mm <> 2095071 Then GoTo Sw220p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw220p
            ans(0) = "<! 1 Off ->高血圧性脳症"
            ans(1) = "<! 2 Off ->腎不全"
            ans(2) = "<! 3 Off ->心不全"
            ans(3) = "<! 4 On ->肝不全"
            If com = 3 Then GoTo Sw220p
            tit(0) = "<! $Da 95 $pm $mon 71 $Kot 4 $no 2095071 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->７歳の男児。１０日前に急性扁桃炎に罹患し、近医で治療を受けていた。２日前から食欲が低下し、尿量の減少と眼瞼浮腫とが出現したため、外来を受診した。体温３６,７℃、脈拍数７２/分、血圧１３６/８６mmHg。尿検査では肉眼的血尿がみられ、尿蛋白(２＋)、尿沈渣で赤血球円柱が多数確認され、急性糸球体腎炎と診断された。血液検査の結果、尿素窒素２５mg/dl、クレアチニン１,０mg/dl、ストレプトリジンO抗体(ASO)は上昇、補体価(CH５０)は低下していた。男児は４人部屋に入院した。"
            tit(3) = "<! 0 ->起こりにくい合併症はどれか。"

Sw220p:
        ' 2095072 marks ans(3), so mode 3 gives "4".
        If mm <> 2095072 Then GoTo Sw221p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw221p
            ans(0) = "<! 1 Off ->母親から抑制の許可を得る。"
            ans(1) = "<! 2 Off ->主治医に厳しく注意してもらう。"
            ans(2) = "<! 3 Off ->大部屋から個室に移す。"
            ans(3) = "<! 4 On ->静かにできる遊びを一緒に考える。"
            If com = 3 Then GoTo Sw221p
            tit(0) = "<! $Da 95 $pm $mon 72 $Kot 4 $no 2095072 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->７歳の男児。１０日前に急性扁桃炎に罹患し、近医で治療を受けていた。２日前から食欲が低下し、尿量の減少と眼瞼浮腫とが出現したため、外来を受診した。体温３６,７℃、脈拍数７２/分、血圧１３６/８６mmHg。尿検査では肉眼的血尿がみられ、尿蛋白(２＋)、尿沈渣で赤血球円柱が多数確認され、急性糸球体腎炎と診断された。血液検査の結果、尿素窒素２５mg/dl、クレアチニン１,０mg/dl、ストレプトリジンO抗体(ASO)は上昇、補体価(CH５０)は低下していた。男児は４人部屋に入院した。"
            tit(3) = "<! 0 ->入院７日。男児の病状は改善し、ベッド上で飛び跳ねたり、ベッドから飛び降りたりしはじめ、繰り返し注意されている。対応で適切なのはどれか。"

Sw221p:
        ' For 2095073 the On mark is on ans(1), giving "2".
        If mm <> 2095073 Then GoTo Sw222p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw222p
            ans(0) = "<! 1 Off ->６時間５分"
            ans(1) = "<! 2 On ->６時間１０分"
            ans(2) = "<! 3 Off ->８時間５５分"
            ans(3) = "<! 4 Off ->９時間"
            If com = 3 Then GoTo Sw222p
            tit(0) = "<! $Da 95 $pm $mon 73 $Kot 2 $no 2095073 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095074 and 2095075.
            tit(2) = "<! 0 ->３６歳の１回経産婦。第１子は２歳３ヶ月。妊娠３８週６日、午前０時４０分、１５分間欠の規則的な子宮収縮で入院した。午前３時３０分に１０分間欠の陣痛となった。その後順調に経過し、午前９時３０分に子宮口全開大、９時３５分２,８９８gの男児を出産した。午前９時４０分に胎盤を娩出した。その後、分娩台で初回授乳を行い、１１時４０分、子宮底臍下３横指、硬度良好、車椅子で帰室した。"
            tit(3) = "<! 0 ->分娩所要時間はどれか。"

Sw222p:
        ' 2095074 marks ans(2), so mode 3 returns "3".
        If mm <> 2095074 Then GoTo Sw223p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw223p
            ans(0) = "<! 1 Off ->子宮底をマッサージする。"
            ans(1) = "<! 2 Off ->下腹部の冷罨法を行う。"
            ans(2) = "<! 3 On ->シムス位を促す。"
            ans(3) = "<! 4 Off ->再度授乳を行う。"
            If com = 3 Then GoTo Sw223p
            tit(0) = "<! $Da 95 $pm $mon 74 $Kot 3 $no 2095074 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->３６歳の１回経産婦。第１子は２歳３ヶ月。妊娠３８週６日、午前０時４０分、１５分間欠の規則的な子宮収縮で入院した。午前３時３０分に１０分間欠の陣痛となった。その後順調に経過し、午前９時３０分に子宮口全開大、９時３５分２,８９８gの男児を出産した。午前９時４０分に胎盤を娩出した。その後、分娩台で初回授乳を行い、１１時４０分、子宮底臍下３横指、硬度良好、車椅子で帰室した。"
            tit(3) = "<! 0 ->帰室１時間後、後陣痛の訴えがあった。子宮底臍下２横指、硬度良好、血性悪露が中等量であった。対応で適切なのはどれか。"

Sw223p:
        ' For 2095075 ans(0) is marked, so mode 3 gives "1".
        If mm <> 2095075 Then GoTo Sw224p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw224p
            ans(0) = "<! 1 On ->順調な経過をたどっていることを説明する。"
            ans(1) = "<! 2 Off ->時間を決めて母乳を与えるように勧める。"
            ans(2) = "<! 3 Off ->ミルクを補充するように勧める。"
            ans(3) = "<! 4 Off ->泣いたときにおしゃぶりを与えるように勧める。"
            If com = 3 Then GoTo Sw224p
            tit(0) = "<! $Da 95 $pm $mon 75 $Kot 1 $no 2095075 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->３６歳の１回経産婦。第１子は２歳３ヶ月。妊娠３８週６日、午前０時４０分、１５分間欠の規則的な子宮収縮で入院した。午前３時３０分に１０分間欠の陣痛となった。その後順調に経過し、午前９時３０分に子宮口全開大、９時３５分２,８９８gの男児を出産した。午前９時４０分に胎盤を娩出した。その後、分娩台で初回授乳を行い、１１時４０分、子宮底臍下３横指、硬度良好、車椅子で帰室した。"
            tit(3) = "<! 0 ->産褥２日、褥婦の乳房はⅢ型。乳頭はやわらかく突出し、乳管開通は左右とも３,４本、乳房の緊満が軽度みられる。昨日から母子同室になった。授乳時「この子は泣いてばかりで、その都度おっぱいを吸わせるが張ってきません。上の子はミルクで育てました。今回は母乳で育てたいのですができるか心配です」と看護師に訴えた。対応で最も適切なのはどれか。"

Sw224p:
        ' 2095076 marks ans(3), giving "4".
        If mm <> 2095076 Then GoTo Sw225p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw225p
            ans(0) = "<! 1 Off ->１２時間"
            ans(1) = "<! 2 Off ->２～３日"
            ans(2) = "<! 3 Off ->１週"
            ans(3) = "<! 4 On ->１～２ヶ月"
            If com = 3 Then GoTo Sw225p
            tit(0) = "<! $Da 95 $pm $mon 76 $Kot 4 $no 2095076 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095077 and 2095078.
            tit(2) = "<! 0 ->２２歳の初産婦。妊娠４０週２日、午前１時３０分に陣痛が発来し、会陰切開術後、午後２時１５分、吸引分娩で３,４００gの女児を出産した。分娩直後から縫合部の痛みを訴えている。出生６時間後、新生児の頭部に骨縫合線を越えない直径５cm大の緊張性のある腫瘤がみられた。"
            tit(3) = "<! 0 ->腫瘤の消失時期はどれか。"

Sw225p:
        ' For 2095077 the answer is ans(1), so mode 3 returns "2".
        If mm <> 2095077 Then GoTo Sw226p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw226p
            ans(0) = "<! 1 Off ->「しばらくすれば傷の痛みはよくなります」"
            ans(1) = "<! 2 On ->「ひとまず赤ちゃんを預かりましょう」"
            ans(2) = "<! 3 Off ->「尿を管で取ってすっきりしましょう」"
            ans(3) = "<! 4 Off ->「慣れるまで頑張りましょう」"
            If com = 3 Then GoTo Sw226p
            tit(0) = "<! $Da 95 $pm $mon 77 $Kot 2 $no 2095077 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->２２歳の初産婦。妊娠４０週２日、午前１時３０分に陣痛が発来し、会陰切開術後、午後２時１５分、吸引分娩で３,４００gの女児を出産した。分娩直後から縫合部の痛みを訴えている。出生６時間後、新生児の頭部に骨縫合線を越えない直径５cm大の緊張性のある腫瘤がみられた。"
            tit(3) = "<! 0 ->産褥１日。体温３７,２℃、脈拍数１０４/７０mmHg。母子同室が開始された。翌朝「とても疲れました。赤ちゃんが気になってあまり眠れませんでした。傷も痛いし、お小水もすっきりしません」と涙ぐんでいた。対応で適切なのはどれか。"

Sw226p:
        ' 2095078 marks ans(3), so mode 3 gives "4".
        If mm <> 2095078 Then GoTo Sw227p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw227p
            ans(0) = "<! 1 Off ->体重減少"
            ans(1) = "<! 2 Off ->便の性状"
            ans(2) = "<! 3 Off ->皮膚の状態"
            ans(3) = "<! 4 On ->股関節の動き"
            If com = 3 Then GoTo Sw227p
            tit(0) = "<! $Da 95 $pm $mon 78 $Kot 4 $no 2095078 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->２２歳の初産婦。妊娠４０週２日、午前１時３０分に陣痛が発来し、会陰切開術後、午後２時１５分、吸引分娩で３,４００gの女児を出産した。分娩直後から縫合部の痛みを訴えている。出生６時間後、新生児の頭部に骨縫合線を越えない直径５cm大の緊張性のある腫瘤がみられた。"
            tit(3) = "<! 0 ->生後５日。体重３,１６０g、体温３７,３℃、呼吸数３６/分、心拍数１３０/分。便は黄色泥状で粘液を含み甘酸っぱい臭気がある。皮膚は乾燥し、亀裂と落宵がある。股関節を開排するとクリックサインがある。生理的な状態を逸脱しているのはどれか。"

Sw227p:
        ' For 2095079 ans(3) holds On, giving "4".
        If mm <> 2095079 Then GoTo Sw228p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw228p
            ans(0) = "<! 1 Off ->肥満妊婦"
            ans(1) = "<! 2 Off ->妊婦貧血"
            ans(2) = "<! 3 Off ->胎児仮死徴候"
            ans(3) = "<! 4 On ->胎児発育遅延徴候"
            If com = 3 Then GoTo Sw228p
            tit(0) = "<! $Da 95 $pm $mon 79 $Kot 4 $no 2095079 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095080 and 2095081.
            tit(2) = "<! 0 ->３０歳の１回経産婦。身長１５８cm、非妊時体重５０kg。妊娠３２週５日の健康診査の結果、子宮底長２３cm、腹囲８０cm、体重５６,５kg、血圧１５４/９８mmHg、下肢浮腫(＋)。尿蛋白(±)、尿糖(－)、Hb１１,２g/dl。胎児心拍数１４０/分、推定児体重１,１００g。３０分のNST(nonstresstest)で３回の一過性頻脈がみられた。近くに住む実母に１歳６ヶ月の長男を傾けて入院した。"
            tit(3) = "<! 0 ->入院時のアセスメントで適切なのはどれか。"

Sw228p:
        ' 2095080 marks ans(0), so mode 3 returns "1".
        If mm <> 2095080 Then GoTo Sw229p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw229p
            ans(0) = "<! 1 On ->安静の保持"
            ans(1) = "<! 2 Off ->水分制限"
            ans(2) = "<! 3 Off ->低蛋白食"
            ans(3) = "<! 4 Off ->乳房の手当て"
            If com = 3 Then GoTo Sw229p
            tit(0) = "<! $Da 95 $pm $mon 80 $Kot 1 $no 2095080 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->３０歳の１回経産婦。身長１５８cm、非妊時体重５０kg。妊娠３２週５日の健康診査の結果、子宮底長２３cm、腹囲８０cm、体重５６,５kg、血圧１５４/９８mmHg、下肢浮腫(＋)。尿蛋白(±)、尿糖(－)、Hb１１,２g/dl。胎児心拍数１４０/分、推定児体重１,１００g。３０分のNST(nonstresstest)で３回の一過性頻脈がみられた。近くに住む実母に１歳６ヶ月の長男を傾けて入院した。"
            tit(3) = "<! 0 ->降圧薬の内服が開始された。入院３日、血圧１５６/９６mmHg、下肢浮腫(＋)、尿蛋白(＋)、尿糖(－)、尿量１,２００mlであった。この妊婦に必要なのはどれか。"

Sw229p:
        ' For 2095081 the On mark is on ans(2), so mode 3 gives "3".
        If mm <> 2095081 Then GoTo Sw230p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw230p
            ans(0) = "<! 1 Off ->長男の話題を避ける。"
            ans(1) = "<! 2 Off ->母児の生命危機について話す。"
            ans(2) = "<! 3 On ->長男の面会を調整する。"
            ans(3) = "<! 4 Off ->退院を勧める。"
            If com = 3 Then GoTo Sw230p
            tit(0) = "<! $Da 95 $pm $mon 81 $Kot 3 $no 2095081 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->３０歳の１回経産婦。身長１５８cm、非妊時体重５０kg。妊娠３２週５日の健康診査の結果、子宮底長２３cm、腹囲８０cm、体重５６,５kg、血圧１５４/９８mmHg、下肢浮腫(＋)。尿蛋白(±)、尿糖(－)、Hb１１,２g/dl。胎児心拍数１４０/分、推定児体重１,１００g。３０分のNST(nonstresstest)で３回の一過性頻脈がみられた。近くに住む実母に１歳６ヶ月の長男を傾けて入院した。"
            tit(3) = "<! 0 ->入院７日。血圧は１４２/９０mmHgとなった。妊婦は「おなかの赤ちゃんのことも心配ですが、上の子が気がかりなので早く退院したい」と話す。対応で最も適切なのはどれか。"

Sw230p:
        ' 2095082 marks ans(3), giving "4".
        If mm <> 2095082 Then GoTo Sw231p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw231p
            ans(0) = "<! 1 Off ->措置入院"
            ans(1) = "<! 2 Off ->医療保護入院"
            ans(2) = "<! 3 Off ->応急入院"
            ans(3) = "<! 4 On ->任意入院"
            If com = 3 Then GoTo Sw231p
            tit(0) = "<! $Da 95 $pm $mon 82 $Kot 4 $no 2095082 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095083 and 2095084.
            tit(2) = "<! 0 ->３２歳の男性。「４月に係長になったが、部下との関係が上手くいかない。やる気はあるのだが、会社に出ると仕事が手につかず、落ち着かなくなる。会社のことを考えると出勤できなくなる日もある。何とかしたい」と訴えて受診した。適応障害と診断され、１ヶ月通院し、精神療法と薬物療法とを受けたが、状態は改善しなかった。主治医の入院治療の提案に応じ、精神科開放病棟に入院した。"
            tit(3) = "<! 0 ->精神保健及び精神障害者福祉に関する法律上の入院形態はどれか。"

Sw231p:
        ' For 2095083 ans(1) is marked, so mode 3 returns "2".
        If mm <> 2095083 Then GoTo Sw232p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw232p
            ans(0) = "<! 1 Off ->躁状態"
            ans(1) = "<! 2 On ->不安状態"
            ans(2) = "<! 3 Off ->うつ状態"
            ans(3) = "<! 4 Off ->混迷状態"
            If com = 3 Then GoTo Sw232p
            tit(0) = "<! $Da 95 $pm $mon 83 $Kot 2 $no 2095083 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->３２歳の男性。「４月に係長になったが、部下との関係が上手くいかない。やる気はあるのだが、会社に出ると仕事が手につかず、落ち着かなくなる。会社のことを考えると出勤できなくなる日もある。何とかしたい」と訴えて受診した。適応障害と診断され、１ヶ月通院し、精神療法と薬物療法とを受けたが、状態は改善しなかった。主治医の入院治療の提案に応じ、精神科開放病棟に入院した。"
            tit(3) = "<! 0 ->入院後、患者はナースステーションで落ち着いて荷物を整理していた。看護師が入院までの仕事に関する経緯を聞くと突然表情をこわばらせ「ドキドキする。何とかしてほしい」と訴えたので、話を中断して病室に誘導した。この患者の状態はどれか。"

Sw232p:
        ' 2095084 is the only block that sets tit(4) to tit(7), so it is the only page whose stem
        ' uses all eight slots of tit.
        If mm <> 2095084 Then GoTo Sw233p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw233p
            ' The choices name pairs of the lettered items in tit(4) to tit(7). The On mark on the
            ' third choice means mode 3 returns "3", which stands for the pair b and c.
            ans(0) = "<! 1 Off ->a、b"
            ans(1) = "<! 2 Off ->a、d"
            ans(2) = "<! 3 On ->b、c"
            ans(3) = "<! 4 Off ->c、d"
            If com = 3 Then GoTo Sw233p
            tit(0) = "<! $Da 95 $pm $mon 84 $Kot 3 $no 2095084 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->３２歳の男性。「４月に係長になったが、部下との関係が上手くいかない。やる気はあるのだが、会社に出ると仕事が手につかず、落ち着かなくなる。会社のことを考えると出勤できなくなる日もある。何とかしたい」と訴えて受診した。適応障害と診断され、１ヶ月通院し、精神療法と薬物療法とを受けたが、状態は改善しなかった。主治医の入院治療の提案に応じ、精神科開放病棟に入院した。"
            tit(3) = "<! 0 ->この日の対応で正しいのはどれか。"
            ' These four lines fill tit up to its last slot, tit(7). An eighth stem line would
            ' need a larger array.
            tit(4) = "<! 0 ->a.　落ち着いたら仕事の話を再開する。"
            ' Because tit(6) and tit(7) are set here, the page loop for this number runs to f = 7
            ' and ends at the end of its range rather than at an empty slot.
            tit(5) = "<! 0 ->b.　休息できるよう環境を調整する。"
            tit(6) = "<! 0 ->c.　一般的な日常会話を交わす。"
            tit(7) = "<! 0 ->d.　他の患者との交流を促す。"

Sw233p:
        ' For 2095085 ans(3) holds On, so mode 3 gives "4".
        If mm <> 2095085 Then GoTo Sw234p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw234p
            ans(0) = "<! 1 Off ->転換性障害がある。"
            ans(1) = "<! 2 Off ->注意力が障害されている。"
            ans(2) = "<! 3 Off ->解離性障害がある。"
            ans(3) = "<! 4 On ->身体像が障害されている。"
            If com = 3 Then GoTo Sw234p
            tit(0) = "<! $Da 95 $pm $mon 85 $Kot 4 $no 2095085 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095086 and 2095087.
            tit(2) = "<! 0 ->１９歳の女性。身長１６０cm。体重３５kg。交際していた相手から太っていると言われ、５５kgだった体重を１年半で現在の体重まで減量した。月経は停止している。「まだまだ太っているのに、私は意志が弱くてやせられない」と言い、心配する母親に食事を盛り付けた食器を投げてけがをさせるなどの暴力行為があるため、精神科病棟に入院した。入院時の血液検査では血清総蛋白６,１g/dl、アルブミン３,２g/dl、Hb９,８g/dlである。"
            tit(3) = "<! 0 ->入院後も自らは食事をしようとせず、看護師が付き添って食事した後にもトイレで嘔吐していた。「太っていても平気な人の気が知れない。あなた、よく恥ずかしくないわね」と看護師を攻撃した。アセスメントで正しいのはどれか。"

Sw234p:
        ' 2095086 marks ans(3), giving "4".
        If mm <> 2095086 Then GoTo Sw235p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw235p
            ans(0) = "<! 1 Off ->妄想"
            ans(1) = "<! 2 Off ->腹水"
            ans(2) = "<! 3 Off ->過食"
            ans(3) = "<! 4 On ->便秘"
            If com = 3 Then GoTo Sw235p
            tit(0) = "<! $Da 95 $pm $mon 86 $Kot 4 $no 2095086 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->１９歳の女性。身長１６０cm。体重３５kg。交際していた相手から太っていると言われ、５５kgだった体重を１年半で現在の体重まで減量した。月経は停止している。「まだまだ太っているのに、私は意志が弱くてやせられない」と言い、心配する母親に食事を盛り付けた食器を投げてけがをさせるなどの暴力行為があるため、精神科病棟に入院した。入院時の血液検査では血清総蛋白６,１g/dl、アルブミン３,２g/dl、Hb９,８g/dlである。"
            tit(3) = "<! 0 ->入院３日。「生理が止まってお腹が膨らんできた。最近セックスはしていないけど妊娠しているかもしれない」と言う。尿の妊娠反応は陰性であり、下腹部は軽度膨満し、打診で濁音が確認された。入院以降、排便は確認されていない。腹部が膨らんできる理由で正しいのはどれか。"

Sw235p:
        ' For 2095087 the answer is ans(1), so mode 3 returns "2".
        If mm <> 2095087 Then GoTo Sw236p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw236p
            ans(0) = "<! 1 Off ->「お母さんに言いたいことがあるなら伝えますよ」"
            ans(1) = "<! 2 On ->「自分の気持ちを表現できるようになりましたね」"
            ans(2) = "<! 3 Off ->「夜は興奮するから話さないで早く寝ましょう」"
            ans(3) = "<! 4 Off ->「将来のためにもっとご飯を食べましょう」"
            If com = 3 Then GoTo Sw236p
            tit(0) = "<! $Da 95 $pm $mon 87 $Kot 2 $no 2095087 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->１９歳の女性。身長１６０cm。体重３５kg。交際していた相手から太っていると言われ、５５kgだった体重を１年半で現在の体重まで減量した。月経は停止している。「まだまだ太っているのに、私は意志が弱くてやせられない」と言い、心配する母親に食事を盛り付けた食器を投げてけがをさせるなどの暴力行為があるため、精神科病棟に入院した。入院時の血液検査では血清総蛋白６,１g/dl、アルブミン３,２g/dl、Hb９,８g/dlである。"
            tit(3) = "<! 0 ->食事を少しずつ食べ始め体重が増加してきた。夜間ナースステーションに来て、看護師に「お母さんみたいになりたくないから、子どもを産みたくない。お母さんを見ているとイライラする」などと話すようになった。このときの対応で適切なのはどれか。"

Sw236p:
        ' 2095088 marks ans(0), so mode 3 gives "1".
        If mm <> 2095088 Then GoTo Sw237p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw237p
            ans(0) = "<! 1 On ->服薬による咽頭反射の低下"
            ans(1) = "<! 2 Off ->加齢による生理的変化"
            ans(2) = "<! 3 Off ->貧困妄想による過食"
            ans(3) = "<! 4 Off ->固形食の咀嚼困難"
            If com = 3 Then GoTo Sw237p
            tit(0) = "<! $Da 95 $pm $mon 88 $Kot 1 $no 2095088 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case text shared with 2095089 and 2095090.
            tit(2) = "<! 0 ->４８歳の男性。２０歳代で統合失調症を発症し、入退院を繰り返している。発症直後から抗精神病薬を服用している。小刻み歩行や手指振戦がみられるが、日常生活は看護師の介助なしでできる。患者の楽しみは食事やおやつであり、用意された食べ物をとられたくないために口に詰め込み、飲み込むように食べている。最近、食事中に激しくむせるようになってきた。"
            tit(3) = "<! 0 ->むせる主な原因はどれか。"

Sw237p:
        ' For 2095089 ans(1) holds On, giving "2"; the letter A in its choices is not "On" and
        ' adds nothing.
        If mm <> 2095089 Then GoTo Sw238p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw238p
            ans(0) = "<! 1 Off ->「Aさんはそんなことはしませんよ」"
            ans(1) = "<! 2 On ->「食べられなくてつらいのですね」"
            ans(2) = "<! 3 Off ->「肺炎だから食べられないのです」"
            ans(3) = "<! 4 Off ->「食べなくても死ぬことはありませんよ」"
            If com = 3 Then GoTo Sw238p
            tit(0) = "<! $Da 95 $pm $mon 89 $Kot 2 $no 2095089 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->４８歳の男性。２０歳代で統合失調症を発症し、入退院を繰り返している。発症直後から抗精神病薬を服用している。小刻み歩行や手指振戦がみられるが、日常生活は看護師の介助なしでできる。患者の楽しみは食事やおやつであり、用意された食べ物をとられたくないために口に詰め込み、飲み込むように食べている。最近、食事中に激しくむせるようになってきた。"
            tit(3) = "<! 0 ->誤嚥を繰り返し肺炎になったため、主治医が説明を行い、絶飲食になり、点滴静脈内注射が開始された。患者は「何で食べさせないんだ、こうなったのはAのせいだ。俺をだめにするのか。食べないと死んじゃうだろ。お願いだから食べさせて」と同室のA氏に対する攻撃的な言動が出現して落ち着かなくなった。対応で適切なのはどれか。"

Sw238p:
        ' 2095090 is the last block; on a mismatch or an early exit it goes to Sw239p, where every
        ' path through the chain ends.
        If mm <> 2095090 Then GoTo Sw239p
            sen_moji = "状況設定問題"
            If com = 2 Then GoTo Sw239p
            ans(0) = "<! 1 Off ->間食を禁止する。"
            ans(1) = "<! 2 On ->嚥下状態を観察する。"
            ans(2) = "<! 3 Off ->食事は自室で１人でとる。"
            ans(3) = "<! 4 Off ->食事を栄養補助食品にする。"
            If com = 3 Then GoTo Sw239p
            tit(0) = "<! $Da 95 $pm $mon 90 $Kot 2 $no 2095090 ->"
            tit(1) = "<! 0 ->次の文を読み、答えよ。"
            tit(2) = "<! 0 ->４８歳の男性。２０歳代で統合失調症を発症し、入退院を繰り返している。発症直後から抗精神病薬を服用している。小刻み歩行や手指振戦がみられるが、日常生活は看護師の介助なしでできる。患者の楽しみは食事やおやつであり、用意された食べ物をとられたくないために口に詰め込み、飲み込むように食べている。最近、食事中に激しくむせるようになってきた。"
            tit(3) = "<! 0 ->患者の病状が改善し、経口摂取が開始された。食へのこだわりが強い状態は続いている。看護計画で優先度が高いのはどれか。"

Sw239p:
        ' The category is copied into sen here, so mode 2 returns it, or "?" when mm matched no
        ' block.
        sen = sen_moji
        ' Mode 2 leaves before the answer scan, so Siken_Kotae and Siken_naiyo are not written in
        ' that mode.
        If com = 2 Then GoTo SwEnd

            ' The text searched for in each choice string; it is switched once, to "oNOr", if no
            ' "On" is found.
            Dim stOn As String  'On
            ' The answer digits are built up here in choice order.
            Dim tmpomr As String

            ' tmpomr must start empty, because the exit test after the first pass uses "" to mean
            ' that no mark was found.
            tmpomr = ""
            ' With the tag layout "<! n On ->", this text matches the tag of the marked choice on
            ' the first pass.
            stOn = "On"

            ' The loop runs at most twice. The first pass collects, in choice order, the positions
            ' of choices whose string contains "On". One marked choice in third place gives "3";
            ' marks on the first and third give "13". Only when the first pass finds nothing does
            ' stOn become "oNOr" for a second pass. That pass always appends "Or" and leaves. A
            ' number that matched no block has only empty choices, so mode 3 returns "Or" for it.
            Do
                ' The search covers the whole choice string, tag and text alike. Choice text that
                ' itself contains "On" would add that position to the answer.
                f = InStr(ans(0), stOn)
                ' A choice adds its digit once however often "On" occurs in it, since only InStr's
                ' first position is tested against zero.
                If f > 0 Then tmpomr = tmpomr & "1"
                ' The Off tags never match, because "Off" does not contain "On"; only an On tag or
                ' "On" in the choice text adds a digit.
                f = InStr(ans(1), stOn)
                If f > 0 Then tmpomr = tmpomr & "2"
                f = InStr(ans(2), stOn)
                If f > 0 Then tmpomr = tmpomr & "3"
                f = InStr(ans(3), stOn)
                If f > 0 Then tmpomr = tmpomr & "4"
                ' No block here fills ans(4), so "5" can appear only if a block adds a fifth
                ' choice. ans(5) is never examined, so a sixth choice could be shown on the page
                ' but never counted as correct.
                f = InStr(ans(4), stOn)
                ' ans(4) maps to "5", the slot index plus one, as the four slots above do.
                If f > 0 Then tmpomr = tmpomr & "5"
                ' This check comes after the scan, so the second pass still records any "oNOr"
                ' positions before "Or" is added.
                If stOn = "oNOr" Then
                    ' After a failed first pass tmpomr is still "", so an unmatched mm gives just
                    ' "Or"; a choice containing "oNOr" in second place would give "2Or" instead.
                    tmpomr = tmpomr & "Or"
                    Exit Do
                End If
                ' The loop leaves after the first pass only when at least one "On" mark was found.
                ' Otherwise it falls back to the "oNOr" search.
                If tmpomr <> "" Then Exit Do
                ' Setting stOn is what ends the loop on its next pass, because the stOn = "oNOr"
                ' test above then exits.
                stOn = "oNOr"
            Loop

            ' The answer string becomes the return value for mode 3. In page mode sen is
            ' overwritten with the page further down.
            sen = tmpomr
            ' Siken_Kotae is written in mode 3 and in page mode. This function does not write it
            ' in mode 2.
            Siken_Kotae = tmpomr

            ' Mode 3 returns here with the answer digits and does not build the page.
            If com = 3 Then GoTo SwEnd

            '問題
            sen_moji = tit(0) & vbNewLine

            ' tit(0), the tagged header line, goes out ahead of the <html> tag, so the stored page
            ' starts with that line before any markup.
            sen_moji = sen_moji & "<html><head><title></title></head><body>" & vbNewLine
            ' The "@" signs stand for double quotes so the literals need no escaping; they are
            ' swapped for Chr(34) just before the page is stored.
            sen_moji = sen_moji & "<font face=@ＭＳ ゴシック@ size=4><B><p class=MsoNormal>" & vbNewLine
            ' The style block sits inside the <p> that follows <body>, and it sets the body line
            ' height to 150%.
            sen_moji = sen_moji & "<style type=@text/css@> <!-- body {line-height : 150% ; } --></style>" & vbNewLine

            ' Lines are emitted up to the first empty one. Leaving tit(2) empty while setting
            ' tit(3) would drop tit(3) from the page. Each line is indented with a full-width
            ' space and followed by its own <BR>.
            For f = 1 To 7
                ' f starts at 1 because tit(0) has already been written above the <html> tag.
                If tit(f) = "" Then Exit For
                sen_moji = sen_moji & "　" & tit(f) & vbNewLine
                sen_moji = sen_moji & "<BR>" & vbNewLine
            Next

            ' The layout is chosen from ans(0) alone. If the first choice has an image path, all
            ' choices get the numbered image layout; otherwise all go into an ordered list.
            f = InStr(ans(0), "$oi")
            ' For an mm that matched no block, ans(0) is "" and InStr returns 0, so that page
            ' takes this branch and ends up with an empty list.
            If f = 0 Then
                ' With text choices, the list numbering comes from <ol> itself. The "<! n ... ->"
                ' tag in each item is not displayed.
                sen_moji = sen_moji & "<ol>" & vbNewLine
                ' The list stops at the first empty slot. With the four choices filled here,
                ' ans(4) ends it after four items.
                For f = 0 To 5
                    ' With four filled slots, ans(4) is "" and ends the list; ans(5) is reached
                    ' only when a block sets ans(4).
                    If ans(f) = "" Then Exit For
                    ' Each item gets a full-width space after <li>, then the tagged choice, whose
                    ' tag the browser hides as described for tit(1).
                    sen_moji = sen_moji & "<li>　" & ans(f) & vbNewLine
                Next f
                ' </ol> closes the list even when no item was written, as for a number that
                ' matched no block.
                sen_moji = sen_moji & "</ol>" & vbNewLine
            Else
                ' With image choices, each number is written as text on its own line, because
                ' pictures do not fit in an <ol> item layout.
                sen_moji = sen_moji & "<BR>" & vbNewLine
                ' The loop stops at the first empty slot, so four filled slots print numbers 1 to
                ' 4 with their pictures and stop at ans(4).
                For f = 0 To 5
                    If ans(f) = "" Then Exit For
                    ' Mid("12345", f + 1, 1) gives the display number: f = 0 gives "1" and f = 3
                    ' gives "4". For f = 5 it would give "", because Mid past the end of the
                    ' string returns an empty string.
                    sen_moji = sen_moji & Mid("12345", f + 1, 1) & ".　" & "<BR>" & vbNewLine
                    ' The <BR clear=all> followed by another <BR> starts the next number on a
                    ' fresh line below the picture.
                    sen_moji = sen_moji & ans(f) & " " & "<BR clear=@all@><BR>" & vbNewLine
                Next f
            End If

            ' The closing tags match the <font>, <B> and <p> opened before the stem lines.
            sen_moji = sen_moji & "<BR>　" & vbNewLine
            ' Every page-mode path passes here, so the page closes its tags even when the stem and
            ' choice lists are empty.
            sen_moji = sen_moji & "</p></B></font></body></html>" & vbNewLine

            ' The image paths become absolute under the folder read at the top. For example, with
            ' stpath "C:\app", "$oi\095\095am045_0.jpg" becomes "C:\app\095\095am045_0.jpg".
            sen_moji = Replace(sen_moji, "$oi", stpath)
            ' Every "@" in the page becomes a double quote, including any "@" in stem or choice
            ' text. Question text therefore cannot show a literal "@".
            sen_moji = Replace(sen_moji, "@", Chr(34))
            ' In page mode the return value is the finished page, replacing the answer digits set
            ' earlier.
            sen = sen_moji
            ' Siken_naiyo is written only in page mode, so modes 2 and 3 leave it unchanged.
            Siken_naiyo = sen_moji

' Both early exits, for com 2 and com 3, jump here with sen already set and skip the page build.
SwEnd:
        ' The return value is the category in mode 2, the answer digits in mode 3, and the HTML
        ' page otherwise.
        c_095_kango_kokusi = sen

    End Function

End Module
