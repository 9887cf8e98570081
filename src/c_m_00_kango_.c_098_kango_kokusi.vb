Option Strict Off
Option Explicit On
Partial Public Module c_m_00_kango_

    ''' <summary>
    ''' Builds one practice question for the 98th exam, selected by mm. The com argument picks how
    ''' much work is done and what comes back. With 2, only the category is returned and no shared
    ''' field is touched. With 3, the answer key is returned and stored in Siken_Kotae. Any other
    ''' value returns the full HTML page and stores both the key and the page. An mm that matches no
    ''' block returns "?" for com = 2, "Or" for com = 3, and otherwise a page with no stem text and
    ''' an empty choice list.
    ''' </summary>
    Function c_098_kango_kokusi(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String

        '簡易模擬試験用
        '戻り値=問題

        Dim i As Long
        ' msg is built only on the page path, after the answer key is done. Modes 2 and 3 leave
        ' the function before it is first assigned.
        Dim msg As String
        ' w2 does two jobs in turn. Each matching block sets it to the category text. After L0 it
        ' is cleared and rebuilt as the answer key, so code placed after L0 cannot read the
        ' category from it any more.
        Dim w2 As String
        ' Both names are String arrays with upper bound 5, so each has six slots, 0 through 5. ww
        ' keeps the choices in display order. m keeps the header in slot 0 and up to five stem
        ' lines in slots 1 to 5.
        Dim ww(5), m(5) As String
        ' oi is substituted for every "$oi" in the finished page. Each image path in a block is
        ' therefore written relative to this value, not to a fixed folder.
        Dim oi As String


        ' Picture paths are resolved against the process's current directory at the moment of the
        ' call. Images are looked up under that directory's "098" subfolder, not beside the
        ' program file.
        oi = System.IO.Directory.GetCurrentDirectory

        ' "?" is the category that mode 2 returns when no block matches mm.
        w2 = "?"

        ' Every slot starts empty. Both the answer scan and the page loops treat an empty slot as
        ' "no entry here".
        For i = 0 To 5
            ww(i) = ""
            m(i) = ""
        Next

        ' Every block follows the same shape. Set the category, stop here for mode 2, fill the
        ' choices, stop here for mode 3, then fill the stem lines. Moving a step across one of the
        ' mode checks changes what that mode returns.
        If mm = 1098001 Then
            ' The category comes first in each block because it is all that mode 2 returns. The
            ' category strings are assigned only inside blocks, so the "?" default survives only
            ' when no id matches.
            w2 = "必修問題"
            ' Leaving before the choices are set means mode 2 never computes or stores an answer
            ' key.
            If com = 2 Then GoTo L0
            ' The answer digit comes from the slot index plus one, not from the number written
            ' inside the marker. Slots must stay in the same order as the numbers shown. Only "On"
            ' (or "oNOr", see question 1098098) marks a correct choice, and "Off" is only a label
            ' for the reader.
            ww(0) = "<! 1 Off ->0.9"
            ww(1) = "<! 2 On ->1.3"
            ' The single "On" sits in slot 1, so the first scan pass appends only "2" and mode 3
            ' returns "2".
            ww(2) = "<! 3 Off ->1.7"
            ww(3) = "<! 4 Off ->2.1"
            ' Mode 3 needs only the choices to build the key, so the stem strings are not filled.
            If com = 3 Then GoTo L0
            ' m(0) is the header line. It is written ahead of the <html> tag and is skipped by the
            ' stem loop, which starts at m(1). The key is never taken from its $Kot value; it is
            ' always recomputed from the choice markers.
            m(0) = "<! $Da 98 $mon 1 $Kot 2 $am ->"
            ' m(1) is the only stem line here. The stem loop prints it and then stops at m(2),
            ' which is still empty from the clearing loop.
            m(1) = "<! 0 ->平成18年における我が国の合計特殊出生率に最も近いのはどれか。"
            ' Jumping out means the first block whose id equals mm is the only one used. Every
            ' other block ends the same way, except the last one, which falls through to L0.
            GoTo L0
        End If

        ' Headers of 1098nnn ids carry "$am" and those of 2098nnn ids carry "$pm". In these blocks
        ' the last three digits of the id equal the $mon value. Nothing parses the id, so these
        ' links hold only because the literals are written that way.
        If mm = 1098002 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->皮膚炎"
            ww(1) = "<! 2 Off ->腰痛症"
            ' With "On" in slot 2 the first pass appends "3", the same number as the $Kot tag
            ' written two lines below.
            ww(2) = "<! 3 On ->中皮腫"
            ww(3) = "<! 4 Off ->胃潰瘍"
            If com = 3 Then GoTo L0
            ' The header repeats the question number and the key as tags, but only the choice
            ' markers feed the key. Changing $Kot alone changes the page's first line and nothing
            ' else.
            m(0) = "<! $Da 98 $mon 2 $Kot 3 $am ->"
            m(1) = "<! 0 ->アスベストが原因となる職業性疾患はどれか。"
            GoTo L0
        End If

        ' Blocks are separate equality tests, and each ends with a jump to L0, so their order does
        ' not decide which block runs. Order would matter only if an id were repeated, and then
        ' the earlier block would win.
        If mm = 1098003 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->アドボカシー"
            ww(1) = "<! 2 Off ->パターナリズム"
            ww(2) = "<! 3 Off ->ヘルスプロモーション"
            ' The marker is in slot 3, so the scan yields "4". Moving a choice to another line
            ' here changes both its list position and the key digit together.
            ww(3) = "<! 4 On ->ノーマライゼーション"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 3 $Kot 4 $am ->"
            ' A long stem stays in one string. The page writes it on one source line and leaves
            ' wrapping to the browser, because only the end of each m entry adds a <BR>.
            m(1) = "<! 0 ->「障害の程度や特質にかかわらず、同年齢の市民と同等の基本的権利を有すること」を示すものであり「障害者や高齢者を特別視せず、可能な限り通常の市民生活を送ることができるようにする」と言う考え方はどれか。"
            GoTo L0
        End If

        If mm = 1098004 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->家族の意向"
            ww(1) = "<! 2 On ->本人の満足感"
            ww(2) = "<! 3 Off ->生存期間の延長"
            ww(3) = "<! 4 Off ->在院日数の短縮"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 4 $Kot 2 $am ->"
            m(1) = "<! 0 ->QOL（クオリティ・オブ・ライフ）を評価する上で最も重要なのはどれか。"
            GoTo L0
        End If

        ' Each block sets the choice slots it uses, starting from ww(0) with no gaps. Slots it
        ' leaves alone stay "" from the clearing loop, and that empty slot is what ends the list
        ' and picture loops after the last choice.
        If mm = 1098005 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->体温"
            ww(1) = "<! 2 On ->呼吸"
            ww(2) = "<! 3 Off ->脈拍"
            ww(3) = "<! 4 Off ->血圧"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 5 $Kot 2 $am ->"
            m(1) = "<! 0 ->入院中の乳児のバイタルサインで最初に測定するのはどれか。"
            GoTo L0
        End If

        If mm = 1098006 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->前立腺"
            ww(1) = "<! 2 Off ->子宮"
            ww(2) = "<! 3 On ->膵臓"
            ww(3) = "<! 4 Off ->肝臓"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 6 $Kot 3 $am ->"
            m(1) = "<! 0 ->ホルモンを分泌するのはどれか。"
            GoTo L0
        End If

        If mm = 1098007 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->深昏睡"
            ww(1) = "<! 2 On ->心停止"
            ww(2) = "<! 3 Off ->瞳孔散大"
            ww(3) = "<! 4 Off ->自発呼吸の消失"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 7 $Kot 2 $am ->"
            ' The stem asks for the choice that is not among the criteria, and the "On" marker is
            ' placed on that choice. The scan looks only for the marker, so negative questions
            ' need no special handling.
            m(1) = "<! 0 ->脳死の判定基準に含まれないのはどれか。"
            GoTo L0
        End If

        If mm = 1098008 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->白"
            ww(1) = "<! 2 Off ->黒"
            ww(2) = "<! 3 Off ->赤"
            ww(3) = "<! 4 On ->緑"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 8 $Kot 4 $am ->"
            m(1) = "<! 0 ->胆汁が混入していることを示す吐物の色はどれか。"
            GoTo L0
        End If

        If mm = 1098009 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ' This is a picture choice. Because ww(0) contains "$oi", the page lists these choices
            ' as numbered lines with an image each, not as an <ol> list. At the end "$oi" becomes
            ' the current directory and "@" becomes a double quote, so this image is read from
            ' <current dir>\098\098AM009_0.jpg.
            ww(0) = "<! 1 Off $zu -><IMG SRC=@$oi\098\098AM009_0.jpg@ align=@center@ >  "
            ' Image names follow a set, question and slot pattern: AM009_1 is the picture for slot
            ' 1, shown as number 2. No code builds these names, so renaming a file means editing
            ' the literal here.
            ww(1) = "<! 2 On $zu -><IMG SRC=@$oi\098\098AM009_1.jpg@ align=@center@ >  "
            ww(2) = "<! 3 Off $zu -><IMG SRC=@$oi\098\098AM009_2.jpg@ align=@center@ >  "
            ww(3) = "<! 4 Off $zu -><IMG SRC=@$oi\098\098AM009_3.jpg@ align=@center@ >  "
            If com = 3 Then GoTo L0
            ' In picture-choice mode the header and the stem are still written the same way. The
            ' layout differs only after the stem loop, where the numbered image lines replace the
            ' <ol> list.
            m(0) = "<! $Da 98 $mon 9 $Kot 2 $am ->"
            m(1) = "<! 0 ->心停止の危険性が最も高い心電図はどれか。"
            GoTo L0
        End If

        If mm = 1098010 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->昇圧"
            ww(1) = "<! 2 Off ->造血"
            ww(2) = "<! 3 On ->血管拡張"
            ww(3) = "<! 4 Off ->免疫抑制"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 10 $Kot 3 $am ->"
            m(1) = "<! 0 ->ニトログリセリンの作用はどれか。"
            GoTo L0
        End If

        ' "On" in slot 0 gives the key "1", the lowest digit the first pass can append.
        If mm = 1098011 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->アトロピン"
            ww(1) = "<! 2 Off ->インスリン"
            ww(2) = "<! 3 Off ->フロセミド"
            ww(3) = "<! 4 Off ->ジゴキシン"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 11 $Kot 1 $am ->"
            m(1) = "<! 0 ->緑内障で禁忌なのはどれか。"
            GoTo L0
        End If

        If mm = 1098012 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->肺炎"
            ww(1) = "<! 2 Off ->胃炎"
            ww(2) = "<! 3 Off ->肝炎"
            ww(3) = "<! 4 Off ->膵炎"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 12 $Kot 1 $am ->"
            m(1) = "<! 0 ->誤嚥で発症するのはどれか。"
            GoTo L0
        End If

        If mm = 1098013 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off $zu -><IMG SRC=@$oi\098\098AM013_0.jpg@ align=@center@ >  "
            ww(1) = "<! 2 On $zu -><IMG SRC=@$oi\098\098AM013_1.jpg@ align=@center@ >  "
            ww(2) = "<! 3 Off $zu -><IMG SRC=@$oi\098\098AM013_2.jpg@ align=@center@ >  "
            ww(3) = "<! 4 Off $zu -><IMG SRC=@$oi\098\098AM013_3.jpg@ align=@center@ >  "
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 13 $Kot 2 $am ->"
            ' A picture-choice question still takes its stem from m(1) as plain text. Only the
            ' four choices carry images here.
            m(1) = "<! 0 ->ストレッチャーによる患者の移動の写真を示す。適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098014 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->乾熱滅菌"
            ww(1) = "<! 2 Off ->ろ過滅菌"
            ww(2) = "<! 3 Off ->ガス滅菌"
            ww(3) = "<! 4 On ->高圧蒸気滅菌"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 14 $Kot 4 $am ->"
            m(1) = "<! 0 ->オートクレーブをしようするのはどれか。"
            GoTo L0
        End If

        If mm = 1098015 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->異物の除去"
            ww(1) = "<! 2 Off ->感染の防止"
            ww(2) = "<! 3 On ->輸液速度の調整"
            ww(3) = "<! 4 Off ->薬物の効果判定"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 15 $Kot 3 $am ->"
            m(1) = "<! 0 ->輸液ポンプ使用の主目的はどれか。"
            GoTo L0
        End If

        ' The category string changes from this id on, so mode 2 returns a different value for the
        ' following blocks. The key and page steps after L0 do not read the category at all.
        If mm = 1098016 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->インスリン"
            ww(1) = "<! 2 Off ->グルカゴン"
            ww(2) = "<! 3 Off ->アドレナリン"
            ww(3) = "<! 4 Off ->テストステロン"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 16 $Kot 1 $am ->"
            m(1) = "<! 0 ->脂肪の合成を促進するのはどれか。"
            GoTo L0
        End If

        If mm = 1098017 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->好中球"
            ww(1) = "<! 2 Off ->好塩基球"
            ww(2) = "<! 3 Off ->Tリンパ球"
            ww(3) = "<! 4 On ->Bリンパ球"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 17 $Kot 4 $am ->"
            m(1) = "<! 0 ->オプソニン効果を生じるのはどれか。"
            GoTo L0
        End If

        If mm = 1098018 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->門脈"
            ww(1) = "<! 2 Off ->臍動脈"
            ww(2) = "<! 3 On ->臍静脈"
            ww(3) = "<! 4 Off ->下大静脈"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 18 $Kot 3 $am ->"
            m(1) = "<! 0 ->胎児で酸素飽和度の最も高い血液が流れているのはどれか。"
            GoTo L0
        End If

        If mm = 1098019 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->ドパミン"
            ww(1) = "<! 2 Off ->セロトニン"
            ww(2) = "<! 3 Off ->γ-アミノ酪酸"
            ww(3) = "<! 4 Off ->アセチルコリン"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 19 $Kot 1 $am ->"
            m(1) = "<! 0 ->神経伝達物質でカテコールアミンはどれか。"
            GoTo L0
        End If

        If mm = 1098020 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->聴覚"
            ww(1) = "<! 2 Off ->嗅覚"
            ww(2) = "<! 3 On ->視覚"
            ww(3) = "<! 4 Off ->味覚"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 20 $Kot 3 $am ->"
            m(1) = "<! 0 ->内耳とともに平衡感覚に関与するのはどれか。"
            GoTo L0
        End If

        If mm = 1098021 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->水素イオン"
            ww(1) = "<! 2 Off ->塩化物イオン"
            ww(2) = "<! 3 Off ->重炭酸イオン"
            ww(3) = "<! 4 Off ->ナトリウムイオン"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 21 $Kot 1 $am ->"
            m(1) = "<! 0 ->血中濃度が増加したときに呼吸を促進するのはどれか。"
            GoTo L0
        End If

        If mm = 1098022 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->細動脈を収縮させる"
            ww(1) = "<! 2 Off ->毛細血管を拡張させる"
            ww(2) = "<! 3 Off ->レニン分泌を促進する"
            ww(3) = "<! 4 Off ->アルドステロン分泌を抑制する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 22 $Kot 1 $am ->"
            m(1) = "<! 0 ->アンジオテンシンⅡの作用はどれか。"
            GoTo L0
        End If

        If mm = 1098023 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->貧血"
            ww(1) = "<! 2 Off ->高血糖"
            ww(2) = "<! 3 On ->高尿酸血症"
            ww(3) = "<! 4 Off ->低アルブミン血症"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 23 $Kot 3 $am ->"
            m(1) = "<! 0 ->創傷治癒遅延と関連が低いのはどれか。"
            GoTo L0
        End If

        If mm = 1098024 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->頻脈"
            ww(1) = "<! 2 On ->呼吸異常"
            ww(2) = "<! 3 Off ->右片麻痺"
            ww(3) = "<! 4 Off ->血圧下降"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 24 $Kot 2 $am ->"
            m(1) = "<! 0 ->転移性脳腫瘍の患者。脳の冠状断面の模式図を示す。意識はあるが、図の矢印の方向に圧がかかり始めている。この時点で最も起こりやすいのはどれか。"
            ' The picture belongs to the stem, not to the choices. The choices stay plain text, so
            ' the page still uses the <ol> list for them.
            m(2) = "<! 0 $zu -><IMG SRC=@$oi\098\098AM024_B.jpg@ align=@center@ >  "
            GoTo L0
        End If

        If mm = 1098025 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->肺気腫"
            ww(1) = "<! 2 On ->自然気胸"
            ww(2) = "<! 3 Off ->間質性肺炎"
            ww(3) = "<! 4 Off ->気管支喘息"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 25 $Kot 2 $am ->"
            m(1) = "<! 0 ->呼吸困難を訴える患者で呼吸音に左右差を認める場合、可能性が高いのはどれか。"
            GoTo L0
        End If

        If mm = 1098026 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ' Paired items are joined by runs of full-width dashes inside the choice text. The
            ' page adds no table, so any alignment across choices depends only on how many dashes
            ' each string holds.
            ww(0) = "<! 1 Off ->麻痺性イレウス――――――――――腸捻転症"
            ww(1) = "<! 2 Off ->絞扼性イレウス――――――――――胆石発作"
            ww(2) = "<! 3 On ->弛緩性便秘――――――――――――糖尿病自律神経障害"
            ww(3) = "<! 4 Off ->痙攣性便秘――――――――――――硫酸モルヒネの内服"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 26 $Kot 3 $am ->"
            m(1) = "<! 0 ->消化管の異常とその原因の組み合わせで正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098027 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->尿素窒素"
            ww(1) = "<! 2 Off ->ケトン体"
            ww(2) = "<! 3 Off ->水素イオン"
            ww(3) = "<! 4 On ->重炭酸イオン"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 27 $Kot 4 $am ->"
            m(1) = "<! 0 ->糖尿病性ケトアシドーシスで血中濃度が低下するのはどれか。"
            GoTo L0
        End If

        If mm = 1098028 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->褐色細胞腫"
            ww(1) = "<! 2 Off ->アジソン病"
            ww(2) = "<! 3 Off ->バセドウ病"
            ww(3) = "<! 4 On ->インスリノーマ"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 28 $Kot 4 $am ->"
            m(1) = "<! 0 ->体重増加をきたしやすいのはどれか。"
            GoTo L0
        End If

        If mm = 1098029 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->全入院患者の約5割である"
            ww(1) = "<! 2 Off ->年少人口（0～15歳）よりも少ない"
            ww(2) = "<! 3 Off ->全人口に占める割合は約15％である"
            ww(3) = "<! 4 On ->65歳以上の者のいる世帯は全世帯の約4割である"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 29 $Kot 4 $am ->"
            m(1) = "<! 0 ->平成18年（2006年）の我が国の65歳以上の高齢者で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098030 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->総額は約20兆円である"
            ww(1) = "<! 2 Off ->財源の半分は公費で賄われる"
            ww(2) = "<! 3 Off ->内訳は歯科診療が薬局調剤を上回っている"
            ww(3) = "<! 4 On ->前年比で国民所得の増加率を上回っている"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 30 $Kot 4 $am ->"
            m(1) = "<! 0 ->平成16年度の国民医療費で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098031 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->難聴―――――――――――――130dB以上の音"
            ww(1) = "<! 2 Off ->熱中症――――――――――――低湿度"
            ww(2) = "<! 3 Off ->皮膚障害―――――――――――可視光線"
            ww(3) = "<! 4 Off ->シックハウス症候群――――――ダニ"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 31 $Kot 1 $am ->"
            m(1) = "<! 0 ->健康問題と環境要因の組合せで正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098032 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->毒性は弱い"
            ww(1) = "<! 2 Off ->水に溶けやすい"
            ww(2) = "<! 3 Off ->規制する法律はない"
            ww(3) = "<! 4 On ->廃棄物の焼却で発生する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 32 $Kot 4 $am ->"
            m(1) = "<! 0 ->ダイオキシンで正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098033 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->名称独占"
            ww(1) = "<! 2 Off ->業務独占"
            ww(2) = "<! 3 Off ->欠格事由"
            ww(3) = "<! 4 Off ->免許取得条件"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 33 $Kot 1 $am ->"
            m(1) = "<! 0 ->平成19年4月から施行された改正保健師助産師看護師法で看護師に追加されたのはどれか。"
            GoTo L0
        End If

        If mm = 1098034 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->個人"
            ww(1) = "<! 2 Off ->健康"
            ww(2) = "<! 3 Off ->環境"
            ww(3) = "<! 4 On ->活動"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 34 $Kot 4 $am ->"
            m(1) = "<! 0 ->国際生活機能分類（ICF）の構成要素の関連図を示す。(イ)はどれか。"
            ' The diagram line comes after the question line because the stem loop prints m(1)
            ' before m(2). Swapping the two assignments would put the picture above the question
            ' text.
            m(2) = "<! 0 $zu -><IMG SRC=@$oi\098\098AM034_B.jpg@ align=@center@ >  "
            GoTo L0
        End If

        If mm = 1098035 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->排尿時にトイレへ車椅子で移送し介助する"
            ww(1) = "<! 2 Off ->床上訓練開始前に関節可動域を測定する"
            ww(2) = "<! 3 On ->床上運動の方法を介助しながら説明する"
            ww(3) = "<! 4 Off ->日常生活動作の主観的な改善度を聞く"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 35 $Kot 3 $am ->"
            m(1) = "<! 0 ->運動障害のある患者の看護計画で教育的活動に挙げられるのはどれか。"
            GoTo L0
        End If

        If mm = 1098036 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off $zu -><IMG SRC=@$oi\098\098AM036_0.jpg@ align=@center@ >  "
            ww(1) = "<! 2 Off $zu -><IMG SRC=@$oi\098\098AM036_1.jpg@ align=@center@ >  "
            ww(2) = "<! 3 Off $zu -><IMG SRC=@$oi\098\098AM036_2.jpg@ align=@center@ >  "
            ' The correct picture is in the last slot, so mode 3 returns "4" even though no choice
            ' has any visible text.
            ww(3) = "<! 4 On $zu -><IMG SRC=@$oi\098\098AM036_3.jpg@ align=@center@ >  "
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 36 $Kot 4 $am ->"
            m(1) = "<! 0 ->左目に光を当てた時の正常な対光反射はどれか。"
            GoTo L0
        End If

        If mm = 1098037 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off $zu -><IMG SRC=@$oi\098\098AM037_0.jpg@ align=@center@ >  "
            ww(1) = "<! 2 Off $zu -><IMG SRC=@$oi\098\098AM037_1.jpg@ align=@center@ >  "
            ww(2) = "<! 3 Off $zu -><IMG SRC=@$oi\098\098AM037_2.jpg@ align=@center@ >  "
            ww(3) = "<! 4 On $zu -><IMG SRC=@$oi\098\098AM037_3.jpg@ align=@center@ >  "
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 37 $Kot 4 $am ->"
            m(1) = "<! 0 ->呼吸パターンを模式図で示す。過呼吸はどれか。"
            ' This question has pictures in both places. The diagram prints inside the stem loop
            ' as m(2). The choices use the numbered image layout because ww(0) holds "$oi". The
            ' two kinds are told apart only by the _B suffix versus a slot digit in the file name.
            m(2) = "<! 0 $zu -><IMG SRC=@$oi\098\098AM037_B.jpg@ align=@center@ >  "
            GoTo L0
        End If

        If mm = 1098038 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->典型的な経過を示す疾患に用いられる"
            ww(1) = "<! 2 Off ->医療者用と患者用との両方を作成する"
            ww(2) = "<! 3 On ->個々の患者の状態に応じて作成する"
            ww(3) = "<! 4 Off ->標準的な治療・ケア計画を示す"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 38 $Kot 3 $am ->"
            m(1) = "<! 0 ->クリニカルパスで誤っているのはどれか。"
            GoTo L0
        End If

        If mm = 1098039 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->液の温度を50℃に温める"
            ww(1) = "<! 2 On ->カテーテルを6cm挿入する"
            ww(2) = "<! 3 Off ->液を10秒かけて注入する"
            ww(3) = "<! 4 Off ->注入後1分待ち排便を促す"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 39 $Kot 2 $am ->"
            m(1) = "<! 0 ->成人のディスポーザブル120mlグリセリン浣腸で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098040 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->Ⅰ度"
            ww(1) = "<! 2 On ->Ⅱ度"
            ww(2) = "<! 3 Off ->Ⅲ度"
            ww(3) = "<! 4 Off ->Ⅳ度"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 40 $Kot 2 $am ->"
            ' The "$i" and "$i0" tags are copied into the page unchanged. Only "$oi" and "@" are
            ' replaced when the page is built.
            m(1) = "<! 0 $i ->仙骨部の褥瘡の写真を別に示す。"
            ' m(2) continues the question begun in m(1). Each is written as its own indented line
            ' with its own <BR>, so the page shows two separate lines.
            m(2) = "<! 0 $i0 ->深達度（米国褥瘡諮問委員会NPUAPの分類）はどれか。"
            GoTo L0
        End If

        If mm = 1098041 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->刺入部位の2cm上に駆血帯を締める"
            ww(1) = "<! 2 Off ->刺入部位の外側から中心に向かって消毒する"
            ww(2) = "<! 3 On ->駆血帯を締めてから2分以内に採血する"
            ww(3) = "<! 4 Off ->採血針を抜去後に駆血帯を外す"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 41 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->採血法で適切なのはどれか"
            GoTo L0
        End If

        If mm = 1098042 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->胸腔穿刺―――――腹臥位"
            ww(1) = "<! 2 On ->腹腔穿刺―――――半坐位"
            ww(2) = "<! 3 Off ->腰椎穿刺―――――仰臥位"
            ww(3) = "<! 4 Off ->骨髄穿刺―――――砕石位"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 42 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->穿刺と体位の組合せで正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098043 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->生ワクチンは常温で保存する"
            ww(1) = "<! 2 Off ->麻薬注射液の残量は直ちに廃棄する"
            ww(2) = "<! 3 Off ->用時溶解の薬剤は溶解後冷凍保存する"
            ww(3) = "<! 4 On ->向精神薬は施錠できる場所に保管する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 43 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->病棟での医薬品の管理で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098044 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->トリアージ担当者はトリアージのみに専念する"
            ww(1) = "<! 2 Off ->トリアージタッグの判定を示す区分色に印を付ける"
            ww(2) = "<! 3 Off ->治療を最優先するのは黒色のトリアージタッグである"
            ww(3) = "<! 4 Off ->トリアージタッグは原則として傷病者の左手に装着する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 44 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->傷病者のトリアージで適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098045 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->看護師籍の登録"
            ww(1) = "<! 2 Off ->業務従事者届の受理"
            ww(2) = "<! 3 On ->看護師の無料職業紹介事業"
            ww(3) = "<! 4 Off ->医療施設への看護職員配置の指導"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 45 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->都道府県ナースセンターの業務はどれか。"
            GoTo L0
        End If

        If mm = 1098046 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->画一的なケアを提供する"
            ww(1) = "<! 2 Off ->ケアは看護師が中心に行う"
            ww(2) = "<! 3 Off ->最終的な意思決定は家族が行う"
            ww(3) = "<! 4 On ->個々のライフスタイルを尊重する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 46 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->在宅看護の原則で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098047 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->家族に受診を勧める"
            ww(1) = "<! 2 Off ->患者に家族の思いをそのまま伝える"
            ww(2) = "<! 3 On ->家族が負担と思う介護状況を尋ねる"
            ww(3) = "<! 4 Off ->主治医に家族への病状説明を依頼する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 47 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->介護負担感を訴える家族に対する看護師の対応で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098048 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->摘便を行う"
            ww(1) = "<! 2 Off ->自然排便を待つ"
            ww(2) = "<! 3 Off ->下剤の服用を家族に促す"
            ww(3) = "<! 4 Off ->四肢の他動運動を勧める"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 48 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->95歳の女性。長女夫婦と同居中。自力で寝返りができず、認知症も進み便意を訴えることができない。7日前におむつに少量排便したのみで、腸音は微弱で腹部膨満がみられ、直腸内に便塊を触れた。"
            ' The case description and the actual question are separate stem entries, so the page
            ' shows them as two indented lines. Merging them into m(1) would change only the
            ' layout, not the key.
            m(2) = "<! 0 $i0 ->主治医に報告後、訪問看護師が行う対応で優先されるのはどれか。"
            GoTo L0
        End If

        If mm = 1098049 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->脊髄損傷"
            ww(1) = "<! 2 Off ->クローン病"
            ww(2) = "<! 3 On ->パーキンソン病"
            ww(3) = "<! 4 Off ->ベーチェット病"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 49 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->40歳以上64歳以下の在宅療養者で介護保険のサービスを利用できるのはどれか。"
            GoTo L0
        End If

        If mm = 1098050 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->社会的地位の確立"
            ww(1) = "<! 2 On ->将来の方向性の選択"
            ww(2) = "<! 3 Off ->経済的な基盤の確立"
            ww(3) = "<! 4 Off ->これまでの生き方の見直し"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 50 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->青年期の発達課題で最も適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098051 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->PTSD"
            ww(1) = "<! 2 Off ->深部静脈血栓症"
            ww(2) = "<! 3 Off ->ネフローゼ症候群"
            ww(3) = "<! 4 On ->挫滅症候群（クラッシュ症候群）"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 51 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->35歳の男性。震度6強の地震発生36時間後、がれきの下から救出され、病院に搬入された。長時間両大腿部が圧迫されていたため、下肢に知覚・運動障害を認めたが、意識は清明で呼吸と循環動態とは安定していた。入院後、両下肢が著しく腫脹し、赤褐色尿を認め、全身状態が急速に悪化した。血液検査で血清クレアチンキナーゼ（CK）値と血清カリウム値とが急激に上昇した。"
            m(2) = "<! 0 $i0 ->最も考えられるのはどれか。"
            GoTo L0
        End If

        If mm = 1098052 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->廃用症候群の予防"
            ww(1) = "<! 2 Off ->運動習慣の形成"
            ww(2) = "<! 3 Off ->職業復帰の促進"
            ww(3) = "<! 4 Off ->食習慣の確立"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 52 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->65歳の男性。急性心筋梗塞発症後1日。"
            m(2) = "<! 0 $i0 ->急性期リハビリテーションで優先されるのはどれか。"
            GoTo L0
        End If

        If mm = 1098053 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->検査の1時間前まで飲食できる"
            ww(1) = "<! 2 Off ->検査中、会話はできる"
            ww(2) = "<! 3 Off ->検査中、義歯は装着したままで良い"
            ww(3) = "<! 4 On ->検査後、2時間は絶飲食とする"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 53 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->気管支鏡検査で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098054 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->CT"
            ww(1) = "<! 2 On ->MRI"
            ww(2) = "<! 3 Off ->超音波検査"
            ww(3) = "<! 4 Off ->骨シンチグラフィ"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 54 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->ペースメーカー装着中の患者に禁忌なのはどれか。"
            GoTo L0
        End If

        If mm = 1098055 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->低残渣の食事をとるよう心がける"
            ww(1) = "<! 2 Off ->ニトログリセリンを定期的に使用する"
            ww(2) = "<! 3 On ->動いたら休む習慣をつけるよう心がける"
            ww(3) = "<! 4 Off ->入浴は42℃くらいのお湯で肩までつかる"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 55 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->労作性狭心症の患者に対する生活指導で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098056 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->右足背動脈を触診し拍動を確認する"
            ww(1) = "<! 2 Off ->施行後24時間は絶対安静とする"
            ww(2) = "<! 3 Off ->施行当日の発熱には抗菌薬が投与される"
            ww(3) = "<! 4 Off ->鎮痛剤は肝臓への負担があるため使用できない"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 56 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->右大腿動脈からの肝動脈塞栓術施行後の対応で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098057 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->熱めの湯をかけて洗う"
            ww(1) = "<! 2 Off ->なるべく素足で過ごす"
            ww(2) = "<! 3 On ->靴ずれしない靴を選ぶ"
            ww(3) = "<! 4 Off ->爪は足趾の先端よりも短く切る"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 57 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->糖尿病末梢神経障害のため感覚障害のある患者への足病変予防法で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098058 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->眼瞼浮腫"
            ww(1) = "<! 2 Off ->眼球突出"
            ww(2) = "<! 3 Off ->心悸亢進"
            ww(3) = "<! 4 Off ->発汗過多"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 58 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->甲状腺機能低下症の身体所見はどれか。"
            GoTo L0
        End If

        If mm = 1098059 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->提供者とのABO式血液型の一致が条件である"
            ww(1) = "<! 2 Off ->手術室において全身麻酔下で移植される"
            ww(2) = "<! 3 On ->免疫抑制薬を用いる"
            ww(3) = "<! 4 Off ->骨髄生着後は感染の危険性がなくなる"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 59 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->同種骨髄移植で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098060 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->洗濯物は屋外で完全に乾燥させる"
            ww(1) = "<! 2 Off ->ほこりを吸わないよう掃除は控える"
            ww(2) = "<! 3 Off ->化学繊維素材よりも毛織物の衣類を選ぶ"
            ww(3) = "<! 4 On ->花粉飛散の前から抗アレルギー点鼻薬を使用する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 60 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->スギ花粉によるアレルギー性鼻炎患者の花粉飛散時期前後の指導で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098061 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->断端面に生じる"
            ww(1) = "<! 2 Off ->切断の反対側肢に生じる"
            ww(2) = "<! 3 On ->切断し喪失した部位に生じる"
            ww(3) = "<! 4 Off ->断端創部の治癒と同時に消失する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 61 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->一側の下肢切断術後の幻肢痛で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098062 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->ファウラー位で行う"
            ww(1) = "<! 2 Off ->全身麻酔下で行う"
            ww(2) = "<! 3 On ->無菌操作で行う"
            ww(3) = "<! 4 Off ->検査後は水分摂取を控える"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 62 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->膀胱鏡検査で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098063 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->髄膜炎"
            ww(1) = "<! 2 Off ->副鼻腔炎"
            ww(2) = "<! 3 Off ->クローン病"
            ww(3) = "<! 4 On ->流行性耳下腺炎"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 63 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->思春期以降に罹患すると男性不妊症の原因となることがあるのはどれか。"
            GoTo L0
        End If

        If mm = 1098064 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->ビタミンB6"
            ww(1) = "<! 2 Off ->硫酸マグネシウム"
            ww(2) = "<! 3 On ->ニトログリセリン"
            ww(3) = "<! 4 Off ->炭酸水素ナトリウム"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 64 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->勃起不全治療薬の併用禁忌はどれか。"
            GoTo L0
        End If

        If mm = 1098065 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->老年人口の増加率は上昇傾向にある"
            ww(1) = "<! 2 Off ->老年人口比率の変化には出生数の低下は関連しない"
            ww(2) = "<! 3 Off ->老年人口の増加の速度はスウェーデンよりも日本のほうが遅い"
            ww(3) = "<! 4 Off ->75歳以上に比べ65歳以上75歳未満の人口比率の伸びが著しい"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 65 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->我が国における過去50年間の老年人口の変化はどれか。"
            GoTo L0
        End If

        If mm = 1098066 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->T細胞数は減少する"
            ww(1) = "<! 2 Off ->胸腺組織は肥大する"
            ww(2) = "<! 3 Off ->ストレス耐性は変化しない"
            ww(3) = "<! 4 Off ->副腎皮質刺激ホルモンは低下する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 66 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->免疫機能の加齢変化で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098067 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->薬物の代謝が早まる"
            ww(1) = "<! 2 Off ->症状が定型的に現れる"
            ww(2) = "<! 3 On ->意識障害を起こしやすい"
            ww(3) = "<! 4 Off ->環境の影響を受けにくい"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 67 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->高齢者が罹患したときの特徴はどれか"
            GoTo L0
        End If

        If mm = 1098068 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->高い声で話しかける"
            ww(1) = "<! 2 On ->子音を特にはっきり発音する"
            ww(2) = "<! 3 Off ->居室には反響の強い部屋を選ぶ"
            ww(3) = "<! 4 Off ->少し離れて大きな声で話しかける"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 68 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->老年期の加齢に伴う感覚の変化に対するコミュニケーションの工夫で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098069 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->作話"
            ww(1) = "<! 2 Off ->構音障害"
            ww(2) = "<! 3 Off ->ブローカ失語"
            ww(3) = "<! 4 On ->ウェルニッケ失語"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 69 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->65歳の男性。2日前脳梗塞を発症し言語障害をきたした。「生年月日はいつですか」と尋ねたところ「はい、そうです。何だかわかりませんが、何にもどうにもいました。何かそういうあります」と明瞭な口調で答えた。運動神経麻痺はなく、統合失調症の既往はない。この障害はどれか。"
            GoTo L0
        End If

        If mm = 1098070 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->夏季に増悪する"
            ww(1) = "<! 2 On ->胸部よりも下腿に発症しやすい"
            ww(2) = "<! 3 Off ->かゆみは皮膚の湿潤時に増強する"
            ww(3) = "<! 4 Off ->植物や金属に過敏になるために生じる"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 70 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->老人性皮膚かい痒症で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098071 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->大腿四頭筋訓練を実施する"
            ww(1) = "<! 2 Off ->患側下肢を外旋位に固定する"
            ww(2) = "<! 3 Off ->下肢を間欠的に圧迫する器具を装着する"
            ww(3) = "<! 4 On ->患側下肢の母趾と第２趾間のしびれの有無を観察する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 71 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->大腿骨頸部骨折のため人工骨頭置換術を行った。"
            m(2) = "<! 0 $i0 ->術後の腓骨神経麻痺予防のための看護で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098072 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->20名の生活単位を基本とする"
            ww(1) = "<! 2 On ->家族・知人の来訪は自由である"
            ww(2) = "<! 3 Off ->市町村の措置によって入居する"
            ww(3) = "<! 4 Off ->介護保険制度における施設系サービスである"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 72 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->認知症対応型共同生活介護（認知症高齢者グループホーム）で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098073 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->独り立ちをしない"
            ww(1) = "<! 2 Off ->独り歩きをしない"
            ww(2) = "<! 3 Off ->つたい歩きをしない"
            ww(3) = "<! 4 Off ->意味のある単語を言わない"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 73 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->改訂日本版デンバー式発達スクリーニング検査を用いた12か月児の発達評価で、標準よりも遅れているのはどれか。"
            GoTo L0
        End If

        If mm = 1098074 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->鼻腔の間隔が広い"
            ww(1) = "<! 2 On ->気道の直径が小さい"
            ww(2) = "<! 3 Off ->喉頭蓋の位置が低い"
            ww(3) = "<! 4 Off ->口腔内での舌の割合が小さい"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 74 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->乳児が窒息を起こしやすい解剖学的特徴はどれか。"
            GoTo L0
        End If

        If mm = 1098075 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ' Plain numbers are valid choice text. The scan searches each whole string for "On",
            ' and digits never match it.
            ww(0) = "<! 1 Off ->15"
            ww(1) = "<! 2 On ->25"
            ww(2) = "<! 3 Off ->35"
            ww(3) = "<! 4 Off ->45"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 75 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->日本人の食事摂取基準（2005年版）で学童期の脂質エネルギー比率（％エネルギー）の目安はどれか。"
            GoTo L0
        End If

        If mm = 1098076 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->母親の一時帰宅を勧める"
            ww(1) = "<! 2 Off ->Aに保育所をしばらく休ませる"
            ww(2) = "<! 3 Off ->祖母にAの面倒をもっとよく見てもらうように勧める"
            ww(3) = "<! 4 Off ->Aの通う保育所の保育士にBの病状を話すように勧める"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 76 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->Aちゃん、4歳。妹のBが気管支炎のため母親が付き添って1週間入院している。自宅には母方の祖母が来て、Aの面倒を見ている。母親から「昨日保育所から、Aが友達を叩いて困ると連絡を受けました。Bはずいぶん元気になってきて安心していたのに」と担当看護師が相談を受けた。母親への助言で最も適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098077 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->会話を促す"
            ww(1) = "<! 2 On ->起坐位にする"
            ww(2) = "<! 3 Off ->水分摂取を促す"
            ww(3) = "<! 4 Off ->胸式呼吸を行わせる"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 77 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->喘息発作のため救急外来に来院した小学生。喘鳴が著明で、経皮的動脈血酸素飽和度（SpO2）は91％である。対応で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098078 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->症状が顕在化しやすい"
            ww(1) = "<! 2 Off ->不妊の原因となることがある"
            ww(2) = "<! 3 Off ->パートナーも治療が必要である"
            ww(3) = "<! 4 Off ->骨盤腹膜炎を発症することがある"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 78 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->女性の性器クラミジア感染症で誤っているのはどれか。"
            GoTo L0
        End If

        If mm = 1098079 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->罹患率に男女差はない"
            ww(1) = "<! 2 On ->喫煙習慣はリスク因子である"
            ww(2) = "<! 3 Off ->アルコール摂取とは無関係である"
            ww(3) = "<! 4 Off ->プロラクチン分泌の低下で骨形成が抑制される"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 79 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->骨粗鬆症で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098080 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->胎盤娩出後プロゲステロンが血中に増加し乳汁分泌が始まる"
            ww(1) = "<! 2 On ->初乳は成乳に比べ免疫グロブリンの濃度が高い"
            ww(2) = "<! 3 Off ->子宮が非妊時の大きさに戻るのは分娩後約2週間である"
            ww(3) = "<! 4 Off ->月経の発来は授乳女性で分娩後平均8週である"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 80 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->産褥期の生理的変化で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098081 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->下肢に落屑がみられる"
            ww(1) = "<! 2 Off ->授乳間隔が2時間毎である"
            ww(2) = "<! 3 Off ->本日の体重が3,000gである"
            ww(3) = "<! 4 On ->過去24時間の排尿回数が4回である"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 81 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->生後5日目の正常新生児。出生時体重3,200g。母乳のみを哺乳している。哺乳量不足を疑う情報で重要なのはどれか。"
            GoTo L0
        End If

        If mm = 1098082 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->高血糖"
            ww(1) = "<! 2 Off ->溶血性貧血"
            ww(2) = "<! 3 Off ->新生児メレナ"
            ww(3) = "<! 4 On ->高ビリルビン血症"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 82 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->正期産の低出生体重児に起こりやすいのはどれか。"
            GoTo L0
        End If

        If mm = 1098083 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->産褥熱"
            ww(1) = "<! 2 Off ->膀胱炎"
            ww(2) = "<! 3 Off ->うっ滞乳腺炎"
            ww(3) = "<! 4 Off ->マタニティーブルーズ"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 83 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->産褥5日の褥婦。体温38.5℃。乳房は緊満しているが発赤はない。子宮底臍下2横指、赤色悪露中等量、下腹部痛がみられる。排尿6回/日。排尿しずらい感じがあるが残尿感はない。「体がだるく、赤ちゃんの世話が思うようにできません」と言う。褥婦の状況で推測されるのはどれか。"
            GoTo L0
        End If

        If mm = 1098084 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->リアリティショック"
            ww(1) = "<! 2 On ->燃え尽き症候群"
            ww(2) = "<! 3 Off ->空の巣症候群"
            ww(3) = "<! 4 Off ->悲嘆反応"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 84 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->経験5年目の看護師。以前は仕事熱心で献身的にケアをしていた。仕事に忙殺される日々が続くにつれ、心身ともに疲れ果て、患者の訴えが煩わしくなり、やってもやっても報われない気持ちから仕事に行くのが嫌になっている。看護師の現在の状態はどれか。"
            GoTo L0
        End If

        If mm = 1098085 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->投影"
            ww(1) = "<! 2 Off ->逆転移"
            ww(2) = "<! 3 Off ->同一化"
            ww(3) = "<! 4 Off ->陰性転移"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 85 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->患者の父親は、飲酒と暴力とで家族に苦労をかけ亡くなった。その父親に面影が似ている担当看護師に対して不自然なほど拒否的で攻撃的になっている。患者にみられるのはどれか。"
            GoTo L0
        End If

        If mm = 1098086 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->作業への参加を患者に何度も促す"
            ww(1) = "<! 2 Off ->参加の必要性を再度査定する"
            ww(2) = "<! 3 On ->活動できない理由を患者に聞く"
            ww(3) = "<! 4 Off ->患者の自主性が出てくるまで待つ"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 86 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->無為自閉の患者に作業療法が開始された。患者はプログラムに参加するがその場にいるだけという日が続いた。対応で最も適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098087 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->うつ病"
            ww(1) = "<! 2 On ->てんかん"
            ww(2) = "<! 3 Off ->統合失調症"
            ww(3) = "<! 4 Off ->パーソナリティ障害"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 87 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->脳波検査が診断・治療に有用な疾患はどれか。"
            GoTo L0
        End If

        If mm = 1098088 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->恐怖"
            ww(1) = "<! 2 Off ->行動抑制"
            ww(2) = "<! 3 On ->自殺念慮"
            ww(3) = "<! 4 Off ->被害妄想"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 88 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->60歳の女性。関節リウマチで入院中。激しい関節痛が続き、夜も眠れず1週前から元気がなくなり、食欲も低下してきた。「病気がつらくて・・・。耐えられない。生きていてもいいことがない。いっそいなくなってしまいたい」と言い始めた。この患者の症状はどれか。"
            GoTo L0
        End If

        If mm = 1098089 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->除脳硬直"
            ww(1) = "<! 2 Off ->テタニー"
            ww(2) = "<! 3 Off ->企図振戦"
            ww(3) = "<! 4 Off ->羽ばたき振戦"
            ' This is a five-choice question. ww(4) is the last slot the answer scan reads, so "5"
            ' is the highest digit a key can contain.
            ww(4) = "<! 5 On ->ケルニッヒ徴候"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 89 $Kot 5 $am ->"
            m(1) = "<! 0 $i ->髄膜炎にみられる身体所見はどれか。"
            GoTo L0
        End If

        If mm = 1098090 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->思春期の保健対策強化"
            ww(1) = "<! 2 On ->子育てと仕事の両立支援"
            ww(2) = "<! 3 Off ->子どもの心の安らかな発達の促進"
            ww(3) = "<! 4 Off ->妊娠・出産に関する安全性と快適さの確保"
            ' ww(4) holds "Off", so it appears as a fifth list item but adds no digit. The key
            ' stays "2", from slot 1.
            ww(4) = "<! 5 Off ->小児保健医療水準を維持・向上させるための環境整備"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 90 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->「すこやか親子21」の主要課題でないのはどれか。"
            GoTo L0
        End If

        ' The third category starts here. From this id on, most blocks share their case text with
        ' neighbouring blocks and split their stem into an instruction line, a case line and a
        ' question line.
        If mm = 1098091 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->身体的虐待"
            ww(1) = "<! 2 Off ->心理的虐待"
            ww(2) = "<! 3 Off ->経済的虐待"
            ww(3) = "<! 4 On ->介護の放棄"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 91 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text is repeated word for word in the next two blocks. Each block holds
            ' its own copy, so a change here must be made in all three to keep the linked
            ' questions alike.
            m(2) = "<! 0 $i0 ->76歳女性。夜間勤務をしている51歳の長男と2人暮らし。認知症で、妄想と尿・便失禁とがみられる。長男から「トイレまで間に合わなくて便で部屋を汚して困る。お風呂も嫌がって入らない」と主治医に相談があった。主治医が要介護認定の申請を勧め、要介護1と認定された。週1回の訪問看護が開始された。"
            ' The question part sits in m(3), after the shared case in m(2). The stem loop prints
            ' m(1), m(2) and m(3), then stops at m(4).
            m(3) = "<! 0 $i0 ->訪問すると、部屋には尿臭がし、廊下の壁には排泄物がところどころ付着していた。女性は歩行が可能で丁寧に挨拶をしたが、その後看護師に食べ物を持っていないかと聞いてきた。長男は「便で家の中を汚すので、あまり食べさせていない。ここ数か月入浴もしていない」と言う。この段階で疑われるのはどれか。"
            GoTo L0
        End If

        If mm = 1098092 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->「病気だから我慢しましょう」"
            ww(1) = "<! 2 On ->「何があったのか話してくれますか」"
            ww(2) = "<! 3 Off ->「たたくのは虐待で犯罪になりますよ」"
            ww(3) = "<! 4 Off ->「二度とたたかないと約束してください」"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 92 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->76歳女性。夜間勤務をしている51歳の長男と2人暮らし。認知症で、妄想と尿・便失禁とがみられる。長男から「トイレまで間に合わなくて便で部屋を汚して困る。お風呂も嫌がって入らない」と主治医に相談があった。主治医が要介護認定の申請を勧め、要介護1と認定された。週1回の訪問看護が開始された。"
            m(3) = "<! 0 $i0 ->2回目に訪問すると、部屋の中から女性の「痛い。ごめんなさい」と言う泣き声が聞こえた。女性の顔面を"
            GoTo L0
        End If


        If mm = 1098093 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->通所介護"
            ww(1) = "<! 2 Off ->歩行器の貸与"
            ww(2) = "<! 3 Off ->配食サービス"
            ww(3) = "<! 4 Off ->訪問リハビリテーション"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 93 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->76歳女性。夜間勤務をしている51歳の長男と2人暮らし。認知症で、妄想と尿・便失禁とがみられる。長男から「トイレまで間に合わなくて便で部屋を汚して困る。お風呂も嫌がって入らない」と主治医に相談があった。主治医が要介護認定の申請を勧め、要介護1と認定された。週1回の訪問看護が開始された。"
            m(3) = "<! 0 $i0 ->しばらく安定した生活をしていたが、認知症状が悪化し日中徘徊するため、その見守りと付き添いで長男は休息をとることができなくなった。この状況で優先して活用するのはどれか。"
            GoTo L0
        End If

        If mm = 1098094 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->発熱の有無"
            ww(1) = "<! 2 On ->食欲の有無"
            ww(2) = "<! 3 Off ->肺音の異常の有無"
            ww(3) = "<! 4 Off ->経鼻チューブの固定状況"
            ww(4) = "<! 5 Off ->チューブ挿入部の皮膚の状態"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 94 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' Only m(1) and m(2) are filled here, so the page shows the instruction line and one
            ' text line. There is no separate shared case line in this block.
            m(2) = "<! 0 $i0 ->肺炎は改善し、退院後も経鼻経管栄養法によって栄養補給を行うこととなった。退院後の病状変化時の対応について母親から不安の訴えがあったため、訪問看護ステーションからの訪問看護が開始されることとなった。経鼻経管栄養法の合併症予防のため、観察する項目で優先度が低いのはどれか。"
            GoTo L0
        End If

        If mm = 1098095 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->栄養剤は50℃前後に温めて注入する"
            ww(1) = "<! 2 Off ->介護者の時間がないときは注入速度を速める"
            ww(2) = "<! 3 Off ->日中に発汗が多い場合は夜間に水分注入する"
            ww(3) = "<! 4 On ->注入を始める時刻は男児・家族の生活パターンに合わせる"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 95 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->在宅での経鼻経管栄養法の家族への指導で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098096 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->直ちに男児の入院を手配する"
            ww(1) = "<! 2 On ->ホームヘルプサービスの利用を勧める"
            ww(2) = "<! 3 Off ->母親に厳密な塩分制限を含む食事指導を行う"
            ww(3) = "<! 4 Off ->特別支援学校（養護学校）をしばらく休ませるよう勧める"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 96 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->退院後３か月が経ち、母親の付き添いで再び通学が可能となった。しかし、毎日介護と家事とを行っている母親に疲労がみられるようになった。訪問看護師が訪問すると「今朝自分の血圧を測ったら160/100mmHgだったが、大丈夫だろうか」と母親から相談があった。受診を勧めた上で次に行う対応で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098097 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->水封室の連続的気泡を観察する"
            ww(1) = "<! 2 Off ->吸引圧調節ボトル内の水は無菌的に取り扱う"
            ww(2) = "<! 3 Off ->排液ボトルは1日3回交換する"
            ww(3) = "<! 4 Off ->移動時は排液ボトルを挿入部よりも高く保つ"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 97 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' The same case text appears again in the 1098098 and 1098099 blocks, each as its own
            ' literal. The three questions differ only in m(3) and their choices.
            m(2) = "<! 0 $i0 ->23歳の男性。突然の胸痛と呼吸困難のため受診し、自然気胸と診断された。1週間安静にして様子を見ていたが改善しないため入院した。胸腔ドレーンが挿入され、水封式装置につないでドレナージが開始された。"
            m(3) = "<! 0 $i0 ->胸腔ドレナージ施行中の看護で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098098 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ' Neither "oNOr" marker contains "On", so the first scan pass finds nothing. The
            ' second pass then yields "12Or". The $Kot value in m(0) is not consulted.
            ww(0) = "<! 1 oNOr ->全身清拭"
            ww(1) = "<! 2 oNOr ->下半身はシャワー浴で上半身は清拭"
            ww(2) = "<! 3 Off ->全身シャワー浴"
            ww(3) = "<! 4 Off ->入浴"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 98 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->23歳の男性。突然の胸痛と呼吸困難のため受診し、自然気胸と診断された。1週間安静にして様子を見ていたが改善しないため入院した。胸腔ドレーンが挿入され、水封式装置につないでドレナージが開始された。"
            m(3) = "<! 0 $i0 ->患者は「しばらく風呂に入っていないので気持ちが悪い」と言った。対応で最も適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098099 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->「手術による創は小さくてすみます」"
            ww(1) = "<! 2 Off ->「今回は胸腔ドレーンは入れません」"
            ww(2) = "<! 3 Off ->「翌朝までは人工呼吸器を装着して管理します」"
            ww(3) = "<! 4 Off ->「手術後も再発する可能性が高いので注意が必要です」"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 99 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->23歳の男性。突然の胸痛と呼吸困難のため受診し、自然気胸と診断された。1週間安静にして様子を見ていたが改善しないため入院した。胸腔ドレーンが挿入され、水封式装置につないでドレナージが開始された。"
            m(3) = "<! 0 $i0 ->退院後、自然気胸の再発を繰り返したため、胸腔鏡下で手術を行うこととなった。手術前の説明で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098100 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->摂食障害"
            ww(1) = "<! 2 On ->うつ状態"
            ww(2) = "<! 3 Off ->AIDS脳症"
            ww(3) = "<! 4 Off ->ヘルペス性髄膜脳炎"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 100 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text is copied into the next two blocks. A wording change has to be
            ' repeated in each of them.
            m(2) = "<! 0 $i0 ->34歳の男性。独身。身長178cm、体重70kg。仕事で疲労が重なり、性器ヘルペスが発症したため受診し、本人の希望でHIV検査を行った結果、HIV抗体陽性であり、1週後にHIV血漿ウイルス量等の結果が出るので再受診するように説明された。性器ヘルペスには抗ウイルス薬が処方された。"
            m(3) = "<! 0 $i0 ->1週後の受診で性器ヘルペス症状は改善していた。しかし、ほとんど食事がとれず体重は3kg減少し、不眠のため全身倦怠感が強く、気力がわかず、仕事は休んでいた。日和見感染症の発症は認められなかった。これらの症状から考えられるのはどれか。"
            GoTo L0
        End If

        If mm = 1098101 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->「つらいときは内服を休んでも良いです」"
            ww(1) = "<! 2 Off ->「飲み忘れたときは翌日に3回内服しましょう」"
            ww(2) = "<! 3 Off ->「時間を気にせず1日2回内服できれば良いでしょう」"
            ww(3) = "<! 4 On ->「確実に12時間おきに内服できる時間を考えましょう」"
            ' This is a five-choice list with its marker on slot 3, so the key is "4". The scan
            ' checks ww(4) too, but it adds nothing because it holds "Off".
            ww(4) = "<! 5 Off ->「まず内服を開始してみて良い方法を考えてみましょう」"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 101 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->34歳の男性。独身。身長178cm、体重70kg。仕事で疲労が重なり、性器ヘルペスが発症したため受診し、本人の希望でHIV検査を行った結果、HIV抗体陽性であり、1週後にHIV血漿ウイルス量等の結果が出るので再受診するように説明された。性器ヘルペスには抗ウイルス薬が処方された。"
            m(3) = "<! 0 $i0 ->その後、全身倦怠感が改善し、多剤抗HIV薬の1日2回の内服が検討された。「仕事が不規則で1日2回、薬を飲めるか心配です」と看護師に話した。対応で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098102 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->「性交渉はできません」"
            ww(1) = "<! 2 On ->「性交渉のときはコンドームを正しく装着してください」"
            ww(2) = "<! 3 Off ->「パートナーに予防的に抗HIV薬を内服してもらいましょう」"
            ww(3) = "<! 4 Off ->「あなたのウイルス量が減ればパートナーへの感染の危険性はなくなります」"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 102 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->34歳の男性。独身。身長178cm、体重70kg。仕事で疲労が重なり、性器ヘルペスが発症したため受診し、本人の希望でHIV検査を行った結果、HIV抗体陽性であり、1週後にHIV血漿ウイルス量等の結果が出るので再受診するように説明された。性器ヘルペスには抗ウイルス薬が処方された。"
            m(3) = "<! 0 $i0 ->1年が経過し、多剤抗HIV薬の内服も順調で健康状態は良い。交際中のパートナーと結婚を考えていると看護師に相談があった。パートナーには患者からHIV陽性である事実は話しており、パートナーにHIVやその他の性感染症は認められない。パートナーの二次感染予防方について患者への説明で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 1098103 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->痛みがある間は歩行できないと説明する"
            ww(1) = "<! 2 Off ->歩行訓練を1日延期することを提案する"
            ww(2) = "<! 3 Off ->痛みを気にしないで歩くように説明する"
            ww(3) = "<! 4 On ->鎮痛剤を追加使用して歩行を促す"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 103 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This block starts a group of three that repeat the same case text in m(2). Only m(3)
            ' and the choices change between them.
            m(2) = "<! 0 $i0 ->48歳の男性。職場の健康診断で大腸癌が疑われ来院した。検査の結果、下部直腸に腫瘍があり、低位前方切除術が施行された。術前に自覚症状はなく、入院や手術は初めての経験であった。"
            m(3) = "<! 0 $i0 ->術後順調に経過し翌日には離床が可能となった。歩行訓練を促したが、患者は創部の痛みを訴え拒否している。術後の痛みに対しては、硬膜外チューブから持続的に鎮痛剤が投与されている。対応で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098104 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->腸炎"
            ww(1) = "<! 2 Off ->腸閉塞"
            ww(2) = "<! 3 On ->縫合不全"
            ww(3) = "<! 4 Off ->術後出血"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 104 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->48歳の男性。職場の健康診断で大腸癌が疑われ来院した。検査の結果、下部直腸に腫瘍があり、低位前方切除術が施行された。術前に自覚症状はなく、入院や手術は初めての経験であった。"
            m(3) = "<! 0 $i0 ->腹腔内に留置している閉鎖式ドレーンから褐色で悪臭のある排液が認められた。考えられる状態はどれか。"
            GoTo L0
        End If

        If mm = 1098105 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->便秘は浣腸で対処する"
            ww(1) = "<! 2 Off ->退院後1年は低残渣食とする"
            ww(2) = "<! 3 On ->腹部膨満が持続する場合は受診する"
            ww(3) = "<! 4 Off ->排便回数は術後1,2か月で落ち着く"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 105 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->48歳の男性。職場の健康診断で大腸癌が疑われ来院した。検査の結果、下部直腸に腫瘍があり、低位前方切除術が施行された。術前に自覚症状はなく、入院や手術は初めての経験であった。"
            m(3) = "<! 0 $i0 ->その後状態は安定し退院が予定された。説明内容で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098106 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->顔面に著明な浮腫"
            ww(1) = "<! 2 Off ->粗い断続性副雑音（水泡音）"
            ww(2) = "<! 3 On ->高調性連続性複雑音（笛様音）"
            ww(3) = "<! 4 Off ->胸郭の前後径と左右径とがほぼ等しい"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 106 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text is shared, as separate copies, with the 1098107 and 1098108 blocks.
            m(2) = "<! 0 $i0 ->85歳の女性。6年前にアルツハイマー型認知症と診断され、自宅で生活していた。呼吸器疾患の既往はない。4日前から発熱し肺炎と診断され入院した。"
            m(3) = "<! 0 $i0 ->入院時の所見で最も可能性が高いのはどれか。"
            GoTo L0
        End If

        If mm = 1098107 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->腹圧性尿失禁"
            ww(1) = "<! 2 Off ->切迫性尿失禁"
            ww(2) = "<! 3 Off ->溢流性尿失禁"
            ww(3) = "<! 4 On ->機能性尿失禁"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 107 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->85歳の女性。6年前にアルツハイマー型認知症と診断され、自宅で生活していた。呼吸器疾患の既往はない。4日前から発熱し肺炎と診断され入院した。"
            m(3) = "<! 0 $i0 ->入院後抗菌薬の点滴静脈内注射によって速やかに解熱した。その後、行動範囲も拡大したが、廊下で失禁していることが数回あった。トイレまでは誘導すればスムーズに排尿があり尿量は確保されている。尿失禁のタイプで最も考えられるのはどれか。"
            GoTo L0
        End If

        If mm = 1098108 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->「ベッドに戻りましょう」と説得する"
            ww(1) = "<! 2 Off ->「転んだら危ないですよ」と車椅子に誘導する"
            ww(2) = "<! 3 On ->「しばらく歩きましょう」と一緒に周囲を歩く"
            ww(3) = "<! 4 Off ->「肺炎のため入院中でまだ帰宅できません」と説明する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 108 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->85歳の女性。6年前にアルツハイマー型認知症と診断され、自宅で生活していた。呼吸器疾患の既往はない。4日前から発熱し肺炎と診断され入院した。"
            m(3) = "<! 0 $i0 ->入院10日。夕方、患者はエレベーターの前に立っているところを発見された。どこに行きたいか尋ねると「帰らさせていただきます。お世話になりました」という返事があった。対応で最も適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098109 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->便の観察のため排泄物を看護師に見せる"
            ww(1) = "<! 2 Off ->プライバシー保護のため入浴は1人で行う"
            ww(2) = "<! 3 Off ->体力をつけるため好きなものは何を食べてもよい"
            ww(3) = "<! 4 Off ->入院生活に早く慣れるため病院内はどこに行ってもよい"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 109 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text also appears in the next two blocks. Each question builds its own
            ' page, so nothing links the copies at run time.
            m(2) = "<! 0 $i0 ->11歳の男児。両親との3人家族。マラソン大会の2週後から倦怠感と膝関節の痛みとを訴え来院した。血液検査の結果、白血球200,000/μl、Hb5.0g/dl、血小板3万/μlで、精査を目的として緊急入院した。"
            m(3) = "<! 0 $i0 ->検査の結果、急性リンパ性白血病と診断された。入院後の児への説明で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098110 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->成長痛"
            ww(1) = "<! 2 Off ->筋肉痛"
            ww(2) = "<! 3 Off ->膝関節の炎症"
            ww(3) = "<! 4 On ->白血病細胞の増殖による骨の痛み"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 110 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->11歳の男児。両親との3人家族。マラソン大会の2週後から倦怠感と膝関節の痛みとを訴え来院した。血液検査の結果、白血球200,000/μl、Hb5.0g/dl、血小板3万/μlで、精査を目的として緊急入院した。"
            m(3) = "<! 0 $i0 ->児は膝関節の痛みを常に訴えている。膝関節の腫脹と発赤とは認められない。膝関節の痛みの原因で最も考えられるのはどれか。"
            GoTo L0
        End If

        If mm = 1098111 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->院内学級へ歩いて行く"
            ww(1) = "<! 2 Off ->院内学級へ車椅子で移動する"
            ww(2) = "<! 3 Off ->ベッドに座って受ける"
            ww(3) = "<! 4 On ->ベッドに臥床したまま受ける"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 111 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->11歳の男児。両親との3人家族。マラソン大会の2週後から倦怠感と膝関節の痛みとを訴え来院した。血液検査の結果、白血球200,000/μl、Hb5.0g/dl、血小板3万/μlで、精査を目的として緊急入院した。"
            m(3) = "<! 0 $i0 ->入院予定期間が1年となることから、特別支援学校（養護学校）に転校し院内学級で授業を受けることとなった。寛解導入療法によって寛解に入り、順調に治療が行われていた。抗癌薬の髄腔内注射を行った30分後、授業開始の時間となった。嘔気と嘔吐とはなく、バイタルサインも安定している。児は授業を受けることを希望している。授業を受ける方法で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098112 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->塩分"
            ww(1) = "<! 2 Off ->糖質"
            ww(2) = "<! 3 Off ->脂質"
            ww(3) = "<! 4 Off ->蛋白質"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 112 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text is repeated in the 1098113 and 1098114 blocks. A number changed here
            ' would not change in those copies.
            m(2) = "<! 0 $i0 ->4歳の男児。3、4日前から活気がなく、眼瞼と下腿の浮腫に母親が気付き来院した。血液検査の結果、総蛋白3.7g/dl、アルブミン2.1g/dl、総コレステロール365mg/dl、尿蛋白3.5g/日で、ネフローゼ症候群と診断され入院した。入院時、体重18.0kg。尿量300ml/日、尿素窒素12mg/dl。"
            m(3) = "<! 0 $i0 ->入院時の食事で制限するのはどれか。"
            GoTo L0
        End If

        If mm = 1098113 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->徐脈"
            ww(1) = "<! 2 On ->不穏状態"
            ww(2) = "<! 3 Off ->顔面紅潮"
            ww(3) = "<! 4 Off ->血圧上昇"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 113 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->4歳の男児。3、4日前から活気がなく、眼瞼と下腿の浮腫に母親が気付き来院した。血液検査の結果、総蛋白3.7g/dl、アルブミン2.1g/dl、総コレステロール365mg/dl、尿蛋白3.5g/日で、ネフローゼ症候群と診断され入院した。入院時、体重18.0kg。尿量300ml/日、尿素窒素12mg/dl。"
            m(3) = "<! 0 $i0 ->入院6時間が経過した。排尿がみられないため下腹部超音波検査を実施したところ、膀胱内に尿はほとんど認められない。この時点で注意すべき徴候はどれか。"
            GoTo L0
        End If

        If mm = 1098114 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->内服中は再発しない"
            ww(1) = "<! 2 On ->人ごみには行かない"
            ww(2) = "<! 3 Off ->運動をしてはいけない"
            ww(3) = "<! 4 Off ->予防接種の制限はない"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 114 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->4歳の男児。3、4日前から活気がなく、眼瞼と下腿の浮腫に母親が気付き来院した。血液検査の結果、総蛋白3.7g/dl、アルブミン2.1g/dl、総コレステロール365mg/dl、尿蛋白3.5g/日で、ネフローゼ症候群と診断され入院した。入院時、体重18.0kg。尿量300ml/日、尿素窒素12mg/dl。"
            m(3) = "<! 0 $i0 ->男児は尿蛋白（―）となり、その後の経過は順調でプレドニゾロン15mg/日の退院時処方を受け、退院することとなった。退院に向けた説明で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098115 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->啼泣を増強させる"
            ww(1) = "<! 2 Off ->体温低下を防止する"
            ww(2) = "<! 3 Off ->母子の絆形成を促進する"
            ww(3) = "<! 4 Off ->母親由来の正常細菌叢の定着を促進する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 115 $Kot 1 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text is copied into the next two blocks. Each of the three blocks carries
            ' the full string.
            m(2) = "<! 0 $i0 ->在胎40週5日で出生した新生児。出生時体重2,900g。アプガースコア1分後9点。5分後10点であった。分娩所要時間12時間30分、分娩時出血量は280g。母親は母乳育児を希望している。"
            m(3) = "<! 0 $i0 ->母親の希望で、出生直後に新生児を母親の胸に直接抱かせた。このときの新生児への効果でないのはどれか。"
            GoTo L0
        End If

        If mm = 1098116 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->腹臥位にする"
            ww(1) = "<! 2 On ->排気を十分行う"
            ww(2) = "<! 3 Off ->糖水を追加する"
            ww(3) = "<! 4 Off ->人工乳を追加する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 116 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->在胎40週5日で出生した新生児。出生時体重2,900g。アプガースコア1分後9点。5分後10点であった。分娩所要時間12時間30分、分娩時出血量は280g。母親は母乳育児を希望している。"
            m(3) = "<! 0 $i0 ->出生後から母子同室となり、生後6時間から授乳を開始した。哺乳後、臥床させると淡黄色の水様性のものを少量嘔吐した。新生児への処置で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098117 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->光線療法を行う。"
            ww(1) = "<! 2 Off ->母子異室にする"
            ww(2) = "<! 3 On ->母乳哺育を継続する"
            ww(3) = "<! 4 Off ->バイタルサインの観察回数を増やす"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 117 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->在胎40週5日で出生した新生児。出生時体重2,900g。アプガースコア1分後9点。5分後10点であった。分娩所要時間12時間30分、分娩時出血量は280g。母親は母乳育児を希望している。"
            m(3) = "<! 0 $i0 ->生後5日。体重2,850g。体温37.2℃、呼吸数38/分、心拍数126/分。皮膚はやや黄色を呈し、総ビリルビン15mg/dl。哺乳力は良好である。対応で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098118 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->積極的に頓用の服用を促す"
            ww(1) = "<! 2 On ->不安の背景について患者と話し合う"
            ww(2) = "<! 3 Off ->何が不安なのか言語化するように求める"
            ww(3) = "<! 4 Off ->過剰な関わりを求めていると判断して関わらない"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 118 $Kot 2 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text is repeated in the 1098119 and 1098120 blocks, each holding its own
            ' literal.
            m(2) = "<! 0 $i0 ->39歳の男性。統合失調症。発症から20年が経過している。単身生活をしているが、以前から言語化が苦手で対人関係に疲れ、不安焦燥感が強くなると過飲食となり、生活に困難をきたすほど飲食代がかさみ入退院を繰り返す傾向があった。今回も同様の状態となったため患者本人の希望で開放病棟に入院した。"
            m(3) = "<! 0 $i0 ->入院後、昼夜に限らず不安に対する訴えが多い。なぜ不安なのかと聞いても「不安なんです」と言って、たびたび頓用の抗不安薬を希望し服用している。患者の表情や口調からは不安な感じは受けない。勤務している複数のスタッフに同じ訴えを繰り返している。対応で最も適切なのはどれか。"
            GoTo L0
        End If

        If mm = 1098119 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->飲水をやめるように話す"
            ww(1) = "<! 2 Off ->身体症状があれば経過を観察する"
            ww(2) = "<! 3 On ->起床時と就寝時との尿比重を計測する"
            ww(3) = "<! 4 Off ->本人の飲水用コップをナースステーションで管理する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 119 $Kot 3 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->39歳の男性。統合失調症。発症から20年が経過している。単身生活をしているが、以前から言語化が苦手で対人関係に疲れ、不安焦燥感が強くなると過飲食となり、生活に困難をきたすほど飲食代がかさみ入退院を繰り返す傾向があった。今回も同様の状態となったため患者本人の希望で開放病棟に入院した。"
            m(3) = "<! 0 $i0 ->患者は、絶えずコップを持って洗面所にいることが多い。また、自動販売機の前で清涼飲料水を飲んでい"
            GoTo L0
        End If

        If mm = 1098120 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->活動性低下"
            ww(1) = "<! 2 Off ->慢性的な便秘"
            ww(2) = "<! 3 Off ->うっ血性心不全"
            ww(3) = "<! 4 On ->常同的な過飲食"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 120 $Kot 4 $am ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->39歳の男性。統合失調症。発症から20年が経過している。単身生活をしているが、以前から言語化が苦手で対人関係に疲れ、不安焦燥感が強くなると過飲食となり、生活に困難をきたすほど飲食代がかさみ入退院を繰り返す傾向があった。今回も同様の状態となったため患者本人の希望で開放病棟に入院した。"
            m(3) = "<! 0 $i0 ->入院後2週が経過した。不安は軽減しないが夜間は良く眠れている。身体的な訴えもない。入院時身長165cm、体重80kgであったが、今朝の排泄後の体重は85kgであった。体重増加の原因はどれか。"
            GoTo L0
        End If

        ' The afternoon set starts here. Ids switch to 2098nnn, headers carry "$pm", and $mon
        ' restarts at 1, so each $mon number appears once in each set.
        If mm = 2098001 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->4kcal"
            ww(1) = "<! 2 On ->9kcal"
            ww(2) = "<! 3 Off ->14kcal"
            ww(3) = "<! 4 Off ->19kcal"
            If com = 3 Then GoTo L0
            ' This header has the same $mon number as the 1098001 header. The two never clash,
            ' because a block is chosen by mm, and the header is only text at the top of the page.
            m(0) = "<! $Da 98 $mon 1 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->脂質1gが体内で代謝されたときに生じるエネルギー量はどれか。"
            GoTo L0
        End If

        If mm = 2098002 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->1割"
            ww(1) = "<! 2 Off ->2割"
            ww(2) = "<! 3 On ->3割"
            ww(3) = "<! 4 Off ->4割"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 2 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->国民健康保険一般被保険者本人の自己負担割合はどれか。"
            GoTo L0
        End If

        If mm = 2098003 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->看護の研究"
            ww(1) = "<! 2 On ->秘密の保持"
            ww(2) = "<! 3 Off ->記録の保存"
            ww(3) = "<! 4 Off ->関係機関との連携"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 3 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->保健師助産師看護師法で規定されている看護師の業務はどれか。"
            GoTo L0
        End If

        If mm = 2098004 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->3,000g"
            ww(1) = "<! 2 Off ->2,750g"
            ww(2) = "<! 3 On ->2,500g"
            ww(3) = "<! 4 Off ->2,250g"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 4 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->低出生体重児の基準はどれか。"
            GoTo L0
        End If

        If mm = 2098005 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->視野は拡大する"
            ww(1) = "<! 2 Off ->唾液量は増加する"
            ww(2) = "<! 3 On ->皮膚感覚は低下する"
            ww(3) = "<! 4 Off ->聴力は低音域から低下する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 5 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->老年期の身体機能変化で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098006 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->260"
            ww(1) = "<! 2 On ->280"
            ww(2) = "<! 3 Off ->300"
            ww(3) = "<! 4 Off ->320"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 6 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->最終月経の初日を0日とすると分娩予定日は何日目か。"
            GoTo L0
        End If

        If mm = 2098007 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->口唇"
            ww(1) = "<! 2 Off ->耳介"
            ww(2) = "<! 3 Off ->頭皮"
            ww(3) = "<! 4 Off ->眼球"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 7 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->チアノーゼを最も観察しやすいのはどこか。"
            GoTo L0
        End If

        If mm = 2098008 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->100ml/日以下"
            ww(1) = "<! 2 Off ->200ml/日以下"
            ww(2) = "<! 3 Off ->300ml/日以下"
            ww(3) = "<! 4 On ->400ml/日以下"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 8 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->成人の乏尿の基準はどれか。"
            GoTo L0
        End If

        If mm = 2098009 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->麻疹"
            ww(1) = "<! 2 Off ->インフルエンザ"
            ww(2) = "<! 3 Off ->マイコプラズマ肺炎"
            ww(3) = "<! 4 On ->ニューモシスチス肺炎"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 9 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->日和見感染症はどれか。"
            GoTo L0
        End If

        If mm = 2098010 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->皮内"
            ww(1) = "<! 2 On ->皮下"
            ww(2) = "<! 3 Off ->筋肉内"
            ww(3) = "<! 4 Off ->静脈内"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 10 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->インスリン自己注射の投与経路はどれか。"
            GoTo L0
        End If

        If mm = 2098011 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->直腸"
            ww(1) = "<! 2 Off ->口腔"
            ww(2) = "<! 3 Off ->腋窩"
            ww(3) = "<! 4 Off ->頸部皮膚"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 11 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->体温測定部位で外部環境に最も影響されにくいのはどれか。"
            GoTo L0
        End If

        If mm = 2098012 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->1～3cm"
            ww(1) = "<! 2 On ->4～6cm"
            ww(2) = "<! 3 Off ->7～10cm"
            ww(3) = "<! 4 Off ->11～14cm"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 12 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->成人女性に導尿を行う際のカテーテル挿入の長さはどれか。"
            GoTo L0
        End If

        If mm = 2098013 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->爪"
            ww(1) = "<! 2 Off ->頭髪"
            ww(2) = "<! 3 On ->血液"
            ww(3) = "<! 4 Off ->傷のない皮膚"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 13 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->スタンダードプリコーションで感染源とされるのはどれか。"
            GoTo L0
        End If

        If mm = 2098014 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->食事中"
            ww(1) = "<! 2 Off ->食後30分"
            ww(2) = "<! 3 Off ->食前30分"
            ww(3) = "<! 4 On ->食後120分"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 14 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->服薬の指示で食間はどれか。"
            GoTo L0
        End If

        If mm = 2098015 Then
            w2 = "必修問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->止血"
            ww(1) = "<! 2 On ->徐細動"
            ww(2) = "<! 3 Off ->気道確保"
            ww(3) = "<! 4 Off ->静脈確保"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 15 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->AEDの機能はどれか。"
            GoTo L0
        End If

        If mm = 2098016 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->腹膜"
            ww(1) = "<! 2 Off ->結膜"
            ww(2) = "<! 3 Off ->髄膜"
            ww(3) = "<! 4 Off ->滑膜"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 16 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->漿膜はどれか。"
            GoTo L0
        End If

        If mm = 2098017 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->接触皮膚炎"
            ww(1) = "<! 2 Off ->血液型不適合輸血"
            ww(2) = "<! 3 Off ->全身性エリテマトーデス"
            ww(3) = "<! 4 On ->アナフィラキシーショック"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 17 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->抗原がIgEと結合するのはどれか。"
            GoTo L0
        End If

        If mm = 2098018 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->リンパ管には弁がない"
            ww(1) = "<! 2 Off ->胸管は鎖骨下動脈に注ぐ"
            ww(2) = "<! 3 On ->吸収された脂肪の輸送に関与する"
            ww(3) = "<! 4 Off ->リンパの流れは動脈と同方向である"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 18 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->リンパ系で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098019 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->立毛筋"
            ww(1) = "<! 2 Off ->瞳孔散大筋"
            ww(2) = "<! 3 Off ->膀胱括約筋"
            ww(3) = "<! 4 On ->気管支平滑筋"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 19 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->交感神経系の緊張で弛緩するのはどれか。"
            GoTo L0
        End If

        If mm = 2098020 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->0度"
            ww(1) = "<! 2 Off ->45度"
            ww(2) = "<! 3 Off ->60度"
            ww(3) = "<! 4 Off ->90度"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 20 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->各関節の基本肢位を表すのはどれか。"
            GoTo L0
        End If

        If mm = 2098021 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->温熱環境"
            ww(1) = "<! 2 Off ->胃壁の伸展"
            ww(2) = "<! 3 Off ->レプチンの分泌"
            ww(3) = "<! 4 On ->血中遊離脂肪酸の上昇"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 21 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->食欲を促進するのはどれか。"
            GoTo L0
        End If

        If mm = 2098022 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->ヨード造影剤――――――――――――アナフィラキシーショック"
            ww(1) = "<! 2 On ->セフェム系抗菌剤――――――――――髄膜炎"
            ww(2) = "<! 3 Off ->副腎皮質ステロイド―――――――――消化性潰瘍"
            ww(3) = "<! 4 Off ->アミノグリコシド系抗菌薬――――――聴神経障害"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 22 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->薬剤とその副作用の組合せで誤っているのはどれか。"
            GoTo L0
        End If

        If mm = 2098023 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->帯状疱疹―――――――聴力低下"
            ww(1) = "<! 2 Off ->慢性中耳炎――――――臭覚低下"
            ww(2) = "<! 3 On ->下垂体腫瘍――――――両耳側半盲"
            ww(3) = "<! 4 Off ->重症筋無力症―――――味覚障害"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 23 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->疾患と症状の組合せで正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098024 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->悪性貧血――――――――――――――――ビタミンB6低値"
            ww(1) = "<! 2 Off ->ホジキン病―――――――――――――――ラングハンス巨細胞"
            ww(2) = "<! 3 On ->慢性骨髄性白血病――――――――――――フィラデルフィア染色体"
            ww(3) = "<! 4 Off ->播種性血管内凝固症候群（DIC）―――――プロトロンビン時間短縮"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 24 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->疾患と所見の組合せで正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098025 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->前立腺肥大症"
            ww(1) = "<! 2 On ->急性心筋梗塞"
            ww(2) = "<! 3 Off ->急性尿細管壊死"
            ww(3) = "<! 4 Off ->急性糸球体腎炎"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 25 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->腎前性腎不全が起こるのはどれか。"
            GoTo L0
        End If

        If mm = 2098026 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->乳癌"
            ww(1) = "<! 2 On ->絨毛癌"
            ww(2) = "<! 3 Off ->卵巣癌"
            ww(3) = "<! 4 Off ->子宮頸癌"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 26 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->胞状奇胎後に発生しやすいのはどれか。"
            GoTo L0
        End If

        If mm = 2098027 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->物資"
            ww(1) = "<! 2 Off ->愛情"
            ww(2) = "<! 3 Off ->情報"
            ww(3) = "<! 4 Off ->肯定"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 27 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->ソーシャルサポートで道具的（手段的）サポートはどれか。"
            GoTo L0
        End If

        If mm = 2098028 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->被用保険である"
            ww(1) = "<! 2 Off ->保険者は国である"
            ww(2) = "<! 3 On ->高額療養費制度がある"
            ww(3) = "<! 4 Off ->財源は保険料のみである"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 28 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->国民健康保険で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098029 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->BCG"
            ww(1) = "<! 2 Off ->ポリオ"
            ww(2) = "<! 3 Off ->三種混合（DPT）"
            ww(3) = "<! 4 Off ->麻疹風疹混合（MR）"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 29 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->予防接種法で1回のみの接種とされているのはどれか。"
            GoTo L0
        End If

        If mm = 2098030 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->朝食の欠食率は20歳代が最も高い"
            ww(1) = "<! 2 Off ->1人1日あたりの食塩摂取量は8gである"
            ww(2) = "<! 3 Off ->運動習慣のある者の割合は40歳代が最も高い"
            ww(3) = "<! 4 Off ->メタボリックシンドローム（内臓脂肪症候群）が強く疑われる者の割合は30歳代が最も高い"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 30 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->平成17年国民健康・栄養調査の結果で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098031 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->健康診断"
            ww(1) = "<! 2 On ->休憩時間"
            ww(2) = "<! 3 Off ->産業医の選任"
            ww(3) = "<! 4 Off ->雇用保険事業"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 31 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->労働基準法で規定されているのはどれか。"
            GoTo L0
        End If

        If mm = 2098032 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->看護師長の許可を得てから話すと伝える"
            ww(1) = "<! 2 Off ->お見舞いに来たときに話すと伝える"
            ww(2) = "<! 3 Off ->虫垂炎なので心配ないと伝える"
            ww(3) = "<! 4 On ->話すことはできないと伝える"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 32 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->A看護師の勤務する病棟に高校時代の同級生Bが腹痛で入院し虫垂炎と診断された。心配した同級生Cから病棟に電話があり、容態を尋ねられた。A看護師の対応で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098033 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->看護者の身体を道具として用いる"
            ww(1) = "<! 2 Off ->対象者との非意図的な接触である"
            ww(2) = "<! 3 Off ->感情よりも認知に作用しやすい"
            ww(3) = "<! 4 Off ->身体的な安楽を図る効果はない"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 33 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->タッチングで正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098034 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->トレンデレンブルグ体位"
            ww(1) = "<! 2 Off ->セミファウラー位"
            ww(2) = "<! 3 On ->背面開放坐位"
            ww(3) = "<! 4 Off ->腹臥位"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 34 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->中脳の姿勢反射を最も刺激する体位はどれか。"
            GoTo L0
        End If

        If mm = 2098035 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->反動形成"
            ww(1) = "<! 2 Off ->置き換え"
            ww(2) = "<! 3 On ->合理化"
            ww(3) = "<! 4 Off ->退行"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 35 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->食事制限を守れない患者が「食べ過ぎたのは友人が夕食に誘ったからだ」と考える防衛機制はどれか。"
            GoTo L0
        End If

        If mm = 2098036 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->挿入時はファウラー位にする"
            ww(1) = "<! 2 Off ->咽頭部よりも先へ挿入する際は頸部後屈位にする"
            ww(2) = "<! 3 Off ->嚥下運動よりも速い速度で挿入する"
            ww(3) = "<! 4 Off ->胃内への挿入を少量の栄養物を注入して確認する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 36 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->経管栄養法における経鼻チューブ挿入で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098037 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->温熱作用"
            ww(1) = "<! 2 Off ->浮力作用"
            ww(2) = "<! 3 On ->圧反射作用"
            ww(3) = "<! 4 Off ->静水圧作用"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 37 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->入浴の作用でないのはどれか。"
            GoTo L0
        End If

        If mm = 2098038 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ' Afternoon ids (2098xxx) use the same picture layout, with file names taken from the
            ' "098PM" set.
            ww(0) = "<! 1 On $zu -><IMG SRC=@$oi\098\098PM038_0.jpg@ align=@center@ >  "
            ' Only slot 0 carries "On" in this picture set, so the key is "1". The numbered layout
            ' still labels that first image "1." from Mid("12345", 1, 1).
            ww(1) = "<! 2 Off $zu -><IMG SRC=@$oi\098\098PM038_1.jpg@ align=@center@ >  "
            ww(2) = "<! 3 Off $zu -><IMG SRC=@$oi\098\098PM038_2.jpg@ align=@center@ >  "
            ww(3) = "<! 4 Off $zu -><IMG SRC=@$oi\098\098PM038_3.jpg@ align=@center@ >  "
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 38 $Kot 1 $pm ->"
            ' The stem refers to a figure, but the figure is the set of choice images. No stem
            ' picture is set, so m(2) stays empty and the stem ends after one line.
            m(1) = "<! 0 $i ->左片麻痺患者のベッドサイドにポータブルトイレを置く位置を図に示す。適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098039 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->検査前24時間は絶飲食である"
            ww(1) = "<! 2 Off ->発泡剤によるげっぷは我慢しない"
            ww(2) = "<! 3 On ->検査後は下剤を服用する"
            ww(3) = "<! 4 Off ->検査後の白色の排便は異常である"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 39 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->上部消化管造影を受ける患者への説明で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098040 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->鼻カニューレ"
            ww(1) = "<! 2 Off ->単純酸素マスク"
            ww(2) = "<! 3 Off ->ベンチュリーマスク"
            ww(3) = "<! 4 On ->リザーバー付酸素マスク"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 40 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->酸素吸入濃度50～98％に最も適した器具はどれか。"
            GoTo L0
        End If

        If mm = 2098041 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->約40滴"
            ww(1) = "<! 2 Off ->約60滴"
            ww(2) = "<! 3 On ->約80滴"
            ww(3) = "<! 4 Off ->約100滴"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 41 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->500mlの輸液を2時間で行う指示が出された。1ml約20滴の輸液セットを用いた場合の1分当たりの滴下数はどれか。"
            GoTo L0
        End If

        If mm = 2098042 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->反省"
            ww(1) = "<! 2 Off ->謝罪"
            ww(2) = "<! 3 Off ->責任追及"
            ww(3) = "<! 4 On ->原因究明"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 42 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->インシデント（ヒヤリ・ハット）報告の目的はどれか。"
            GoTo L0
        End If

        If mm = 2098043 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->経済的な状況"
            ww(1) = "<! 2 Off ->近隣との関係"
            ww(2) = "<! 3 Off ->地域の在宅サービス"
            ww(3) = "<! 4 On ->入院前の日常生活動作"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 43 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->病棟看護師が入院初期に高齢者の退院計画を立てる際、最も重要な患者情報はどれか。"
            GoTo L0
        End If

        If mm = 2098044 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->利用者や家族が参加する"
            ww(1) = "<! 2 Off ->区分支給限度額を優先する"
            ww(2) = "<! 3 Off ->介護サービス事業者が作成する"
            ww(3) = "<! 4 Off ->作成後に医師への報告が義務付けられている"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 44 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->介護保険におけるケアプラン作成で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098045 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->ミルキングは看護師の訪問時に行う"
            ww(1) = "<! 2 On ->自宅の浴槽で入浴できることを伝える"
            ww(2) = "<! 3 Off ->歩行時は蓄尿袋をカテーテルよりも高くする"
            ww(3) = "<! 4 Off ->カテーテルの抜去を防止するため安静を促す"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 45 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->76歳の男性。前立腺肥大症による尿閉を繰り返したため、膀胱留置カテーテルを挿入することとなった。介助によって歩行可能で、認知症の症状はみられない。訪問看護師が行う本人と家族への指導で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098046 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->再生不良性貧血"
            ww(1) = "<! 2 Off ->食道アカラシア"
            ww(2) = "<! 3 Off ->サルコイドーシス"
            ww(3) = "<! 4 On ->睡眠相後退症候群"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 46 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->不規則交替勤務者に起こりやすいのはどれか。"
            GoTo L0
        End If

        If mm = 2098047 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->色素沈着"
            ww(1) = "<! 2 Off ->尿量減少"
            ww(2) = "<! 3 On ->感染徴候"
            ww(3) = "<! 4 Off ->出血傾向"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 47 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->非小細胞肺癌で化学療法を初めて受けた患者。治療開始10日目の血液データは、赤血球300万/μl、Hb11.8g/dl、白血球1,000/μl、血小板12万/μl、クレアチニン1.0mg/dlであった。この時期に最も注意して観察するのはどれか。"
            GoTo L0
        End If

        If mm = 2098048 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->睡眠導入薬の内服"
            ww(1) = "<! 2 On ->塩酸モルヒネ水の内服"
            ww(2) = "<! 3 Off ->ペンタゾシンの筋肉内注射"
            ww(3) = "<! 4 Off ->21時の硫酸モルヒネ徐放錠を早めに内服"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 48 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->癌性疼痛で硫酸モルヒネ徐放錠を1日2回（9時、21時）内服している患者が19時に痛みを訴えた。このときの対応で最も適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098049 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->プレドニゾロンの内服を中止して2,3日様子をみる"
            ww(1) = "<! 2 Off ->外出時に必ずサングラスをかけ強い光線を避ける"
            ww(2) = "<! 3 Off ->鎮痛薬を内服する"
            ww(3) = "<! 4 On ->眼圧を測定する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 49 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->突発性間質性肺炎の患者。毎日プレドニゾロンを30mg内服している。外来受診時に「この数日、目が少し痛いような気がして軽い頭痛もする。薬の副作用なのだろうか」と話した。視力の変化や眼瞼および眼球結膜に充血を認めない。対応で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098050 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->スワンガンツカテーテル―――――胸水の吸引"
            ww(1) = "<! 2 On ->心嚢ドレーン――――――――――心タンポナーデの予防"
            ww(2) = "<! 3 Off ->直腸温モニター―――――――――術後イレウスの予防"
            ww(3) = "<! 4 Off ->パルスオキシメータ―――――――不整脈の監視"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 50 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->開心術後の装着機器とその目的の組合せで正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098051 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->嚥下第３期を評価する"
            ww(1) = "<! 2 Off ->100mlの白湯を飲みほすのに要する時間を測定する"
            ww(2) = "<! 3 On ->むせずに飲水できた場合には誤嚥はない"
            ww(3) = "<! 4 Off ->口角からの流出の有無を観察する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 51 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->嚥下障害を評価する水飲みテストで正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098052 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->経口血糖降下薬で治療する"
            ww(1) = "<! 2 Off ->やせ型よりも肥満型に多い"
            ww(2) = "<! 3 Off ->2型糖尿病よりも有病率が高い"
            ww(3) = "<! 4 On ->高度のインスリン分泌障害がある"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 52 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->1型糖尿病で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098053 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->アルコールの摂取制限をする"
            ww(1) = "<! 2 Off ->短時間の激しい運動を奨励する"
            ww(2) = "<! 3 Off ->尿量の目標は1L/日以下とする"
            ww(3) = "<! 4 Off ->発作時は尿酸生成抑制薬の服用を促す"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 53 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->55歳の男性。痛風で加療中である。仕事上の付き合いで飲酒を伴う外食の機会が多い。指導で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098054 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->浮腫、乏尿および高血圧がある場合は脂質を制限する"
            ww(1) = "<! 2 Off ->慢性腎不全の代償性多尿期ではナトリウム制限はしない"
            ww(2) = "<! 3 Off ->血中の尿素窒素値が上昇している場合はカルシウムを制限する"
            ww(3) = "<! 4 On ->急性腎不全の乏尿期の水分摂取量は前日の尿量＋500ml以内とする"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 54 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->腎臓疾患患者の食事療法で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098055 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->「紫外線を避けましょう」"
            ww(1) = "<! 2 Off ->「妊娠は問題ありません」"
            ww(2) = "<! 3 Off ->「摂取エネルギー量を制限しましょう」"
            ww(3) = "<! 4 Off ->「毎日1万歩のウォーキングを行いましょう」"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 55 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->全身性エリテマトーデスの20歳代女性に対する生活指導で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098056 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->一定の周波数で測定する"
            ww(1) = "<! 2 On ->オージオメータで検査する"
            ww(2) = "<! 3 Off ->被検者の応答に関係なく測定できる"
            ww(3) = "<! 4 Off ->気導聴力は頭蓋骨から内耳の経路を検査する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 56 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->純音聴力検査で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098057 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->上肢に限定して行う"
            ww(1) = "<! 2 On ->関節の状態も評価できる"
            ww(2) = "<! 3 Off ->評価は2段階表示で行う"
            ww(3) = "<! 4 Off ->意識レベルにかかわらず実施できる"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 57 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->徒手筋力テストで正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098058 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->跛行"
            ww(1) = "<! 2 On ->尿失禁"
            ww(2) = "<! 3 Off ->女性化乳房"
            ww(3) = "<! 4 Off ->排便回数の増加"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 58 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->前立腺癌で前立腺全摘出術後に起こりやすいのはどれか。"
            GoTo L0
        End If

        If mm = 2098059 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->排尿時に用手膀胱圧迫を行う"
            ww(1) = "<! 2 Off ->残尿があるうちは飲水を制限する"
            ww(2) = "<! 3 Off ->残尿量100mlを残尿測定中止の目安とする"
            ww(3) = "<! 4 Off ->尿意がわかるまで膀胱留置カテーテルを使用する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 59 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->広汎子宮全摘出術後の排尿障害への対応で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098060 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->ペック"
            ww(1) = "<! 2 Off ->バトラー"
            ww(2) = "<! 3 Off ->エリクソン"
            ww(3) = "<! 4 On ->ハヴィガースト"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 60 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->老年期の発達課題を「肉体的力と健康の衰退に適応すること」と表現したのは誰か。"
            GoTo L0
        End If

        If mm = 2098061 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->長期記憶から低下する"
            ww(1) = "<! 2 Off ->行動上の障害を伴うことが多い"
            ww(2) = "<! 3 Off ->物忘れがあることを自覚していない"
            ww(3) = "<! 4 On ->体験そのものではなく体験の一部を忘れる"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 61 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->老年期の加齢に伴う記憶の変化で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098062 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->成年後見制度の任意後見人は裁判所が決定する"
            ww(1) = "<! 2 Off ->認知症の診断とともに成年後見制度が適用される"
            ww(2) = "<! 3 On ->高齢者虐待を発見した者は市町村に通報する義務がある"
            ww(3) = "<! 4 Off ->虐待されている高齢者を老人短期入所施設等に入所させる法律はない"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 62 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->高齢者の権利擁護で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098063 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->就寝時刻が遅くなる"
            ww(1) = "<! 2 Off ->中途覚醒の回数は減る"
            ww(2) = "<! 3 On ->早朝覚醒をきたしやすい"
            ww(3) = "<! 4 Off ->就寝から入眠までの時間が短くなる"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 63 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->老年期の加齢に伴う睡眠の変化で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098064 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->右側に付き添って歩く"
            ww(1) = "<! 2 Off ->近視用の眼鏡を装着させない"
            ww(2) = "<! 3 Off ->歩行中は右上肢を三角巾で固定する"
            ww(3) = "<! 4 Off ->杖の長さは肘をまっすぐ伸ばせる程度にする"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 64 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->75歳の女性。2か月前に脳梗塞を発症した。右上下肢の不全麻痺があるが、上肢は肩まで挙上できる。歩行"
            GoTo L0
        End If

        If mm = 2098065 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->β遮断薬―――――――――――――消化性潰瘍"
            ww(1) = "<! 2 Off ->抗パーキンソン薬―――――――――徐脈"
            ww(2) = "<! 3 Off ->非ステロイド性抗炎症薬――――――不随意運動"
            ww(3) = "<! 4 On ->ベンゾジアゼピン系睡眠薬―――――筋弛緩作用"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 65 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->高齢者に投与される薬と副作用の組合せで正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098066 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->男性の健康状態を把握する"
            ww(1) = "<! 2 On ->グリーフケアは妻の死亡後に開始する"
            ww(2) = "<! 3 Off ->身内を亡くした人のサポートグループを紹介する"
            ww(3) = "<! 4 Off ->男性が希望すれば妻の思い出を語り合う機会を設ける"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 66 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->80歳の男性が終末期を迎えた70歳の妻を介護している。今後、必要となるグリーフケアで適切でないのはどれか。"
            GoTo L0
        End If

        If mm = 2098067 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->糖水で練る"
            ww(1) = "<! 2 Off ->ミルクに溶かす"
            ww(2) = "<! 3 Off ->離乳食に入れる"
            ww(3) = "<! 4 Off ->はちみつに混ぜる"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 67 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->８か月児に散剤を経口与薬する方法で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098068 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->自殺"
            ww(1) = "<! 2 Off ->心疾患"
            ww(2) = "<! 3 Off ->悪性新生物"
            ww(3) = "<! 4 On ->不慮の事故"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 68 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->平成17年（2005年）における我が国の10～14歳の死因の第1位はどれか。"
            GoTo L0
        End If

        If mm = 2098069 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->基本的信頼"
            ww(1) = "<! 2 On ->自律性"
            ww(2) = "<! 3 Off ->勤勉性"
            ww(3) = "<! 4 Off ->親密性"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 69 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->エリクソンによる幼児前期の発達課題はどれか。"
            GoTo L0
        End If

        If mm = 2098070 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->心理的準備を促す"
            ww(1) = "<! 2 Off ->正しい知識を提供する"
            ww(2) = "<! 3 On ->医療者の労力を軽減する"
            ww(3) = "<! 4 Off ->情緒表現の機会を与える"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 70 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->手術を受ける子どもへのプレパレーションの目的でないのはどれか。"
            GoTo L0
        End If

        If mm = 2098071 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->呼吸の有無を確認する"
            ww(1) = "<! 2 Off ->必要に応じて心臓マッサージを開始する"
            ww(2) = "<! 3 On ->水を吐かせる"
            ww(3) = "<! 4 Off ->保温をする"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 71 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->溺水して意識のない小児への救急処置で適切でないのはどれか。"
            GoTo L0
        End If

        If mm = 2098072 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->卵胞期の体温は上昇する"
            ww(1) = "<! 2 Off ->卵胞刺激ホルモン（FSH）は視床下部から分泌される"
            ww(2) = "<! 3 Off ->妊娠が成立しない場合の黄体の寿命は20日間である"
            ww(3) = "<! 4 On ->成熟卵胞に黄体化ホルモン（LH）が作用して排卵が起きる"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 72 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->性周期とホルモンについて正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098073 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->人口を抑制する"
            ww(1) = "<! 2 On ->母体の健康を守る"
            ww(2) = "<! 3 Off ->性感染症を予防する"
            ww(3) = "<! 4 Off ->避妊の知識を普及させる"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 73 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->我が国における家族計画の意義で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098074 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->ニコチンは胎盤を通過しない"
            ww(1) = "<! 2 Off ->女性ホルモンの分泌を促進する"
            ww(2) = "<! 3 Off ->20歳代の喫煙率は減少している"
            ww(3) = "<! 4 On ->妊娠中の喫煙で低出生体重児の出生率が上昇する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 74 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->女性の喫煙で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098075 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->胎盤が完成された後の時期が多い"
            ww(1) = "<! 2 Off ->妊娠12週未満に妊娠が中断した場合をいう"
            ww(2) = "<! 3 On ->切迫流産の主な症状は性器出血と下腹部痛である"
            ww(3) = "<! 4 Off ->死亡胎児と付属物の一部とが子宮内に残存するのは稽留流産である"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 75 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->流産で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098076 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->統合失調症―――――――――――ドパミン"
            ww(1) = "<! 2 Off ->アルツハイマー型認知症―――――セロトニン"
            ww(2) = "<! 3 Off ->神経症―――――――――――――アドレナリン"
            ww(3) = "<! 4 Off ->うつ病―――――――――――――アセチルコリン"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 76 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->精神疾患と神経伝達物質の組合せで関係が深いのはどれか。"
            GoTo L0
        End If

        If mm = 2098077 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->躁状態"
            ww(1) = "<! 2 Off ->不安状態"
            ww(2) = "<! 3 Off ->昏迷状態"
            ww(3) = "<! 4 On ->せん妄状態"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 77 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->80歳の男性。心不全と肺炎のため入院した。夜間に点滴静脈内注射と酸素チューブを外し「廊下に猿がいる」と言って歩き回っている。患者の状態はどれか。"
            GoTo L0
        End If

        If mm = 2098078 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->徐脈"
            ww(1) = "<! 2 Off ->便秘"
            ww(2) = "<! 3 On ->発熱"
            ww(3) = "<! 4 Off ->過飲水"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 78 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->悪性症候群の症状はどれか。"
            GoTo L0
        End If

        If mm = 2098079 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->事前に服装を指定する"
            ww(1) = "<! 2 Off ->規律的な集団行動を促す"
            ww(2) = "<! 3 Off ->患者に全員参加であると伝える"
            ww(3) = "<! 4 On ->患者と話し合いながら計画を立てる"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 79 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->精神科病院の社会復帰病棟でバス旅行を企画することとなった。対応で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098080 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->障害認定"
            ww(1) = "<! 2 Off ->要介護認定"
            ww(2) = "<! 3 Off ->生活保護認定"
            ww(3) = "<! 4 On ->障害程度区分認定"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 80 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->53歳の男性。統合失調症で入院した。退院後、ホームヘルプ（居宅介護）の利用を希望している。事前に必要なのはどれか。"
            GoTo L0
        End If

        If mm = 2098081 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->アクチン"
            ww(1) = "<! 2 Off ->ミオシン"
            ww(2) = "<! 3 Off ->ケラチン"
            ww(3) = "<! 4 On ->コラーゲン"
            ' This five-choice question has a single answer. "On" appears only in slot 3, so the
            ' key is "4", and the fifth list item adds nothing.
            ww(4) = "<! 5 Off ->グリコゲン"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 81 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->関節軟骨を構成する成分で最も多いのはどれか。"
            GoTo L0
        End If

        If mm = 2098082 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->塩化カリウム"
            ww(1) = "<! 2 Off ->テオフィリン"
            ww(2) = "<! 3 On ->アドレナリン"
            ww(3) = "<! 4 Off ->プレドニゾロン"
            ww(4) = "<! 5 Off ->硫酸マグネシウム"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 82 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->アナフィラキシーショックに対して最も即効性があるのはどれか。"
            GoTo L0
        End If

        If mm = 2098083 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->関係妄想"
            ww(1) = "<! 2 On ->罪業妄想"
            ww(2) = "<! 3 Off ->妄想気分"
            ww(3) = "<! 4 Off ->注察妄想"
            ww(4) = "<! 5 Off ->心気妄想"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 83 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->入院中のうつ病患者が「この病棟の患者が落ち着かないのは、すべて私のせいです。私は皆に迷惑をかけている悪い人間です」と訴えている。患者にみられる症状はどれか。"
            GoTo L0
        End If

        If mm = 2098084 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->肺気腫――――――――喫煙"
            ww(1) = "<! 2 Off ->大腸癌――――――――高繊維食"
            ' This second "On" makes the key two digits. The scan appends digits in slot order
            ' with no separator between them.
            ww(2) = "<! 3 On ->慢性膵炎―――――――過度の飲酒"
            ww(3) = "<! 4 Off ->胆石症――――――――食塩の過剰摂取"
            ww(4) = "<! 5 Off ->変形性関節症―――――乳製品の過剰摂取"
            If com = 3 Then GoTo L0
            ' Two slots carry "On", so the computed key is the two digits in slot order, "13".
            ' This matches the $Kot text in the header.
            m(0) = "<! $Da 98 $mon 84 $Kot 13 $pm ->"
            m(1) = "<! 0 $i ->疾患とその誘因となる生活習慣の組合せで正しいのはどれか。2つ選べ。"
            GoTo L0
        End If

        If mm = 2098085 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->口腔内"
            ww(1) = "<! 2 Off ->上気道"
            ww(2) = "<! 3 Off ->大腸内"
            ww(3) = "<! 4 Off ->膣内"
            ' With "On" in slots 0 and 4, the key becomes "15", the lowest and highest digits the
            ' scan can produce.
            ww(4) = "<! 5 On ->皮膚"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 85 $Kot 15 $pm ->"
            m(1) = "<! 0 $i ->レンサ球菌が主要な常在菌叢として存在するのはどれか。2つ選べ。"
            GoTo L0
        End If

        If mm = 2098086 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->利用回数は週3回に限られる"
            ww(1) = "<! 2 Off ->理学療法士による訪問は含まれない"
            ww(2) = "<! 3 On ->主治医の訪問看護指示書が必要である"
            ' Slots 2 and 3 both carry "On", so the key is "34". The digits come out in slot
            ' order, so the correct choices can be written in any order of lines within a block
            ' only if their slots stay fixed.
            ww(3) = "<! 4 On ->要介護認定を受けないと利用できない"
            ww(4) = "<! 5 Off ->２か所の訪問看護ステーションは利用できない"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 86 $Kot 34 $pm ->"
            m(1) = "<! 0 $i ->介護保険制度の訪問看護で正しいのはどれか。2つ選べ.。"
            GoTo L0
        End If

        If mm = 2098087 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->入院治療が原則である"
            ww(1) = "<! 2 Off ->余命の延長が目標である"
            ww(2) = "<! 3 On ->がんの診断とともに開始する"
            ww(3) = "<! 4 Off ->がんの治癒を目指した治療を優先する"
            ' Slots 2 and 4 carry the marker, giving "35". Slot 3 between them is "Off" and adds
            ' nothing.
            ww(4) = "<! 5 On ->患者と家族とのQOL向上が目標である"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 87 $Kot 35 $pm ->"
            m(1) = "<! 0 $i ->がん患者の緩和ケアで正しいのはどれか。２つ選べ。"
            GoTo L0
        End If

        If mm = 2098088 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->骨密度の低下"
            ww(1) = "<! 2 On ->筋肉量の減少"
            ' Slots 1 and 2 carry "On", so the scan appends "2" and then "3", giving the key "23".
            ww(2) = "<! 3 On ->渇中枢機能の低下"
            ww(3) = "<! 4 Off ->身体活動性の低下"
            ww(4) = "<! 5 Off ->腎臓のナトリウム保持機能の亢進"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 88 $Kot 23 $pm ->"
            m(1) = "<! 0 $i ->高齢者に脱水が起こりやすい理由はどれか。２つ選べ。"
            GoTo L0
        End If

        If mm = 2098089 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->血糖値測定"
            ww(1) = "<! 2 Off ->シックデイ対策"
            ww(2) = "<! 3 Off ->食品の単位換算"
            ' Slots 0 and 3 give the key "14". Each slot is tested separately, so any pair of
            ' slots can be combined.
            ww(3) = "<! 4 On ->インスリン注射"
            ww(4) = "<! 5 Off ->インスリン注射量の調節"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 89 $Kot 14 $pm ->"
            m(1) = "<! 0 $i ->糖尿病でインスリン療法中の小学３年生。自分でできる療養行動の目標で適切なのはどれか。２つ選べ。"
            GoTo L0
        End If

        If mm = 2098090 Then
            w2 = "一般問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->育児休業"
            ww(1) = "<! 2 Off ->介護休業"
            ww(2) = "<! 3 On ->育児時間"
            ' Neighbouring correct slots still give separate digits, so this key is "34", the same
            ' key as 2098086 but from different text.
            ww(3) = "<! 4 On ->産前産後の休業"
            ww(4) = "<! 5 Off ->出産後の健康管理に関する措置"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 90 $Kot 34 $pm ->"
            m(1) = "<! 0 $i ->勤労女性に関して労働基準法で規定しているのはどれか。２つ選べ。"
            GoTo L0
        End If

        If mm = 2098091 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->可能な限り安静を促す"
            ww(1) = "<! 2 Off ->長女との同居を勧める"
            ww(2) = "<! 3 On ->呼吸リハビリテーションを勧める"
            ww(3) = "<! 4 Off ->ポータブルトイレの使用を勧める"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 91 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text is repeated in the 2098092 and 2098093 blocks, each as its own copy.
            m(2) = "<! 0 $i0 ->70歳女性。１人暮らし。肺気腫で在宅療養をしていた。夫とは死別し、長女は隣県に住んでいる。要支援2.介護予防訪問介護を利用していた。咳・痰の症状に加え呼吸困難感が増強したために入院した。今後も自宅での療養を強く希望している。"
            m(3) = "<! 0 $i0 ->入院後、安静を保ち、酸素療法と薬物療法とで症状が軽減した。酸素流量の指示は1L/分、患者は酸素ボンベを引いて歩行可能であるが、ベッド上で臥床していることが多い。自宅での日常生活動作の不安を訴えている。病棟看護師が退院準備として支援するのはどれか。"
            GoTo L0
        End If

        If mm = 2098092 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->入浴時も酸素吸入を継続する"
            ww(1) = "<! 2 Off ->台所で火気を使用する場合は換気をする"
            ww(2) = "<! 3 Off ->呼吸困難感が増強する時は酸素流量を増やす"
            ww(3) = "<! 4 Off ->加湿器の蒸留水の補充は訪問看護師に任せる"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 92 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->70歳女性。１人暮らし。肺気腫で在宅療養をしていた。夫とは死別し、長女は隣県に住んでいる。要支援2.介護予防訪問介護を利用していた。咳・痰の症状に加え呼吸困難感が増強したために入院した。今後も自宅での療養を強く希望している。"
            m(3) = "<! 0 $i0 ->退院後は自宅でも酸素療法の継続が必要である。病棟看護師が行う在宅酸素療法の指導で正しいのはどれか。"
            GoTo L0
        End If

        If mm = 2098093 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->訪問診療"
            ww(1) = "<! 2 Off ->緊急時の対応"
            ww(2) = "<! 3 Off ->介護予防訪問介護の利用回数"
            ww(3) = "<! 4 On ->介護予防短期入所生活介護の利用時期"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 93 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->70歳女性。１人暮らし。肺気腫で在宅療養をしていた。夫とは死別し、長女は隣県に住んでいる。要支援2.介護予防訪問介護を利用していた。咳・痰の症状に加え呼吸困難感が増強したために入院した。今後も自宅での療養を強く希望している。"
            m(3) = "<! 0 $i0 ->退院にあたり、サービス担当者会議が開催されることとなった。会議で検討する内容で優先度が低いのはどれか。"
            GoTo L0
        End If

        If mm = 2098094 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->四肢の他動運動"
            ww(1) = "<! 2 Off ->両下肢の安静保持"
            ww(2) = "<! 3 On ->穿刺部位の止血確認"
            ww(3) = "<! 4 Off ->膀胱留置カテーテルの抜去"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 94 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text is shared, as separate literals, with the next two blocks. Only m(3)
            ' and the choices differ between them.
            m(2) = "<! 0 $i0 ->58歳の男性。コンピュータプログラマー。3ヶ月前から右下肢に歩行時の疼痛があり、右下肢閉塞性動脈硬化症と診断され、経皮的血管形成術の目的で入院した。"
            m(3) = "<! 0 $i0 ->右大腿動脈からカテーテルを挿入し、右外腸骨動脈閉塞部へのステント留置術が施行された。ステント留置術施行後の看護で最も重要なのはどれか。"
            GoTo L0
        End If

        If mm = 2098095 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->わかめ"
            ww(1) = "<! 2 On ->納豆"
            ww(2) = "<! 3 Off ->こんにゃく"
            ww(3) = "<! 4 Off ->グレープフルーツ"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 95 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->58歳の男性。コンピュータプログラマー。3ヶ月前から右下肢に歩行時の疼痛があり、右下肢閉塞性動脈硬化症と診断され、経皮的血管形成術の目的で入院した。"
            m(3) = "<! 0 $i0 ->術後経過は良好で抗凝固薬としてワルファリンが処方され、退院が予定された。退院後の食事で摂取を控えるのはどれか。"
            GoTo L0
        End If

        If mm = 2098096 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->週に一度は散歩をする"
            ww(1) = "<! 2 Off ->過剰に水分を取らないように注意する"
            ww(2) = "<! 3 On ->1日1回は足背動脈に触れて拍動を確認する"
            ww(3) = "<! 4 Off ->周囲に喫煙者がいても本人が禁煙すればよい"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 96 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->58歳の男性。コンピュータプログラマー。3ヶ月前から右下肢に歩行時の疼痛があり、右下肢閉塞性動脈硬化症と診断され、経皮的血管形成術の目的で入院した。"
            m(3) = "<! 0 $i0 ->退院が決まった。仕事中は長時間坐位であり、職場の同僚は喫煙者が多く分煙がなされていない。日常生活の留意点で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098097 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->「この際思い切りも大切ですよ」"
            ww(1) = "<! 2 Off ->「奥さんはもっとご主人を励ましてください」"
            ww(2) = "<! 3 Off ->「手術のことはしばらく考えないようにしましょう」"
            ww(3) = "<! 4 On ->「補助具で発声できますから前向きに捉えてみましょう」"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 97 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text appears again in the 2098098 and 2098099 blocks. Editing one copy
            ' leaves the others as they were.
            m(2) = "<! 0 $i0 ->53歳の男性。営業職の会社員。喉頭癌の診断を受けた。医師から、声帯への浸潤と両側の頸部リンパ節転移とがあり、治療法として喉頭全摘術、放射線照射および化学療法があることが説明された。翌週、妻と再度受診し治療方針を決めることとなった。"
            m(3) = "<! 0 $i0 ->患者は妻に伴われ受診し、病状から手術療法が勧められた。「手術で声が出なくなるなんて、どうしたらよいのだろう。仕事はできなくなるし」と不安そうである。妻は「夫は最近ふさぎ込み、よく眠れないようです。がんのことも、今の夫の状態も心配です」と話した。夫婦への対応で最も適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098098 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->仰臥位で頸部をまっすぐにする"
            ww(1) = "<! 2 Off ->仰臥位で頸部を前屈位にする"
            ww(2) = "<! 3 Off ->側臥位で頸部を後屈位にする"
            ww(3) = "<! 4 Off ->腹臥位で頸部を横向きに回旋する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 98 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->53歳の男性。営業職の会社員。喉頭癌の診断を受けた。医師から、声帯への浸潤と両側の頸部リンパ節転移とがあり、治療法として喉頭全摘術、放射線照射および化学療法があることが説明された。翌週、妻と再度受診し治療方針を決めることとなった。"
            m(3) = "<! 0 $i0 ->その後患者は手術に同意し、喉頭全摘術と頸部リンパ節郭清術とが行われた。手術後の集中治療室での体位と頸部の固定法で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098099 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->「汁物はストローで吸うと良いでしょう」"
            ww(1) = "<! 2 Off ->「飲み込むときに鼻をつまむと鼻への逆流が防げます」"
            ww(2) = "<! 3 Off ->「麺類は軟らかいので今までと同じように食べられます」"
            ww(3) = "<! 4 On ->「匂いがわかりにくくなるので味が異なって感じるかもしれません」"
            ' Slots 3 and 4 carry "On", so the key is "45". It is the only two-digit key here that
            ' uses the last two slots.
            ww(4) = "<! 5 On ->「飲み込みに時間がかかるので、1日6回の分割食にする必要があります」"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 99 $Kot 45 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->53歳の男性。営業職の会社員。喉頭癌の診断を受けた。医師から、声帯への浸潤と両側の頸部リンパ節転移とがあり、治療法として喉頭全摘術、放射線照射および化学療法があることが説明された。翌週、妻と再度受診し治療方針を決めることとなった。"
            m(3) = "<! 0 $i0 ->術後10日。瘻孔がないことが確認され食事が開始された。本人と妻は「気管孔が開いたままで食事することの注意点を、退院までにしっかり聞いておきたい」と話した。助言で適切なのはどれか。2つ選べ。"
            GoTo L0
        End If

        If mm = 2098100 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->突発性"
            ww(1) = "<! 2 On ->閉経後"
            ww(2) = "<! 3 Off ->廃用性"
            ww(3) = "<! 4 Off ->栄養性"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 100 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text is copied into the 2098101 and 2098102 blocks.
            m(2) = "<! 0 $i0 ->65歳の女性。身長157cm、体重56kg。長女夫婦と2人の孫と2階家屋一戸建てに住んでいる。本人の部屋は2階にある。長女夫婦が共働きのため、孫の幼稚園の送迎や世話などで毎日忙しく過ごしている。1か月前の市の健康診査で骨密度の検査を受けたところ精査を勧められ、近医で骨粗鬆症と診断され、ビスホスホネート製剤の内服を開始した。"
            m(3) = "<! 0 $i0 ->骨粗鬆症のタイプで最も考えられるのはどれか。"
            GoTo L0
        End If

        If mm = 2098101 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->玄関の段差にスロープをつける"
            ww(1) = "<! 2 Off ->廊下の中央に厚いじゅうたんを敷く"
            ww(2) = "<! 3 Off ->トイレと風呂場に手すりを設置する"
            ww(3) = "<! 4 On ->階段と廊下に夜間の足元照明を設置する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 101 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->65歳の女性。身長157cm、体重56kg。長女夫婦と2人の孫と2階家屋一戸建てに住んでいる。本人の部屋は2階にある。長女夫婦が共働きのため、孫の幼稚園の送迎や世話などで毎日忙しく過ごしている。1か月前の市の健康診査で骨密度の検査を受けたところ精査を勧められ、近医で骨粗鬆症と診断され、ビスホスホネート製剤の内服を開始した。"
            m(3) = "<! 0 $i0 ->転倒予防のための環境調整で優先度が高いのはどれか。"
            GoTo L0
        End If

        If mm = 2098102 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->幼稚園の送迎を控える"
            ww(1) = "<! 2 On ->服薬を確実に継続する"
            ww(2) = "<! 3 Off ->毎日の縄跳びを始める"
            ww(3) = "<! 4 Off ->体幹の回旋運動を積極的に行う"
            ' The fifth slot is a wrong choice. It lengthens the list to five items, but the key
            ' stays "2".
            ww(4) = "<! 5 Off ->ビタミンAを多く含む食品を積極的に摂取する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 102 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->65歳の女性。身長157cm、体重56kg。長女夫婦と2人の孫と2階家屋一戸建てに住んでいる。本人の部屋は2階にある。長女夫婦が共働きのため、孫の幼稚園の送迎や世話などで毎日忙しく過ごしている。1か月前の市の健康診査で骨密度の検査を受けたところ精査を勧められ、近医で骨粗鬆症と診断され、ビスホスホネート製剤の内服を開始した。"
            m(3) = "<! 0 $i0 ->骨折リスクを低減するための生活指導で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098103 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->弟の意見"
            ww(1) = "<! 2 Off ->病院の方針"
            ww(2) = "<! 3 Off ->医師の判断"
            ww(3) = "<! 4 On ->本人のリビングウィル"
            ww(4) = "<! 5 Off ->公正な立場の第三者の判断"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 103 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text is repeated in 2098104. 2098105 replaces it with a text-free m(2)
            ' entry, while all three blocks reuse the opening of this m(3).
            m(2) = "<! 0 $i0 ->90歳の男性。1人暮らし。肺癌末期で病状の説明はされている。食欲不振と呼吸困難とで1週前に入院し、酸素2L/分と塩酸モルヒネを投与したが、食事がとれなくなり傾眠状態が続いていた。本日朝、脈拍100/分、血圧80/46mmHg、動脈血酸素飽和度（SpO2）85％となった。"
            m(3) = "<! 0 $i0 ->患者は今回の入院直後に「終末期は何も処置しないでほしい」とリビングウィルを医師に提出している。遠方から駆け付けた弟が「1秒でも長く生かしてもらいたい」と行った。今後のケア方法の決定で最も優先されるのはどれか。"
            GoTo L0
        End If

        If mm = 2098104 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->今後の見込みを説明する"
            ww(1) = "<! 2 Off ->ケアに参加できるよう支援する"
            ww(2) = "<! 3 Off ->誰か会わせたい人がいるか尋ねる"
            ww(3) = "<! 4 On ->安静のために静かに見守るよう指導する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 104 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->90歳の男性。1人暮らし。肺癌末期で病状の説明はされている。食欲不振と呼吸困難とで1週前に入院し、酸素2L/分と塩酸モルヒネを投与したが、食事がとれなくなり傾眠状態が続いていた。本日朝、脈拍100/分、血圧80/46mmHg、動脈血酸素飽和度（SpO2）85％となった。"
            m(3) = "<! 0 $i0 ->患者は今回の入院直後に「終末期は何も処置しないでほしい」とリビングウィルを医師に提出している。遠方から駆け付けた弟が「1秒でも長く生かしてもらいたい」と行った。弟への対応で適切でないのはどれか。"
            GoTo L0
        End If

        If mm = 2098105 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->点滴静脈内注射を開始する"
            ww(1) = "<! 2 On ->弟とともに水を口から飲ませる"
            ww(2) = "<! 3 Off ->看護師が吸引しながら水を飲ませる"
            ww(3) = "<! 4 Off ->誤嚥のリスクがあるので水は控えるように説明する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 105 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This entry holds only a tag and no text, but it is not empty. That keeps the stem
            ' loop going, so m(3) is still printed. If it were "", the page would stop after m(1).
            m(2) = "<! 0 $i0 ->"
            m(3) = "<! 0 $i0 ->患者は今回の入院直後に「終末期は何も処置しないでほしい」とリビングウィルを医師に提出している。遠方から駆け付けた弟が「1秒でも長く生かしてもらいたい」と行った。患者の意識が少し戻り「水が飲みたい」と言った。対応で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098106 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->浮腫"
            ww(1) = "<! 2 Off ->頻脈"
            ww(2) = "<! 3 Off ->多呼吸"
            ww(3) = "<! 4 Off ->哺乳不良"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 106 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text is repeated in 2098107, and 2098108 carries it in m(1) instead of
            ' m(2).
            m(2) = "<! 0 $i0 ->在胎40週、3,100gで出生した新生児。胎児超音波検査で先天性心疾患を疑われていたが、検査の結果、ファロー四徴症と診断された。全身状態が良好であったため、外来通院で経過を観察することとなり1か月で退院した。"
            m(3) = "<! 0 $i0 ->生後5か月になり、ファロー四徴症に伴う症状を呈するようになってきた。乳児に認められない症状はどれか。"
            GoTo L0
        End If

        If mm = 2098107 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->乏尿"
            ww(1) = "<! 2 Off ->起坐呼吸"
            ww(2) = "<! 3 Off ->頻拍発作"
            ww(3) = "<! 4 On ->無酸素発作"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 107 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->在胎40週、3,100gで出生した新生児。胎児超音波検査で先天性心疾患を疑われていたが、検査の結果、ファロー四徴症と診断された。全身状態が良好であったため、外来通院で経過を観察することとなり1か月で退院した。"
            m(3) = "<! 0 $i0 ->2歳になり児は根治手術を受けることとなった。手術前に注意すべき症状はどれか。"
            GoTo L0
        End If

        If mm = 2098108 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->入院による抜歯となる"
            ww(1) = "<! 2 On ->出血が止まりにくい"
            ww(2) = "<! 3 Off ->抜歯前に抗菌薬を内服する"
            ww(3) = "<! 4 Off ->特別な注意点はない"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 108 $Kot 2 $pm ->"
            ' This block has no separate reading-instruction line, so the case text itself sits in
            ' m(1). Stem lines must be filled from m(1) upward without gaps.
            m(1) = "<! 0 $i0 ->在胎40週、3,100gで出生した新生児。胎児超音波検査で先天性心疾患を疑われていたが、検査の結果、ファロー四徴症と診断された。全身状態が良好であったため、外来通院で経過を観察することとなり1か月で退院した。"
            ' m(2) holds the question part. With m(3) left empty, the stem loop ends after this
            ' line.
            m(2) = "<! 0 $i0 ->根治手術が成功し、その後も外来受診が継続された。ある日母親から「乳歯が虫歯になり抜くことになりました。何か注意することがあれば事前に知りたいのですが」と小児科外来に電話があった。説明で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098109 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->子宮復古は順調である"
            ww(1) = "<! 2 Off ->創部感染の徴候がみられる"
            ww(2) = "<! 3 Off ->分娩の受け止めに問題がある"
            ww(3) = "<! 4 Off ->産褥日数に比べて進行性変化が遅い"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 109 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text is copied into the next two blocks. Each of the three blocks holds
            ' the full string.
            m(2) = "<! 0 $i0 ->30歳の初産婦。昨日20時に正常分娩した。今朝の観察では、体温37.1℃、脈拍72/分、血圧118/76mmHg。乳房緊満感（－）。乳管開口左右4、5本。子宮底臍高、子宮は硬く触れ、血性悪露中等量、後陣痛がみられる。会陰裂傷の縫合部痛があるが発赤はない。「昨夜は興奮してなかなか眠れなかった」と言う。"
            m(3) = "<! 0 $i0 ->健康状態のアセスメントで適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098110 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->授乳回数"
            ww(1) = "<! 2 On ->児の抱き方"
            ww(2) = "<! 3 Off ->乳汁分泌状態"
            ww(3) = "<! 4 Off ->乳頭の傷の有無"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 110 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->30歳の初産婦。昨日20時に正常分娩した。今朝の観察では、体温37.1℃、脈拍72/分、血圧118/76mmHg。乳房緊満感（－）。乳管開口左右4、5本。子宮底臍高、子宮は硬く触れ、血性悪露中等量、後陣痛がみられる。会陰裂傷の縫合部痛があるが発赤はない。「昨夜は興奮してなかなか眠れなかった」と言う。"
            m(3) = "<! 0 $i0 ->産褥2日。母子同室を開始した。児が欲しがる様子をみせると授乳するが、うまく吸ってくれず児の口がすぐに乳頭からはずれてしまうという。乳房緊満はみられず、乳房の形態はⅡa型、乳頭の形は正常である。優先して確認すべきことはどれか。"
            GoTo L0
        End If

        If mm = 2098111 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->安静臥床を勧める"
            ww(1) = "<! 2 Off ->母子同室を中止する"
            ww(2) = "<! 3 On ->腹部マッサージを勧める"
            ww(3) = "<! 4 Off ->食事摂取量を減らすよう勧める"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 111 $Kot 3 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->30歳の初産婦。昨日20時に正常分娩した。今朝の観察では、体温37.1℃、脈拍72/分、血圧118/76mmHg。乳房緊満感（－）。乳管開口左右4、5本。子宮底臍高、子宮は硬く触れ、血性悪露中等量、後陣痛がみられる。会陰裂傷の縫合部痛があるが発赤はない。「昨夜は興奮してなかなか眠れなかった」と言う。"
            m(3) = "<! 0 $i0 ->産褥3日。分娩後排便が見られない。褥婦は「お腹が張った感じがするが授乳や子どもの世話が忙しくて、ゆっくりトイレに行けない」と言う。対応で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098112 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->貧血がみられる"
            ww(1) = "<! 2 On ->体重の増加が過剰である"
            ww(2) = "<! 3 Off ->妊娠高血圧症候群である"
            ww(3) = "<! 4 Off ->子宮内胎児発育遅延のおそれがある"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 112 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text is repeated in the 2098113 and 2098114 blocks.
            m(2) = "<! 0 $i0 ->40歳の初産婦。妊娠34週0日。身長157cm、非妊時体重57kg。健康診査時72kg、子宮底長29cm、推定児体重2,100g。血圧128/80mmHg。尿蛋白（－）、尿糖（－）、Hb12.0g/dl、Ht37%。"
            m(3) = "<! 0 $i0 ->健康状態のアセスメントで適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098113 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->妊娠体操を行う"
            ww(1) = "<! 2 On ->塩分を減らす"
            ww(2) = "<! 3 Off ->水分摂取を制限する"
            ww(3) = "<! 4 Off ->摂取エネルギーは2,500kcal/日とする"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 113 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->40歳の初産婦。妊娠34週0日。身長157cm、非妊時体重57kg。健康診査時72kg、子宮底長29cm、推定児体重2,100g。血圧128/80mmHg。尿蛋白（－）、尿糖（－）、Hb12.0g/dl、Ht37%。"
            m(3) = "<! 0 $i0 ->妊娠36週0日。体重74kg、子宮底長30cm、推定児体重2,250g。血圧142/90mmHg。尿蛋白＋、尿糖（－）、浮腫＋。尿回数は6回/日程度。「運動不足で体重が増えているような気がします」と言う。指導で適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098114 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->早期産である"
            ww(1) = "<! 2 Off ->早期破水である"
            ww(2) = "<! 3 On ->分娩第1期である"
            ww(3) = "<! 4 Off ->胎児は第２頭位である"
            ' Slots 2 and 4 carry "On", so the key is "35", matching the two-answer wording at the
            ' end of m(3).
            ww(4) = "<! 5 On ->胎児機能不全（胎児ジストレス）が推測される"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 114 $Kot 35 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->40歳の初産婦。妊娠34週0日。身長157cm、非妊時体重57kg。健康診査時72kg、子宮底長29cm、推定児体重2,100g。血圧128/80mmHg。尿蛋白（－）、尿糖（－）、Hb12.0g/dl、Ht37%。"
            m(3) = "<! 0 $i0 ->妊娠37週4日。破水し来院した。「病院に着いた頃から陣痛が始まったように感じます」と言う。胎児心拍の最良聴取部位は母体左下腹部。分娩監視装置を装着した結果、陣痛周期6分、胎児心音基線130bpm、遅発性一過性徐脈がみられる。子宮口3cm開大で、淡緑色の羊水流出がみられた。この状況のアセスメントで適切なのはどれか。2つ選べ。"
            GoTo L0
        End If

        If mm = 2098115 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->発熱の有無"
            ww(1) = "<! 2 On ->嘔吐の有無"
            ww(2) = "<! 3 Off ->母子関係"
            ww(3) = "<! 4 Off ->運動量"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 115 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text is shared, as separate copies, with the 2098116 and 2098117 blocks.
            m(2) = "<! 0 $i0 ->27歳の女性。職場が製造部門から事務職に配置換えとなり椅子に座っている時間が増えたため、太るのが心配で食事量を減らしていた。身長163cm、半年前の体重は48kg、現在38kgまで減少した。自分では体重のコントロールができず、母親に伴われ精神科病院に来院した。２か月間外来で治療を受けたが改善せずさらに1kg減少したため開放病棟に入院した。"
            m(3) = "<! 0 $i0 ->入院5日。患者は、病棟内では穏やかに過ごし、出された食事も全量摂取していた。体重の増加は認められなかった。重要な観察項目はどれか。"
            GoTo L0
        End If

        If mm = 2098116 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->コミュニケーションスキル"
            ww(1) = "<! 2 Off ->サーカディアンリズム"
            ww(2) = "<! 3 Off ->ソーシャルサポート"
            ww(3) = "<! 4 On ->ボディイメージ"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 116 $Kot 4 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->27歳の女性。職場が製造部門から事務職に配置換えとなり椅子に座っている時間が増えたため、太るのが心配で食事量を減らしていた。身長163cm、半年前の体重は48kg、現在38kgまで減少した。自分では体重のコントロールができず、母親に伴われ精神科病院に来院した。２か月間外来で治療を受けたが改善せずさらに1kg減少したため開放病棟に入院した。"
            m(3) = "<! 0 $i0 ->患者はデイルームで過ごすときは好んで他の痩せた患者と話をして過ごしていた。会話の内容は食物に関するものが多かった。この患者で最も障害されているのはどれか。"
            GoTo L0
        End If

        If mm = 2098117 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->「心配なことがあったら話してください」"
            ww(1) = "<! 2 Off ->「何か嫌いな食べ物があるのですか」"
            ww(2) = "<! 3 Off ->「頑張って食事をしましょう」"
            ww(3) = "<! 4 Off ->「気分転換してください」"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 117 $Kot 1 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->27歳の女性。職場が製造部門から事務職に配置換えとなり椅子に座っている時間が増えたため、太るのが心配で食事量を減らしていた。身長163cm、半年前の体重は48kg、現在38kgまで減少した。自分では体重のコントロールができず、母親に伴われ精神科病院に来院した。２か月間外来で治療を受けたが改善せずさらに1kg減少したため開放病棟に入院した。"
            m(3) = "<! 0 $i0 ->入院8日。体重が増加しないため、医師からベッド上安静の指示が出された。食事が運ばれた際、患者は表情を曇らせ涙を流した。対応で最も適切なのはどれか。"
            GoTo L0
        End If

        If mm = 2098118 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->措置入院"
            ww(1) = "<! 2 On ->任意入院"
            ww(2) = "<! 3 Off ->医療保護入院"
            ww(3) = "<! 4 Off ->緊急措置入院"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 118 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            ' This case text is repeated in the last two blocks, 2098119 and 2098120.
            m(2) = "<! 0 $i0 ->19歳の男性。大学生。両親と兄の4人家族。1か月前から自室で独語をしながら片脚跳びをしている。母親に注意されると「『これをやめたら人生ゲームに乗り遅れる。やめたらおまえの負けだ』と言う声が聞こえてくる」と言い、夜間も頻繁に行っていた。母親が早く寝るように言うと、殴りかかろうとしたこともあった。次第に、食事や睡眠がとれなくなり、父親と兄に伴われ精神科病院を受診した。父親と精神保健指定医とに説得され入院の勧めに応じた。"
            m(3) = "<! 0 $i0 ->入院形態はどれか。"
            GoTo L0
        End If

        If mm = 2098119 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 On ->「声が聞こえるのですね。つらいですね」"
            ww(1) = "<! 2 Off ->「誰が何と言っていますか。詳しく教えてください」"
            ' With a second "On" here, the key becomes "13": slot 0 gives "1" and this slot gives
            ' "3".
            ww(2) = "<! 3 On ->「体が心配です。できるだけ休んでください」"
            ww(3) = "<! 4 Off ->「片脚跳びをやめても何事も起きないから大丈夫ですよ」"
            ww(4) = "<! 5 Off ->「声が言っていることは間違っていますよ」"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 119 $Kot 13 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->19歳の男性。大学生。両親と兄の4人家族。1か月前から自室で独語をしながら片脚跳びをしている。母親に注意されると「『これをやめたら人生ゲームに乗り遅れる。やめたらおまえの負けだ』と言う声が聞こえてくる」と言い、夜間も頻繁に行っていた。母親が早く寝るように言うと、殴りかかろうとしたこともあった。次第に、食事や睡眠がとれなくなり、父親と兄に伴われ精神科病院を受診した。父親と精神保健指定医とに説得され入院の勧めに応じた。"
            m(3) = "<! 0 $i0 ->患者は看護師に「声が聞こえてくると、どうしても片脚跳びをやってしまう」と訴えている。対応で適切なのはどれか。2つ選べ。"
            GoTo L0
        End If

        ' This is the last block and it has no jump. Execution reaches L0 by falling through. A
        ' block added after it would be tested before L0, but that is harmless while ids stay
        ' unique.
        If mm = 2098120 Then
            w2 = "状況設定問題"
            If com = 2 Then GoTo L0
            ww(0) = "<! 1 Off ->このままだと隔離室に入室することになると伝える"
            ww(1) = "<! 2 On ->複数の看護師が病室に出向いて話を聞く"
            ww(2) = "<! 3 Off ->興奮を静めるためにタッチングをする"
            ww(3) = "<! 4 Off ->乱暴な振る舞いをしないよう注意する"
            If com = 3 Then GoTo L0
            m(0) = "<! $Da 98 $mon 120 $Kot 2 $pm ->"
            m(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
            m(2) = "<! 0 $i0 ->19歳の男性。大学生。両親と兄の4人家族。1か月前から自室で独語をしながら片脚跳びをしている。母親に注意されると「『これをやめたら人生ゲームに乗り遅れる。やめたらおまえの負けだ』と言う声が聞こえてくる」と言い、夜間も頻繁に行っていた。母親が早く寝るように言うと、殴りかかろうとしたこともあった。次第に、食事や睡眠がとれなくなり、父親と兄に伴われ精神科病院を受診した。父親と精神保健指定医とに説得され入院の勧めに応じた。"
            ' After this assignment, control leaves the If and reaches L0 directly, with w2, ww
            ' and m set the same way a GoTo would have left them.
            m(3) = "<! 0 $i0 ->消灯後自室（個室）で片脚跳びを続けている患者に声をかけたところ、突然怒りだし、なだめようとするがゴミ箱を蹴るなどの攻撃性がエスカレートしてきた。対応で適切なのはどれか。"
        End If

' Every question block jumps here, and the last block falls through to here. The block sections
' are written so that this point is reached with w2 holding the category, ww holding as many
' choices as the mode required, and m holding the stem only when a page is wanted.
L0:
        ' For mode 2 this category string is the final return value.
        c_098_kango_kokusi = w2

        ' Mode 2 leaves before any shared field is written.
        If com = 2 Then Exit Function

        ' w2 is reused here to build the answer key from an empty string.
        w2 = ""
        ' a holds the marker that the current pass searches for. It is set to "On" just below and
        ' changed at most once.
        Dim a As String
        ' The first scan pass searches for "On"; the second switches to "oNOr".
        a = "On"

        ' The loop makes at most two passes. The first pass looks for "On" markers. Only if that
        ' finds nothing, a second pass looks for "oNOr" markers and appends "Or". For question
        ' 1098098, choices 1 and 2 carry "oNOr" and no choice carries "On", so the key becomes
        ' "12Or". An id with no choices ends the second pass empty and still gets "Or".
        Do

            ' InStr finds the marker anywhere in the string, not only inside the "<! n ... ->"
            ' head. Any choice whose visible text contained "On" would therefore be scored as
            ' correct. Choice text must avoid that spelling.
            i = InStr(ww(0), a)
            ' Digits are appended in slot order. Several correct choices give a multi-digit key:
            ' for 2098084, slots 0 and 2 carry "On", so the key is "13".
            If i > 0 Then w2 = w2 & "1"
            ' The five slot tests are independent. A slot is counted whatever the other slots
            ' hold, and no test stops the scan early.
            i = InStr(ww(1), a)
            If i > 0 Then w2 = w2 & "2"
            i = InStr(ww(2), a)
            If i > 0 Then w2 = w2 & "3"
            i = InStr(ww(3), a)
            If i > 0 Then w2 = w2 & "4"
            ' The scan stops at ww(4). A choice placed in ww(5) would be shown on the page but
            ' could never count as correct.
            i = InStr(ww(4), a)
            ' "5" is the last digit appended. A pass that matches every slot would give "12345".
            If i > 0 Then w2 = w2 & "5"
            ' This test runs before the empty check, so the second pass always ends the loop, even
            ' when it found nothing.
            If a = "oNOr" Then
                ' The "Or" suffix is the only thing that tells a second-pass key from a first-pass
                ' key. Siken_Kotae receives "12Or", not "12".
                w2 = w2 & "Or"
                ' The Do has no condition of its own. The two Exit Do statements are the only ways
                ' out, and together they limit the loop to two passes.
                Exit Do
            End If
            ' A non-empty key after the "On" pass ends the loop, so "oNOr" markers are never
            ' combined with "On" markers in one key.
            If w2 <> "" Then Exit Do
            ' The marker changes after the empty check, so the second pass runs only when the
            ' first pass collected no digit.
            a = "oNOr"
        Loop

        ' For mode 3 the key is the final return value. For the page mode it is replaced by the
        ' HTML further down.
        c_098_kango_kokusi = w2
        ' Modes 3 and the page mode both overwrite this shared key. Mode 2 leaves the previous
        ' value in place.
        c_m_01_kaigo.Siken_Kotae = w2

        ' Mode 3 stops after storing the key, so Siken_naiyo keeps whatever page was stored last.
        If com = 3 Then Exit Function

        ' The header string is the first line of the page, placed before <html>, so its tags stay
        ' outside the body.
        msg = m(0) & vbCrLf
        ' Under HTML parsing rules, a "<!" that does not begin "--" or a doctype opens a bogus
        ' comment that ends at the next ">". A browser therefore hides the header line above and
        ' each "<! ... ->" head in the stem and choice strings, and shows only the text after
        ' "->". The title element is left empty.
        msg = msg & "<html><head><title></title></head><body>" & vbCrLf
        ' "@" stands for a double quote throughout the page. It is swapped in once the whole page
        ' is built, so any literal "@" in question text would also turn into a quote.
        msg = msg & "<font face=@ＭＳ ゴシック@ size=4><B><p class=MsoNormal>" & vbCrLf
        ' The CSS sits inside an HTML comment within the style element and sets the body line
        ' height to 150%.
        msg = msg & "<style type=@text/css@> <!-- body {line-height : 150% ; } --></style>" & vbCrLf

        ' Stem lines print in order and stop at the first empty entry. A gap at m(2) hides m(3)
        ' and everything after it. m(5) is the highest slot the array can hold.
        For i = 1 To 5
            ' A block can fill m(1) to m(3) in any mix. Printing stops at the first empty entry,
            ' so the stem lines must be filled from m(1) upward without gaps.
            If m(i) = "" Then Exit For
            ' The full-width space indents each stem line. The tag head of each string, such as
            ' "<! 0 $i ->", is copied into the page as it stands.
            msg = msg & "　" & m(i) & vbCrLf
            ' Each stem line is followed by a <BR> as well as a source line break, so the entries
            ' show on separate lines.
            msg = msg & "<BR>" & vbCrLf
        Next


        ' Only the first choice decides the layout. A question whose first choice is text uses the
        ' list layout even if a later choice holds a picture.
        i = InStr(ww(0), "$oi")
        ' i is reused here for an InStr result. Both branches below reset it as their loop index,
        ' so this value is not carried into the loops.
        If i = 0 Then
            ' Inside <ol> the browser numbers the <li> items itself, starting at 1. The list
            ' numbers therefore follow slot order and match the digits the key scan assigns.
            msg = msg & "<ol>" & vbCrLf
            ' The list stops at the first empty slot. An unmatched id therefore produces an empty
            ' <ol></ol>.
            For i = 0 To 5
                ' No block in this function fills ww(5), so the list holds at most five items, and
                ' only ww(4) can be a fifth choice.
                If ww(i) = "" Then Exit For
                ' The choice strings go into the page whole, including their "On"/"Off" marker
                ' heads. Nothing here strips them.
                msg = msg & "<li>" & "　" & ww(i) & vbCrLf
            Next
            msg = msg & "</ol>" & vbCrLf
        Else
            ' An extra break separates the last stem line from the first numbered picture.
            msg = msg & "<BR>" & vbCrLf
            ' Picture choices are numbered by hand instead, one number line followed by the image,
            ' with a clear break after each.
            For i = 0 To 5
                ' The picture loop uses the same stop rule as the list, so a picture set must also
                ' fill ww(0) upward without gaps.
                If ww(i) = "" Then Exit For
                ' The number is the slot index plus one taken from "12345": slot 2 gives
                ' Mid("12345", 3, 1) = "3". A sixth slot would get Mid("12345", 6, 1) = "", so it
                ' would be printed with no number.
                msg = msg & Mid("12345", i + 1, 1) & "." & "　" & "<BR>" & vbCrLf
                ' The clear="all" break keeps the next number below the image instead of beside
                ' it.
                msg = msg & ww(i) & " <BR clear=@all@><BR>" & vbCrLf
            Next
        End If

        ' A break and a full-width space follow the choices, before the closing tags.
        msg = msg & "<BR>　" & vbCrLf

        ' The closing tags come in the reverse order of the opening <font>, <B> and <p> tags, and
        ' body and html close last.
        msg = msg & "</p></B></font></body></html>" & vbCrLf
        ' "$oi" is replaced before "@". An "@" inside the current directory path would therefore
        ' also be turned into a quote by the next step.
        msg = Replace(msg, "$oi", oi)
        ' This is the only place where "@" becomes a double quote. The literals above use "@" for
        ' quotes so they need no escaping.
        msg = Replace(msg, "@", """")

        ' On this path the page, not the key, becomes the return value. The key remains available
        ' only through Siken_Kotae.
        c_098_kango_kokusi = msg
        ' Only the page mode stores the page. The returned string and the stored string are the
        ' same.
        c_m_01_kaigo.Siken_naiyo = msg

L9:
        ' The page path ends here. Both shared fields now hold values from this call.
        Exit Function


    End Function


End Module
