Partial Module c_m_00_kango_
    ''' <summary>
    ''' Looks up one question by mm and returns one of three things depending on com. With com = 2
    ''' it returns the section name. With com = 3 it returns the correct choice numbers as a digit
    ''' string. With any other com it returns a complete HTML page of stem and choices. Whenever the
    ''' answer is computed, it is also stored in Siken_Kotae, and the full page in Siken_naiyo. An
    ''' mm that matches no block gives "?" for com = 2, "Or" for com = 3, and otherwise a page with
    ''' no question text and an empty list.
    ''' </summary>
    Public Function c_099_kango_kokusi(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String
        ' wk holds the text the answer scan looks for in each choice. It is "On" on the first pass
        ' and changes only when that pass finds nothing.
        Dim wk As String
        ' mcou is reused: as an array index in the loops and as the InStr position in the answer
        ' scan. Every use resets it first.
        Dim mcou As Long
        '
        Dim Dainame As String
        '
        Dim moji As String
        ' Choice slots, one per answer option, in display order. Each entry begins with a marker
        ' "<! n On ->" or "<! n Off ->", and the On/Off word is what the answer scan reads.
        Dim moji1() As String
        ' Stem slots. Slot 0 holds the "$Da … $mon … $Kot … ->" header line. Slots 1 onward hold
        ' the question text lines in display order.
        Dim moji2() As String
        ' naiyo collects the HTML page one piece at a time, each piece ending in vbCrLf. It is
        ' filled only when com is neither 2 nor 3, because those modes exit before page assembly.
        Dim naiyo As String
        ' Six slots each, indexes 0 to 5. No question fills more than five choices or uses stem
        ' slot 5, so slot 5 always stays empty and stops the loops below.
        ReDim moji1(5), moji2(5)
        ' path is read once, before any question block runs, so every "$oi" on the page becomes
        ' the same directory string for the whole call.
        Dim path As String
        ' This is the process working directory at call time, not necessarily the folder of the
        ' executable. Image paths resolve only if that directory holds the "099" image folder.
        path = System.IO.Directory.GetCurrentDirectory

        'テキスト表示
        c_099_kango_kokusi = "?"
        ' Both stay "?" when mm matches none of the blocks, and that "?" is what com = 2 then
        ' returns.
        Dainame = "?"
        ' The clearing loop below walks the indexes from 0, so the counter starts here at the
        ' lowest index of both arrays.
        mcou = 0
        ' The loops that emit choices and stem lines stop at the first empty slot, so every slot
        ' must start as "" rather than Nothing.
        Do
            moji1(mcou) = ""
            moji2(mcou) = ""
            ' Stepping to 6 ends the loop, so the body runs six times, for indexes 0 to 5, which
            ' matches the ReDim bounds exactly.
            mcou = mcou + 1
        Loop Until mcou > 5
        '
        If mm = 1099001 Then
            ' Numbers ending 001 to 025 are "必修問題", 026 to 090 are "一般問題", and 091 to 120 are
            ' "状況設定問題", in both the 1099… and 2099… ranges. Dainame is set before the com checks,
            ' so com = 2 still gets it.
            Dainame = "必修問題"

            ' With com = 2 only the section name is wanted, so the choices are left empty. The
            ' empty Then branch is the skip.
            If com = 2 Then
            Else
            ' Marker format is "<! ", the choice number, a space, On or Off, " ->", then the
            ' choice text; On marks a correct choice. A browser reads "<!" up to the next ">" as a
            ' comment, so the marker does not show on the page. Any "On" anywhere in the string
            ' counts as correct, so the choice text itself must not contain those two letters.
            moji1(0) = "<! 1 Off ->肺炎"
            moji1(1) = "<! 2 Off ->心疾患"
            moji1(2) = "<! 3 Off ->脳血管疾患"
            ' Slot 3 is the only choice with On, so the first pass of the answer scan appends just
            ' "4". With com = 3 the call returns "4", the same number the header lists after $Kot.
            moji1(3) = "<! 4 On ->悪性新生物"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            ' With com = 3 only the answer is wanted, so the stem is skipped. In the header, the
            ' number after "$mon" equals the last three digits of mm, "$am" goes with mm starting
            ' 1, and "$Kot" repeats the correct choice numbers. Nothing in this function reads
            ' "$Kot": the returned answer comes only from the On markers, so keep the two in step
            ' when editing.
            moji2(0) = "<! $Da 99 $am $mon 1 $Kot 4 ->"
            ' Stem text starts at slot 1, and each slot becomes its own line on the page.
            moji2(1) = "<! 0 ->我が国の平成１９年における死因順位の第１位はどれか。"
            End If

            ' This only saves the remaining comparisons. Each mm value appears in one block, so
            ' the later If tests would all be false anyway.
            GoTo LOOP_K10
        End If
            '
        If mm = 1099002 Then
            ' Second 必修問題 question. Only slot 1 is marked On, so the scan yields "2", matching
            ' $Kot 2. The four choices fill slots 0 to 3, and slot 4 keeps the "" it got from the
            ' clearing loop.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->カルシトニン"
            moji1(1) = "<! 2 On ->アドレナリン"
            moji1(2) = "<! 3 Off ->バゾプレシン"
            moji1(3) = "<! 4 Off ->エリスロポエチン"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 2 $Kot 2 ->"
            moji2(1) = "<! 0 ->ストレス下で分泌されるホルモンはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099003 Then
            ' The On marker sits in slot 3, so answer mode returns "4". The stem is a single line
            ' in slot 1, so the page shows one question line and then a four-item list.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->なし"
            moji1(1) = "<! 2 Off ->１割"
            moji1(2) = "<! 3 Off ->２割"
            moji1(3) = "<! 4 On ->３割"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 3 $Kot 4 ->"
            moji2(1) = "<! 0 ->国民健康保険に加入している３０歳本人の自己負担割合はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099004 Then
            ' The correct choice is the first slot, so the scan appends "1" at its first check and
            ' nothing after. com = 2 returns 必修問題, and $Kot 1 agrees with the scan.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->災害性腰痛"
            moji1(1) = "<! 2 Off ->病原体による疾病"
            moji1(2) = "<! 3 Off ->化学物質による疾病"
            moji1(3) = "<! 4 Off ->じん肺およびじん肺合併症"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 4 $Kot 1 ->"
            moji2(1) = "<! 0 ->我が国の平成１９年における業務上疾病で最も多いのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099005 Then
            ' Slot 0 carries On, giving the answer "1". No slot contains "$oi", so the page uses
            ' the ordered-list layout with four items.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->アドボカシー"
            moji1(1) = "<! 2 Off ->リビングウィル"
            moji1(2) = "<! 3 Off ->パターナリズム"
            moji1(3) = "<! 4 Off ->コンプライアンス"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 5 $Kot 1 ->"
            moji2(1) = "<! 0 ->患者の権利主張を支援・代弁していくのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099006 Then
            ' Only slot 2 says On, so the digit string is "3", matching $Kot 3. com = 2 still
            ' returns 必修問題, because Dainame is set before either com test.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->X染色体１種類"
            moji1(1) = "<! 2 Off ->XY染色体１種類"
            moji1(2) = "<! 3 On ->X染色体とY染色体の２種類"
            moji1(3) = "<! 4 Off ->XX染色体とXY染色体の２種類"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 6 $Kot 3 ->"
            moji2(1) = "<! 0 ->精子の性染色体はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099007 Then
            ' Slot 1 is the correct one, so "2" is returned in answer mode and also written to
            ' Siken_Kotae. In full-page mode the same "2" is stored before the page is built.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->生後０～２か月"
            moji1(1) = "<! 2 On ->生後３～６か月"
            moji1(2) = "<! 3 Off ->生後７～９か月"
            moji1(3) = "<! 4 Off ->生後１０～１２か月"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 7 $Kot 2 ->"
            moji2(1) = "<! 0 ->乳児でIgG抗体量が最も少なくなる時期はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099008 Then
            ' The On marker is in slot 3, so the scan yields "4", and the header reads $Kot 4. The
            ' four choices become four browser-numbered list items.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->３か月でスプーンが持てない。"
            moji1(1) = "<! 2 Off ->１歳でスキップができない。"
            moji1(2) = "<! 3 Off ->３歳で両親の名前が言えない。"
            moji1(3) = "<! 4 On ->５歳で２本の線の長い方が選べない。"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 8 $Kot 4 ->"
            moji2(1) = "<! 0 ->発達遅滞を疑うのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099009 Then
            ' Answer "2" comes from the On in slot 1. A long stem still takes only slot 1 and is
            ' written as one page line.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->約５％"
            moji1(1) = "<! 2 On ->約２０％"
            moji1(2) = "<! 3 Off ->約３５％"
            moji1(3) = "<! 4 Off ->約５０％"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 9 $Kot 2 ->"
            moji2(1) = "<! 0 ->我が国の平成１８年の６５歳以上の者のいる世帯のうち単独世帯（ひとり暮らし）の占める割合はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099010 Then
            ' Slot 0 is On, so the result is "1". com = 2 returns 必修問題 here without filling either
            ' array, because the choices and stem sit behind the com checks.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->市町村"
            moji1(1) = "<! 2 Off ->保健所"
            moji1(2) = "<! 3 Off ->主治医"
            moji1(3) = "<! 4 Off ->介護保険施設"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 10 $Kot 1 ->"
            moji2(1) = "<! 0 ->要介護認定の申請先はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099011 Then
            ' Answer "2" from slot 1. The stem uses three slots: text, an image tagged $zu, and
            ' the question. The page loop therefore writes three lines before it stops at the
            ' empty slot 4.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->腓骨"
            moji1(1) = "<! 2 On ->橈骨"
            moji1(2) = "<! 3 Off ->脛骨"
            moji1(3) = "<! 4 Off ->尺骨"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 11 $Kot 2 ->"
            moji2(1) = "<! 0 ->前腕の図を示す。"
            ' A stem line can be an image; "$zu" tags it. When the page is assembled, "$oi"
            ' becomes the working directory and each "@" becomes a double quote, giving <IMG
            ' SRC="…\099\099AM011_B.jpg" align="center">.
            moji2(2) = "<! 0 $zu -><IMG SRC=@$oi\099\099AM011_B.jpg@ align=@center@ >  "
            moji2(3) = "<! 0 ->矢印で示す骨はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099012 Then
            ' Slot 1 carries On, so the returned digits are "2", matching $Kot 2. The stem is one
            ' line in slot 1.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->呼名反応の消失"
            moji1(1) = "<! 2 On ->自発呼吸の消失"
            moji1(2) = "<! 3 Off ->随意運動の消失"
            moji1(3) = "<! 4 Off ->深部腱反射の消失"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 12 $Kot 2 ->"
            moji2(1) = "<! 0 ->死の三徴候に含まれるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099013 Then
            ' Slot 2 is the only On, so answer mode returns "3", matching $Kot 3. Any other com
            ' gives a page with a four-item list.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->動脈血酸素分圧"
            moji1(1) = "<! 2 Off ->酸化ヘモグロビン"
            moji1(2) = "<! 3 On ->還元ヘモグロビン"
            moji1(3) = "<! 4 Off ->動脈血酸素飽和度"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 13 $Kot 3 ->"
            moji2(1) = "<! 0 ->増加によってチアノーゼをきたすのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099014 Then
            ' The scan finds On only in slot 1 and returns "2". com = 2 returns 必修問題 for this mm.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->難聴"
            moji1(1) = "<! 2 On ->悪心"
            moji1(2) = "<! 3 Off ->易感染"
            moji1(3) = "<! 4 Off ->満月様顔貌"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 14 $Kot 2 ->"
            moji2(1) = "<! 0 ->ジギタリスの副作用はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099015 Then
            ' Answer "3" from the On in slot 2, and $Kot 3 agrees. The full-width parentheses in
            ' choice 4 are plain page text.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->高血圧"
            moji1(1) = "<! 2 Off ->空腹時高血糖"
            moji1(2) = "<! 3 On ->内臓脂肪型肥満"
            moji1(3) = "<! 4 Off ->高脂血症（脂質異常症）"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 15 $Kot 3 ->"
            moji2(1) = "<! 0 ->メタボリックシンドロームと診断する際の必須条件はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099016 Then
            ' Slot 1 is On, giving "2". The stem is one short line, so the page body has a single
            ' indented line before the list.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->無理強い"
            moji1(1) = "<! 2 On ->養育放棄"
            moji1(2) = "<! 3 Off ->性的虐待"
            moji1(3) = "<! 4 Off ->家庭内暴力"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 16 $Kot 2 ->"
            moji2(1) = "<! 0 ->ネグレクトはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099017 Then
            ' Answer "3": the On marker is in slot 2. The other three choices are Off and add no
            ' digit.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->無尿"
            moji1(1) = "<! 2 Off ->発熱"
            moji1(2) = "<! 3 On ->心停止"
            moji1(3) = "<! 4 Off ->骨髄抑制"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 17 $Kot 3 ->"
            moji2(1) = "<! 0 ->１５％塩化カリウム注射液原液の静脈内投与で起こり得るのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099018 Then
            ' Slot 3 is On, so the scan yields "4". The quotation brackets in the choices contain
            ' no "@", so the final "@" replacement leaves them unchanged.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->「夕べは眠れましたか」"
            moji1(1) = "<! 2 Off ->「薬はもう飲みましたか」"
            moji1(2) = "<! 3 Off ->「傷は痛みませんでしたか」"
            moji1(3) = "<! 4 On ->「退院後は何をしたいですか」"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 18 $Kot 4 ->"
            moji2(1) = "<! 0 ->Open-ended question（開かれた質問）はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099019 Then
            ' Image-choice question: slot 0 holds "$oi", so the page uses the image layout with
            ' labels 1 to 4 taken from the slot indexes. Slot 0 is also the On slot, so the answer
            ' is "1".
            Dainame = "必修問題"

            If com = 2 Then
            Else
            ' If the first choice holds "$oi", the page shows all choices as numbered image blocks
            ' instead of an ordered list. Only choice 1 is tested, so an image in a later choice
            ' alone does not switch the layout.
            moji1(0) = "<! 1 On $zu -><IMG SRC=@$oi\099\099AM019_0.jpg@ align=@center@ >  "
            moji1(1) = "<! 2 Off $zu -><IMG SRC=@$oi\099\099AM019_1.jpg@ align=@center@ >  "
            moji1(2) = "<! 3 Off $zu -><IMG SRC=@$oi\099\099AM019_2.jpg@ align=@center@ >  "
            moji1(3) = "<! 4 Off $zu -><IMG SRC=@$oi\099\099AM019_3.jpg@ align=@center@ >  "
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 19 $Kot 1 ->"
            moji2(1) = "<! 0 ->肩関節の外転の可動域測定で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099020 Then
            ' Answer "3" from slot 2. The image in moji2(2) comes after the text in slot 1, so the
            ' picture appears below the sentence on the page.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->褥瘡"
            moji1(1) = "<! 2 Off ->胃瘻"
            moji1(2) = "<! 3 On ->人工肛門"
            moji1(3) = "<! 4 Off ->尿管皮膚瘻"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 20 $Kot 3 ->"
            moji2(1) = "<! 0 ->皮膚の写真に示す。 矢印に示すのはどれか。"
            moji2(2) = "<! 0 $zu -><IMG SRC=@$oi\099\099AM020_B.jpg@ align=@center@ >  "
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099021 Then
            ' Slot 0 is On, so the scan returns "1", matching $Kot 1. com = 2 returns 必修問題.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->立位では基底面を広くとる"
            moji1(1) = "<! 2 Off ->動作時の重心は高い位置におく"
            moji1(2) = "<! 3 Off ->重心線は基底面の利き腕側におく"
            moji1(3) = "<! 4 Off ->足と床との間の摩擦力を小さくする"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 21 $Kot 1 ->"
            moji2(1) = "<! 0 ->看護師のボディメカにクスで正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099022 Then
            ' Answer "3" from the On in slot 2. The stem is a single line.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->実際に事故が発生するまでは報告しない"
            moji1(1) = "<! 2 Off ->法令で書式が統一されている"
            moji1(2) = "<! 3 On ->当事者以外が報告してよい"
            moji1(3) = "<! 4 Off ->警察署への届出義務がある"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 22 $Kot 3 ->"
            moji2(1) = "<! 0 ->インシデントレポートで正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099023 Then
            ' Slot 3 carries On, so the digit string is "4". The four choices are listed in the
            ' order of slots 0 to 3.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->皮内注射"
            moji1(1) = "<! 2 Off ->皮下注射"
            moji1(2) = "<! 3 Off ->筋肉内注射"
            moji1(3) = "<! 4 On ->静脈内注射"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 23 $Kot 4 ->"
            moji2(1) = "<! 0 ->薬物血中濃度の上昇が最も速いのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099024 Then
            ' Slot 0 is On, giving "1". Slot 4 stays "", so the fifth InStr check adds nothing.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->低酸素"
            moji1(1) = "<! 2 Off ->低体温"
            moji1(2) = "<! 3 Off ->乏尿"
            moji1(3) = "<! 4 Off ->浮腫"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 24 $Kot 1 ->"
            moji2(1) = "<! 0 ->気管内吸引の時間が長いと生じやすいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099025 Then
            ' Answer "2" from slot 1. This is the last mm in the 1099 range whose Dainame is 必修問題;
            ' from 1099026 on, com = 2 returns 一般問題.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->壊死組織の存在"
            moji1(1) = "<! 2 On ->鮮紅色の肉芽の形成"
            moji1(2) = "<! 3 Off ->創周囲の発赤・熱感"
            moji1(3) = "<! 4 Off ->大量の膿性分泌物の付着"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 25 $Kot 2 ->"
            moji2(1) = "<! 0 ->ドレッシング材で密閉してよい創の状態はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099026 Then
            ' From 026 on, the section name is "一般問題".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            ' First 一般問題 question. Slot 0 is On, so the answer is "1", matching $Kot 1.
            moji1(0) = "<! 1 On ->循環血漿量の減少はレニンの分泌を増加させる"
            moji1(1) = "<! 2 Off ->抗利尿ホルモン〈ADH〉は尿浸透圧を低下させる"
            moji1(2) = "<! 3 Off ->過剰な飲水は血中ナトリウム濃度を上昇させる"
            moji1(3) = "<! 4 Off ->アルドステロンは腎からのカリウム排泄を減少させる"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 26 $Kot 1 ->"
            moji2(1) = "<! 0 ->水・電解質の調節で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099027 Then
            ' Slot 3 is On, so answer mode returns "4". The dash runs inside each choice are plain
            ' text and pass to the page unchanged.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->血糖値上昇 ―――――――――― 成長ホルモン"
            moji1(1) = "<! 2 Off ->血清カルシウム値低下 ――――― カルシトニン"
            moji1(2) = "<! 3 Off ->ヨード摂取過剰 ―――――――― 甲状腺ホルモン"
            moji1(3) = "<! 4 On ->ナトリウム摂取不足 ―――――― アルドステロン"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 27 $Kot 4 ->"
            moji2(1) = "<! 0 ->状態とそれによって分泌が促進されるホルモンの組み合わせで正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099028 Then
            ' Answer "2" from slot 1. com = 2 returns 一般問題 for this mm.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->尿素窒素"
            moji1(1) = "<! 2 On ->ケトン体"
            moji1(2) = "<! 3 Off ->アルブミン"
            moji1(3) = "<! 4 Off ->アンモニア"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 28 $Kot 2 ->"
            moji2(1) = "<! 0 ->脂肪分解の過剰で血中に増加するのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099029 Then
            ' Slot 0 is On, giving "1". The other three choices are Off.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->プリン"
            moji1(1) = "<! 2 Off ->こんにゃく"
            moji1(2) = "<! 3 Off ->野菜きざみ食"
            moji1(3) = "<! 4 Off ->コンソメスープ"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 29 $Kot 1 ->"
            moji2(1) = "<! 0 ->嚥下障害の患者に食事を再開する場合の開始食で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099030 Then
            ' Answer "4": only slot 3 is On. Like the other paired choices, these are single text
            ' strings per slot.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->糸球体腎炎 ―――――――――― 伝染性紅斑"
            moji1(1) = "<! 2 Off ->突発性難聴 ―――――――――― 中耳炎"
            moji1(2) = "<! 3 Off ->メラノーマ ―――――――――― 赤外線"
            moji1(3) = "<! 4 On ->末梢性顔面神経麻痺 ―――――― 帯状疱疹ウイルス"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 30 $Kot 4 ->"
            moji2(1) = "<! 0 ->疾患とその原因の組み合わせで正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099031 Then
            ' Slot 0 carries On, so the result is "1", and $Kot 1 agrees.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->再生不良性貧血では易感染性がみられる"
            moji1(1) = "<! 2 Off ->溶血性貧血では直接ビリルビンが増加する"
            moji1(2) = "<! 3 Off ->鉄欠乏性貧血ではフェリチンが増加する"
            moji1(3) = "<! 4 Off ->悪性貧血では通常の赤血球以外の血球は保たれる"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 31 $Kot 1 ->"
            moji2(1) = "<! 0 ->貧血で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099032 Then
            ' Slot 0 is On, so the scan returns "1". The Roman-numeral characters in the choices
            ' are full-width text, not Latin letters, so they cannot form "On".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->Ⅰ型"
            moji1(1) = "<! 2 Off ->Ⅱ型"
            moji1(2) = "<! 3 Off ->Ⅲ型"
            moji1(3) = "<! 4 Off ->Ⅳ型"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 32 $Kot 1 ->"
            moji2(1) = "<! 0 ->じんま疹のアレルギータイプはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099033 Then
            ' Answer "3" from slot 2. The stem is one line in slot 1.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->血尿"
            moji1(1) = "<! 2 Off ->体重減少"
            moji1(2) = "<! 3 On ->低蛋白血症"
            moji1(3) = "<! 4 Off ->低コレステロール血症"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 33 $Kot 3 ->"
            moji2(1) = "<! 0 ->ネフローゼ症候群で必ずみられるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099034 Then
            ' Slot 3 is On, giving "4". com = 2 returns 一般問題.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->子供が最も多い"
            moji1(1) = "<! 2 Off ->同居よりも別居が多い"
            moji1(2) = "<! 3 Off ->男女別にみると男性が全体の４０％である"
            moji1(3) = "<! 4 On ->７０歳以上が男女ともに４分の１以上を占める"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 34 $Kot 4 ->"
            moji2(1) = "<! 0 ->２００４年の国民生活基礎調査の概況による主な介護者の状況で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099035 Then
            ' Answer "2" from the On in slot 1, matching $Kot 2.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->離婚調停支援"
            moji1(1) = "<! 2 On ->暴力被害者の自立支援"
            moji1(2) = "<! 3 Off ->暴力被害者への接近禁止"
            moji1(3) = "<! 4 Off ->地域のDVシェルターの建設推進"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 35 $Kot 2 ->"
            moji2(1) = "<! 0 ->配偶者からの暴力の防止及び被害者の保護に関する法律〈DV防止法〉に、２００４年の改正で新たに加えられたのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099036 Then
            ' Slot 0 is On, so the answer is "1". The WHO text in choice 1 has Latin capitals but
            ' no "On" sequence, so only the marker counts.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->WHO憲章 ―――――――――― 健康の定義"
            moji1(1) = "<! 2 Off ->アルマ・アタ宣言 ――――――― 医学研究の倫理"
            moji1(2) = "<! 3 Off ->ヘルシンキ宣言 ―――――――― ヘルスプロモーション"
            moji1(3) = "<! 4 Off ->オタワ憲章 ―――――――――― プライマリヘルスケア"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 36 $Kot 1 ->"
            moji2(1) = "<! 0 ->組み合わせで正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099037 Then
            ' Answer "3" from slot 2. The other three choices are Off.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->原因は判明している"
            moji1(1) = "<! 2 Off ->治療方法は確立している"
            moji1(2) = "<! 3 On ->医療費の公費負担がある"
            moji1(3) = "<! 4 Off ->平成２０年４月現在の対象疾患数は１２３である"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 37 $Kot 3 ->"
            moji2(1) = "<! 0 ->特定疾患治療研究事業の対象疾患で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099038 Then
            ' Slot 0 is On, so the digit string is "1".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->労働基準法"
            moji1(1) = "<! 2 Off ->職業安定法"
            moji1(2) = "<! 3 Off ->母体保護法"
            moji1(3) = "<! 4 Off ->労働安全衛生法"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 38 $Kot 1 ->"
            moji2(1) = "<! 0 ->産前産後の休業が規定されているのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099039 Then
            ' Slot 2 carries On, giving "3". Choices this long still sit in one slot each and
            ' become one list item each.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->多床室で、ベッド上で排泄中の患者からのナースコールに「出ましたか」とインターホン越しに尋ねた"
            moji1(1) = "<! 2 Off ->患者に病気の診断名について説明をしていた医師に緊急連絡が入り席を立ったので、代わりに説明した"
            moji1(2) = "<! 3 On ->エネルギー摂取制限があるにもかかわらずケーキを食べていた患者から「これ１回だけだから誰にも言わないで」と言われたが、患者の許可を得て担当のスタッフに報告した"
            moji1(3) = "<! 4 Off ->高齢患者の家族から「自分で着替えなくなるから寝衣は換えないように」と言われたのでそのとおりにした"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 39 $Kot 3 ->"
            moji2(1) = "<! 0 ->看護師の対応で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099040 Then
            ' Answer "4" from slot 3, matching $Kot 4.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->聴診の前に実施する"
            moji1(1) = "<! 2 Off ->仰臥位で膝を伸展させる"
            moji1(2) = "<! 3 Off ->深いところから徐々に浅く触れる"
            moji1(3) = "<! 4 On ->疼痛のある部位は最後に触れる"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 40 $Kot 4 ->"
            moji2(1) = "<! 0 ->腹部の触診で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099041 Then
            ' Image choices again: "$oi" in slot 0 selects the image layout, and the On in slot 0
            ' makes the answer "1".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On $zu -><IMG SRC=@$oi\099\099AM041_0.jpg@ align=@center@ >  "
            moji1(1) = "<! 2 Off $zu -><IMG SRC=@$oi\099\099AM041_1.jpg@ align=@center@ >  "
            moji1(2) = "<! 3 Off $zu -><IMG SRC=@$oi\099\099AM041_2.jpg@ align=@center@ >  "
            moji1(3) = "<! 4 Off $zu -><IMG SRC=@$oi\099\099AM041_3.jpg@ align=@center@ >  "
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 41 $Kot 1 ->"
            moji2(1) = "<! 0 ->消毒液の付いた綿球の受け渡しの図を示す。正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099042 Then
            ' Slot 1 is On, so the result is "2". com = 2 returns 一般問題.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->約１５分"
            moji1(1) = "<! 2 On ->約２時間"
            moji1(2) = "<! 3 Off ->約５時間"
            moji1(3) = "<! 4 Off ->約８時間"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 42 $Kot 2 ->"
            moji2(1) = "<! 0 ->死亡後、硬直が始まる時間はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099043 Then
            ' Answer "2" from slot 1. The stem is one line.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->３５ｇ"
            moji1(1) = "<! 2 On ->５５ｇ"
            moji1(2) = "<! 3 Off ->８０ｇ"
            moji1(3) = "<! 4 Off ->１００ｇ"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 43 $Kot 2 ->"
            moji2(1) = "<! 0 ->１日のエネルギー所要量が２,３００kcalの標準体型の４０歳の男性。１日の脂肪摂取量で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099044 Then
            ' Slot 3 is On, so answer mode returns "4". The SpO text in the stem is never scanned,
            ' because the scan reads only moji1.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->抹消の循環状況に影響されない"
            moji1(1) = "<! 2 Off ->動脈血酸素分圧と等しい値になる"
            moji1(2) = "<! 3 Off ->皮膚組織の色が測定値に反映される"
            moji1(3) = "<! 4 On ->動脈血中の酸素不足を早期発見できる"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 44 $Kot 4 ->"
            moji2(1) = "<! 0 ->経皮的動脈血酸素飽和度〈SpO２〉で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099045 Then
            ' Answer "2" from slot 1, matching $Kot 2.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->水疱はつぶす"
            moji1(1) = "<! 2 On ->流水で洗浄する"
            moji1(2) = "<! 3 Off ->創面の乾燥を保つ"
            moji1(3) = "<! 4 Off ->局所のマッサージをする"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 45 $Kot 2 ->"
            moji2(1) = "<! 0 ->米国褥瘡諮問委員会〈NPUAP〉の分類で深達度がⅡ度の褥瘡に対するケアで適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099046 Then
            ' Slot 1 carries On, giving "2". The four choices fill slots 0 to 3.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->皮内注射では神経の損傷の危険がある"
            moji1(1) = "<! 2 On ->皮下注射では皮下組織とともに皮膚をつまみ上げて針を刺入する"
            moji1(2) = "<! 3 Off ->筋肉内注射での針の刺入角度は皮膚とほぼ平行とする"
            moji1(3) = "<! 4 Off ->静脈内注射では針を抜いた後、刺入部位をマッサージする"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 46 $Kot 2 ->"
            moji2(1) = "<! 0 ->注射で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099047 Then
            ' Answer "2" from slot 1. The scan checks all five slots and finds On only there.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->３分以上駆血する"
            moji1(1) = "<! 2 On ->駆血してから手を握ってもらう"
            moji1(2) = "<! 3 Off ->刺入予定部位より抹消側を駆血する"
            moji1(3) = "<! 4 Off ->動脈の拍動が止まる強さで駆血する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 47 $Kot 2 ->"
            moji2(1) = "<! 0 ->腕からの採血時の駆血法で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099048 Then
            ' Slot 0 is On, so the answer is "1".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->訪問看護は医療保険の対象となる"
            moji1(1) = "<! 2 Off ->訪問看護の回数は週３回に限られる"
            moji1(2) = "<! 3 Off ->訪問看護の回数は１日１回に限られる"
            moji1(3) = "<! 4 Off ->介護保険によるサービスは受けられない"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 48 $Kot 1 ->"
            moji2(1) = "<! 0 ->６３歳の女性。末期の悪性腫瘍で在宅療養となった。公的保険で受けられるサービスで正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099049 Then
            ' Answer "1" from slot 0. The long case text in slot 1 is written as one page line.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->睡眠時無呼吸症候群"
            moji1(1) = "<! 2 Off ->低血糖症状"
            moji1(2) = "<! 3 Off ->もやもや病"
            moji1(3) = "<! 4 Off ->うつ病"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 49 $Kot 1 ->"
            moji2(1) = "<! 0 ->営業職の男性。「このごろ運転中に居眠りをしそうになる。妻からはいびきがひどいと言われている」と受診した。寝つきは悪くないがいつも寝足りない感じがあり、毎朝頭痛がする。服薬歴と既往歴とはなく、半年前の定期健康診断で異常はなかった。身長１６０cm、体重７６.８kg、脈拍７８/分、血圧１４０/７８mmHg。最も考えられるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099050 Then
            ' Slot 0 is On, so "1", matching $Kot 1.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->椅子に深く腰掛けて背もたれに背をあてる"
            moji1(1) = "<! 2 Off ->５００ルクス程度の直接照明で照度を確保する"
            moji1(2) = "<! 3 Off ->ディスプレイ画面と眼との視距離は３０cm以内とする"
            moji1(3) = "<! 4 Off ->３時間を超える連続作業には５分の休止時間を設ける"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 50 $Kot 1 ->"
            moji2(1) = "<! 0 ->パソコンへのデータ入力を職業とする人の健康障害を予防する方法で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099051 Then
            ' Answer "2" from slot 1. The Latin name in the stem is never scanned for "On".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->尿量の増加"
            moji1(1) = "<! 2 On ->血糖値の上昇"
            moji1(2) = "<! 3 Off ->脂肪組織の修復"
            moji1(3) = "<! 4 Off ->腸蠕動運動の再開"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 51 $Kot 2 ->"
            moji2(1) = "<! 0 ->Mooreの提唱した手術後の回復過程の第１相（異化期）の生体反応はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099052 Then
            ' Slot 3 carries On, giving "4". com = 2 returns 一般問題.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->脱毛が起こるのであらかじめ髪を短く切る"
            moji1(1) = "<! 2 Off ->倦怠感が出現したら治療を休んでよい"
            moji1(2) = "<! 3 Off ->痛みを伴う口内炎では含嗽は控える"
            moji1(3) = "<! 4 On ->入浴時に照射部位をこすらない"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 52 $Kot 4 ->"
            moji2(1) = "<! 0 ->６４歳の女性。下咽頭癌と診断され放射線療法を開始した。治療中の生活指導で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099053 Then
            ' Answer "3" from slot 2. The stem has no closing punctuation, which has no effect on
            ' the page loop.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->目標評価は看護師が行い患者に伝える"
            moji1(1) = "<! 2 Off ->達成可能な目標を看護師が立て患者に提示する"
            moji1(2) = "<! 3 On ->行動の定着には習慣化が不可欠であることを伝える"
            moji1(3) = "<! 4 Off ->それまでの経験は捨て新たな方法で取り組むよう促す"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 53 $Kot 3 ->"
            moji2(1) = "<! 0 ->セルフケア行動継続への援助で適切なのはどれか"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099054 Then
            ' Slot 2 is On, so "3". The other slots are Off.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->窓を常時開けて十分に換気する"
            moji1(1) = "<! 2 Off ->上半身を高めにして睡眠をとる"
            moji1(2) = "<! 3 On ->座っている間も積極的に足の運動をする"
            moji1(3) = "<! 4 Off ->アルコール摂取などで熟眠できるようにする"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 54 $Kot 3 ->"
            moji2(1) = "<! 0 ->大地震後、自家用車内での生活を余儀なくされた避難住民への肺塞栓症予防の生活指導で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099055 Then
            ' Answer "3" from the On in slot 2, matching $Kot 3.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->ダンピング症状は起こらない"
            moji1(1) = "<! 2 Off ->食後に逆流誤嚥の危険性はない"
            moji1(2) = "<! 3 On ->呼吸機能低下によって息切れが生じやすい"
            moji1(3) = "<! 4 Off ->半回神経麻痺によって構音障害が生じやすい"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 55 $Kot 3 ->"
            moji2(1) = "<! 0 ->食道癌根治術後の患者で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099056 Then
            ' Slot 1 is On, giving "2". The stem image in slot 2 is shown after the text line.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->渡航歴"
            moji1(1) = "<! 2 On ->飲酒歴"
            moji1(2) = "<! 3 Off ->喫煙歴"
            moji1(3) = "<! 4 Off ->予防接種歴"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 56 $Kot 2 ->"
            moji2(1) = "<! 0 ->５９歳の男性。両肩と胸部の皮膚に異常をきたしたため来院した。皮膚の写真に示す。聴取する項目で優先度が高いのはどれか。"
            moji2(2) = "<! 0 $zu -><IMG SRC=@$oi\099\099AM056_B.jpg@ align=@center@ >  "
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099057 Then
            ' Answer "4" from slot 3. The stem is one line in slot 1.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->「眼が乾く」"
            moji1(1) = "<! 2 Off ->「物が二重に見える」"
            moji1(2) = "<! 3 Off ->「明るいところがすごくまぶしい」"
            moji1(3) = "<! 4 On ->「眼の中にカーテンが引かれた感じ」"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 57 $Kot 4 ->"
            moji2(1) = "<! 0 ->膜はく離を起こした患者の訴えはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099058 Then
            ' Slot 1 carries On, so the result is "2".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->一過性脳虚血"
            moji1(1) = "<! 2 On ->脳ヘルニア"
            moji1(2) = "<! 3 Off ->てんかん"
            moji1(3) = "<! 4 Off ->片頭痛"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 58 $Kot 2 ->"
            moji2(1) = "<! 0 ->５４歳の女性。激しい頭痛と嘔吐の後、意識を消失したため搬入された。呼吸１２/分、不規則。脈拍５０/分。血圧２１０/１２０mmHg。瞳孔不動がみられる。考えられるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099059 Then
            ' Answer "3" from slot 2, matching $Kot 3.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->聴力"
            moji1(1) = "<! 2 Off ->筋力"
            moji1(2) = "<! 3 On ->骨塩量"
            moji1(3) = "<! 4 Off ->認知機能"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 59 $Kot 3 ->"
            moji2(1) = "<! 0 ->加齢による変化で性差が最も顕著なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099060 Then
            ' Slot 0 is On, so "1". com = 2 returns 一般問題.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->生活支援員"
            moji1(1) = "<! 2 Off ->市町村職員"
            moji1(2) = "<! 3 Off ->かかりつけ医"
            moji1(3) = "<! 4 Off ->訪問介護員（ホームヘルパー）"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 60 $Kot 1 ->"
            moji2(1) = "<! 0 ->社会福祉法における福祉サービス利用援助事業で支援計画に基づき支援を実施するのは誰か。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099061 Then
            ' Answer "2" from slot 1. The long case text stays in a single slot.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->絶飲食とする"
            moji1(1) = "<! 2 On ->水分を摂取してもらう"
            moji1(2) = "<! 3 Off ->角砂糖を摂取してもらう"
            moji1(3) = "<! 4 Off ->抗菌薬の使用を医師と相談する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 61 $Kot 2 ->"
            moji2(1) = "<! 0 ->８２歳の男性。介護老人保健施設に入所中。脳卒中による片麻痺はあるが他に慢性疾患はない。８月のある朝ケースワーカーから元気がないと看護師に相談があった。体温３７.５℃、意識レベルや他のバイタルサインに異常はない。皮膚は乾燥気味。最後の排尿は昨夜で濃縮尿だが混濁や排尿時痛はなかった。下痢や嘔吐はない。対応で優先度が高いのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099062 Then
            ' Slot 2 is On, giving "3".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->半減期が短縮する"
            moji1(1) = "<! 2 Off ->水溶性薬物の血漿濃度が低下する"
            moji1(2) = "<! 3 On ->脂溶性薬物が体内に蓄積しやすくなる"
            moji1(3) = "<! 4 Off ->血漿蛋白と結合する薬物は薬効が低下する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 62 $Kot 3 ->"
            moji2(1) = "<! 0 ->加齢による薬物動態への影響で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099063 Then
            ' Answer "2" from slot 1. The other three choices are Off.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->身体各部の発達の臨界期は一定である"
            moji1(1) = "<! 2 On ->脳神経系は乳幼児期に急速に発達する"
            moji1(2) = "<! 3 Off ->基本的な運動発達は脚部から上方へ向かう"
            moji1(3) = "<! 4 Off ->新生児期には遺伝よりも環境の影響が大きい"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 63 $Kot 2 ->"
            moji2(1) = "<! 0 ->子供の発達・発育で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099064 Then
            ' Slot 1 carries On, so "2", matching $Kot 2.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->就寝前にビデオを見せる"
            moji1(1) = "<! 2 On ->泣いているときに抱っこをする"
            moji1(2) = "<! 3 Off ->けんかのときの謝り方を教える"
            moji1(3) = "<! 4 Off ->危ないことをしていたら注意する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 64 $Kot 2 ->"
            moji2(1) = "<! 0 ->乳幼児のアタッチメント（愛着）の成立に必要な関わりはどれか"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099065 Then
            ' Answer "4" from slot 3. The stem asks for the statement that is wrong, but the scan
            ' reads only the markers, so the On here still decides what is returned.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->号泣は別離の初期にしばしば認められる反応である"
            moji1(1) = "<! 2 Off ->食事を受け付けないことは別離に対する抗議の表れである"
            moji1(2) = "<! 3 Off ->周囲に関心を示すようになっても親との面会は重要である"
            moji1(3) = "<! 4 On ->看護師の世話を受け入れることは別離のストレスが消失したことを示す"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 65 $Kot 4 ->"
            moji2(1) = "<! 0 ->親の付き添いなしで入院している２歳児。入院当初は号泣し、介助しても食事を受け付けなかった。入院が長期になるにつれ周囲に関心を示し、看護師の世話を受け入れるようになった。子どもの反応のアセスメントで誤っているのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099066 Then
            ' Slot 3 is On, so "4".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->硬貨"
            moji1(1) = "<! 2 Off ->玩具"
            moji1(2) = "<! 3 Off ->医薬品"
            moji1(3) = "<! 4 On ->たばこ"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 66 $Kot 4 ->"
            moji2(1) = "<! 0 ->最近１０年の乳幼児の誤飲で最も頻度が高いのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099067 Then
            ' Answer "3" from slot 2. The stem is one line.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->夫の希望を優先して検査を受けないほうがよいと助言する"
            moji1(1) = "<! 2 Off ->本人の希望を優先して検査を受けるように促す"
            moji1(2) = "<! 3 On ->夫婦で相談して決定することを勧める"
            moji1(3) = "<! 4 Off ->親族会議で決定することを勧める"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 67 $Kot 3 ->"
            moji2(1) = "<! 0 ->４０歳の初産婦。「高齢のため羊水検査を希望しているが、夫が受けなくてもよいと言っているため、検査を受けるかどうか迷っている」と言う。対応で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099068 Then
            ' Slot 3 carries On, giving "4", matching $Kot 4.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->塩類を多く含む"
            moji1(1) = "<! 2 Off ->蛋白質を多く含む"
            moji1(2) = "<! 3 Off ->免疫物質を多く含む"
            moji1(3) = "<! 4 On ->１００mlあたりのエネルギー量が高い"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 68 $Kot 4 ->"
            moji2(1) = "<! 0 ->初乳と比較した成乳の特徴で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099069 Then
            ' Answer "1" from slot 0. com = 2 returns 一般問題.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->出産後１０日以内にみられる"
            moji1(1) = "<! 2 Off ->症状の消失には１か月以上を要する"
            moji1(2) = "<! 3 Off ->日本における発症頻度は約５０％である"
            moji1(3) = "<! 4 Off ->症状を認めた場合には母子を分離したケアが基本となる"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 69 $Kot 1 ->"
            moji2(1) = "<! 0 ->マタニティブルーズで正しいのはどれか"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099070 Then
            ' Slot 3 is On, so "4".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->症状の弊害について説明する"
            moji1(1) = "<! 2 Off ->気にしないように繰り返し話す"
            moji1(2) = "<! 3 Off ->症状の無意味さについて説明する"
            moji1(3) = "<! 4 On ->不安や葛藤のつらさを受け止める"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 70 $Kot 4 ->"
            moji2(1) = "<! 0 ->強迫症状を持つ患者への看護で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099071 Then
            ' Answer "3" from slot 2. The SSRI text in the stem is not scanned.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->「心配する必要はありません」"
            moji1(1) = "<! 2 Off ->「我慢して内服を続けてください」"
            moji1(2) = "<! 3 On ->「外来を受診して医師に相談してみましょう」"
            moji1(3) = "<! 4 Off ->「すぐに内服を止めしばらく様子をみて下さい」"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 71 $Kot 3 ->"
            moji2(1) = "<! 0 ->SSRI〈選択的セロトニン再取り込み阻害薬〉による治療開始後２０日が経過した外来患者から電話で問い合わせがあった。２日前から薬の処方量が増え、そのとおりに内服したところ、吐気が出現して困っていると訴えている。外来看護師の対応で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099072 Then
            ' Slot 0 carries On, giving "1".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->社会復帰の促進"
            moji1(1) = "<! 2 Off ->責任能力の判定"
            moji1(2) = "<! 3 Off ->刑務所での精神科治療"
            moji1(3) = "<! 4 Off ->医療少年院での精神科治療"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 72 $Kot 1 ->"
            moji2(1) = "<! 0 ->心神喪失等の状態で重大な他害行為を行った者の医療及び観察に関する法律の目的はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099073 Then
            ' First five-choice block. Slot 1 is On, so the answer is "2", and the page list has
            ' five items because slot 4 is filled and slot 5 is empty.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->総頸動脈"
            moji1(1) = "<! 2 On ->外腸骨動脈"
            moji1(2) = "<! 3 Off ->橈骨動脈"
            moji1(3) = "<! 4 Off ->大腿動脈"
            ' Five-choice question: slot 4 is filled. The answer scan checks slots 0 to 4 only, so
            ' a choice put in slot 5 would show on the page but never be scored.
            moji1(4) = "<! 5 Off ->足背動脈"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 73 $Kot 2 ->"
            moji2(1) = "<! 0 ->体表からの触診で最も触れにくいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099074 Then
            ' Five choices with the On in slot 1, so the result is "2".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->川崎病"
            moji1(1) = "<! 2 On ->血友病"
            moji1(2) = "<! 3 Off ->B型肝炎"
            moji1(3) = "<! 4 Off ->マラリア"
            moji1(4) = "<! 5 Off ->サルコイドーシス"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 74 $Kot 2 ->"
            moji2(1) = "<! 0 ->遺伝病はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099075 Then
            ' Slot 3 is On among five choices, so the scan returns "4". The fifth choice is Off
            ' and adds no digit.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->安全な場所に患者を移動する"
            moji1(1) = "<! 2 Off ->身体を揺らして反応を見る"
            moji1(2) = "<! 3 Off ->心臓マッサージを行う"
            moji1(3) = "<! 4 On ->大きな声で呼びかける"
            moji1(4) = "<! 5 Off ->気道を確保する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 75 $Kot 4 ->"
            moji2(1) = "<! 0 ->入院患者が病棟の廊下で倒れていた。最初に行うのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099076 Then
            ' Answer "2" from slot 1 of five, matching $Kot 2.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->利用者は高齢者に限定される"
            moji1(1) = "<! 2 On ->常勤換算で２.５名以上の看護職員が必要である"
            moji1(2) = "<! 3 Off ->訪問サービスの提供は看護職でなければならない"
            moji1(3) = "<! 4 Off ->勤務する看護師は臨床経験５年以上と定められている"
            moji1(4) = "<! 5 Off ->訪問看護ステーションは２４時間体制を義務付けられている"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 76 $Kot 2 ->"
            moji2(1) = "<! 0 ->指定訪問看護ステーションで正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099077 Then
            ' Slot 2 is On, giving "3". The page list shows five items.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->肺塞栓症"
            moji1(1) = "<! 2 Off ->肺繊維症"
            moji1(2) = "<! 3 On ->気管支喘息"
            moji1(3) = "<! 4 Off ->重症筋無力症"
            moji1(4) = "<! 5 Off ->過換気症候群"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 77 $Kot 3 ->"
            moji2(1) = "<! 0 ->肺活量の低下は著しくないが、１秒率が低下するのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099078 Then
            ' The On is in slot 4, the fifth choice, so only the fifth InStr check matches and the
            ' answer is "5".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->外出血がなければショックにはならない"
            moji1(1) = "<! 2 Off ->首から下の痛覚は消失している"
            moji1(2) = "<! 3 Off ->麻痺の範囲は今後拡大する"
            moji1(3) = "<! 4 Off ->経口挿管を必要とする"
            moji1(4) = "<! 5 On ->排尿障害が起こる"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 78 $Kot 5 ->"
            moji2(1) = "<! 0 ->２６歳の男性。オートバイの転倒事故で第６頸髄レベルの頸髄損傷と診断された。入院時の患者の状況で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099079 Then
            ' Again the fifth choice is correct, so the scan gives "5", matching $Kot 5.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->１８トリソミー ――――――――――― 巨舌"
            moji1(1) = "<! 2 Off ->クラインフェルター症候群 ――――― 多毛"
            moji1(2) = "<! 3 Off ->ターナー症候群 ―――――――――― 高身長"
            moji1(3) = "<! 4 Off ->マルファン症候群 ――――――――― 低身長"
            moji1(4) = "<! 5 On ->ダウン症候群 ――――――――――― 筋緊張低下"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 79 $Kot 5 ->"
            moji2(1) = "<! 0 ->先天異常と症状の組み合わせで正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099080 Then
            ' Slot 1 carries On, so the result is "2".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->高血圧"
            moji1(1) = "<! 2 On ->高血糖"
            moji1(2) = "<! 3 Off ->高尿酸血症"
            moji1(3) = "<! 4 Off ->高アンモニア血症"
            moji1(4) = "<! 5 Off ->高ナトリウム血症"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 80 $Kot 2 ->"
            moji2(1) = "<! 0 ->オランザピン（非定型抗精神病薬）内服中の患者で最も注意しなければならないのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099081 Then
            ' Two slots, 0 and 2, carry On. The scan appends "1" and then "3".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->単球"
            moji1(1) = "<! 2 Off ->赤血球"
            moji1(2) = "<! 3 On ->好中球"
            moji1(3) = "<! 4 Off ->Tリンパ球"
            moji1(4) = "<! 5 Off ->Bリンパ球"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            ' Two correct choices, so "$Kot" holds both numbers. The scan appends digits in choice
            ' order, so choices 1 and 3 return "13".
            moji2(0) = "<! $Da 99 $am $mon 81 $Kot 13 ->"
            moji2(1) = "<! 0 ->貪食を行う細胞はどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099082 Then
            ' On in slots 1 and 3 gives "24", matching $Kot 24. Both digits come from the first
            ' pass, so the second pass never runs.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->発汗"
            moji1(1) = "<! 2 On ->縮瞳"
            moji1(2) = "<! 3 Off ->尿量減少"
            moji1(3) = "<! 4 On ->心拍数減少"
            moji1(4) = "<! 5 Off ->消化管運動抑制"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 82 $Kot 24 ->"
            moji2(1) = "<! 0 ->副交感神経の作用はどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099083 Then
            ' Slots 0 and 4 are On, so the digits are "15".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->成年後見制度の利用"
            moji1(1) = "<! 2 Off ->ホームヘルパーによる通帳管理"
            moji1(2) = "<! 3 Off ->訪問看護ステーションでの通帳管理"
            moji1(3) = "<! 4 Off ->訪問看護師による甥の貯金使用状況の監視"
            moji1(4) = "<! 5 On ->社会福祉協議会の金銭管理サービスの利用"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 83 $Kot 15 ->"
            moji2(1) = "<! 0 ->認知症が進行中の７６歳の男性。貯金通帳の管理は唯一の肉親である甥が行っているが、勝手に貯金を使っている様子である。ケアカンファレンスへの提案として適切なのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099084 Then
            ' Slots 1 and 4 are On, giving "25". The stem puts text, an image and the question in
            ' slots 1 to 3.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->下血"
            moji1(1) = "<! 2 On ->嘔吐"
            moji1(2) = "<! 3 Off ->尿閉"
            moji1(3) = "<! 4 Off ->振戦"
            moji1(4) = "<! 5 On ->排ガス停止"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 84 $Kot 25 ->"
            moji2(1) = "<! 0 ->５８歳の男性。腹痛と腹部膨満とを主訴に救急外来を受診した。来院時の立位腹部エックス線写真に示す。"
            moji2(2) = "<! 0 $zu -><IMG SRC=@$oi\099\099AM084_B.jpg@ align=@center@ >  "
            moji2(3) = "<! 0 ->この患者の症状として考えられるのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099085 Then
            ' On in slots 2 and 3 yields "34".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->温めると容易に体温が上昇する"
            moji1(1) = "<! 2 Off ->暑さ・寒さに対する感受性が高い"
            moji1(2) = "<! 3 On ->発汗にはより高い体温が必要である"
            moji1(3) = "<! 4 On ->骨格筋が減少して熱産生能が低下する"
            moji1(4) = "<! 5 Off ->抹消血管収縮反応が亢進し熱が逃げにくい"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 85 $Kot 34 ->"
            moji2(1) = "<! 0 ->老年期の体温調節で正しいのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099086 Then
            ' Slots 0 and 3 give "14". The stem is split over three slots, so the page shows three
            ' lines, the last being the instruction to choose two.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->残尿を調べる"
            moji1(1) = "<! 2 Off ->定期的な排尿誘導を行う"
            moji1(2) = "<! 3 Off ->骨盤底筋運動の指導をする"
            moji1(3) = "<! 4 On ->抗コリン薬の服薬状況を確認する"
            moji1(4) = "<! 5 Off ->２,０００ml/日以上の水分摂取を勧める"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 86 $Kot 14 ->"
            moji2(1) = "<! 0 ->７５歳の女性。パーキンソン病と診断され、レボドパ（L-dopa）と抗コリン薬とが投与されている。"
            moji2(2) = "<! 0 ->最近、尿意はあるが尿が出にくく、気が付くと尿が漏れているという。対応で正しいのはどれか。"
            moji2(3) = "<! 0 ->２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099087 Then
            ' Slots 0 and 1 are On, so the answer is "12".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->介護、機能訓練及び医療を行う"
            moji1(1) = "<! 2 On ->常勤医の配置が義務付けられている"
            moji1(2) = "<! 3 Off ->入所者１００人当たりの看護師数は３人である"
            moji1(3) = "<! 4 Off ->希望すれば訪問看護サービスを受けることができる"
            moji1(4) = "<! 5 Off ->介護保険で要支援と認定された者も対象に含まれる"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 87 $Kot 12 ->"
            moji2(1) = "<! 0 ->介護老人保健施設について正しいのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099088 Then
            ' On in slots 0 and 3 gives "14", matching $Kot 14.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->人工妊娠中絶"
            moji1(1) = "<! 2 Off ->助産施設への入所"
            moji1(2) = "<! 3 Off ->妊産婦の訪問指導"
            moji1(3) = "<! 4 On ->受胎調節の実地指導"
            moji1(4) = "<! 5 Off ->妊産婦等にかかわる危険有害業務の就業制限"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 88 $Kot 14 ->"
            moji2(1) = "<! 0 ->母体保護法が規定しているのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099089 Then
            ' Slots 0 and 4 give "15". The stem is one line.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->胎盤が完成している"
            moji1(1) = "<! 2 Off ->初産婦は胎動を感じる"
            moji1(2) = "<! 3 Off ->胎児の体重は約５００ｇである"
            moji1(3) = "<! 4 Off ->基礎体温は高温相を維持している"
            moji1(4) = "<! 5 On ->超音波ドプラ法で胎児心音を聴取できる"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 89 $Kot 15 ->"
            moji2(1) = "<! 0 ->妊娠１６週の状況で正しいのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099090 Then
            ' On in slots 2 and 3 yields "34". This is the last 一般問題 block in the 1099 range.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->成人期に最も起こりやすい"
            moji1(1) = "<! 2 Off ->身体疾患患者には起こりにくい"
            moji1(2) = "<! 3 On ->対処機制が乏しい場合に起こりやすい"
            moji1(3) = "<! 4 On ->乗り越えることで成長する可能性をもつ"
            moji1(4) = "<! 5 Off ->フラッシュバックを伴うことが必要条件である"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 90 $Kot 34 ->"
            moji2(1) = "<! 0 ->危機の説明で適切なのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099091 Then
            ' From 091 on, the section name is "状況設定問題". These questions come in runs of three
            ' that share one case text.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            ' Slot 0 is On, giving "1" for this first 状況設定問題 question.
            moji1(0) = "<! 1 On ->ADLの維持"
            moji1(1) = "<! 2 Off ->関節拘縮予防"
            moji1(2) = "<! 3 Off ->褥瘡発生予防"
            moji1(3) = "<! 4 Off ->地域社会との交流"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 91 $Kot 1 ->"
            ' Case-based questions put a fixed lead-in at slot 1, the shared case text at slot 2,
            ' and the question at slot 3, or at slots 3 and 4 when split.
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 1099092 and 1099093, so edit all three together.
            moji2(2) = "<! 0 ->６２歳の男性。５８歳の妻と２５歳の長男との３人暮らし。脳梗塞で左片麻痺があり、要介護３。言葉は不自由であるが意思疎通は図れる。現在、通所介護を週１回、病院のリハビリテーションを月２回。訪問看護を週１回利用している。通所介護では仲間との交流があり満足している。リハビリテーションでは主に立位保持と車椅子移乗練習を行っている。主な介護者は妻で介護を始めて２年になるが、健康状態は良好である。ケアプランの総合的な援助の方針は「安全で自立した生活を支援する」であった。"
            moji2(3) = "<! 0 ->看護目標で最も優先度が高いのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099092 Then
            ' Slot 1 is On, so the answer is "2". The case text in slot 2 repeats the text of
            ' 1099091 exactly, and only slot 3 differs.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->「入浴は通所介護だけにしましょう」"
            moji1(1) = "<! 2 On ->「ケアマネジャーと相談してみましょう」"
            moji1(2) = "<! 3 Off ->「自宅での入浴は息子さんに任せましょう」"
            moji1(3) = "<! 4 Off ->「地域包括支援センターに相談しましょう」"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 92 $Kot 2 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->６２歳の男性。５８歳の妻と２５歳の長男との３人暮らし。脳梗塞で左片麻痺があり、要介護３。言葉は不自由であるが意思疎通は図れる。現在、通所介護を週１回、病院のリハビリテーションを月２回。訪問看護を週１回利用している。通所介護では仲間との交流があり満足している。リハビリテーションでは主に立位保持と車椅子移乗練習を行っている。主な介護者は妻で介護を始めて２年になるが、健康状態は良好である。ケアプランの総合的な援助の方針は「安全で自立した生活を支援する」であった。"
            moji2(3) = "<! 0 ->これまでは通所介護と自宅とで週１回ずつ入浴し、月に一度は息子も手伝っている。妻から「最近腰が痛くて、お風呂の介助が負担になってきました。どうしたらよいでしょうか」と相談があった。訪問看護師の対応で最も適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099093 Then
            ' Answer "1" from slot 0. This stem fills slots 1 to 4, so the page loop writes four
            ' lines and then stops at the empty slot 5.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->電動車椅子の貸与"
            moji1(1) = "<! 2 Off ->タクシー料金の助成"
            moji1(2) = "<! 3 Off ->ホームヘルパーの派遣"
            moji1(3) = "<! 4 Off ->ガイドヘルパーの派遣"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 93 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->６２歳の男性。５８歳の妻と２５歳の長男との３人暮らし。脳梗塞で左片麻痺があり、要介護３。言葉は不自由であるが意思疎通は図れる。現在、通所介護を週１回、病院のリハビリテーションを月２回。訪問看護を週１回利用している。通所介護では仲間との交流があり満足している。リハビリテーションでは主に立位保持と車椅子移乗練習を行っている。主な介護者は妻で介護を始めて２年になるが、健康状態は良好である。ケアプランの総合的な援助の方針は「安全で自立した生活を支援する」であった。"
            moji2(3) = "<! 0 ->３ヵ月後、ひとりで車椅子移乗ができるようになった。男性は「自分の行きたいところに出かけて気分転換したい」と言う。"
            moji2(4) = "<! 0 ->自立度をさらに高めるために、介護保険で利用できるサービスで適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099094 Then
            ' On in slots 0 and 4 gives "15". com = 2 returns 状況設定問題.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->症状の内容や程度を聞き取り主治医に報告する"
            moji1(1) = "<! 2 Off ->在宅では症状管理が困難であるため入院を勧める"
            moji1(2) = "<! 3 Off ->マッサージや音楽療法などの補助療法は行わない"
            moji1(3) = "<! 4 Off ->治療している段階なので麻薬性鎮痛剤は使用しない"
            moji1(4) = "<! 5 On ->主治医との連携のもとに看護師が処方された薬剤を調整する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 94 $Kot 15 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 1099095 and 1099096, so edit all three together.
            moji2(2) = "<! 0 ->７８歳の女性。８２歳の夫と２人暮らし。５年前に乳癌と診断され、乳房の切除術を受けた。最近、肺とリンパ節への転移が認められたため、外来で化学療法が始まった。要介護２で、室内は手すりで歩行が可能であるが、通所などの外出時は疲れやすいため車椅子を使用している。夫のADLは自立しており、通所の介助をしている。"
            moji2(3) = "<! 0 ->訪問看護を開始したところ「化学療法の後は気持ちが悪く、胸が痛くなる」と訴えた。主治医からは症状を軽減するための薬剤が処方されている。症状への対応で正しいのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099095 Then
            ' Slot 2 is On, so "3". Slot 3 holds this question's own follow-up text, and slots 1
            ' and 2 match 1099094.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->日中の坐位時間を増やすよう勧める"
            moji1(1) = "<! 2 Off ->介護用ベッドを導入するよう勧める"
            moji1(2) = "<! 3 On ->食べたいものを食べるように勧める"
            moji1(3) = "<! 4 Off ->トイレには行かずおむつに排尿するよう勧める"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 95 $Kot 3 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->７８歳の女性。８２歳の夫と２人暮らし。５年前に乳癌と診断され、乳房の切除術を受けた。最近、肺とリンパ節への転移が認められたため、外来で化学療法が始まった。要介護２で、室内は手すりで歩行が可能であるが、通所などの外出時は疲れやすいため車椅子を使用している。夫のADLは自立しており、通所の介助をしている。"
            moji2(3) = "<! 0 ->３か月後肝臓への転移が認められた。体力が低下したため化学療法は中止となり、訪問診察が開始となった。食事とトイレ以外は臥床しがちになったが、介護用ベッドの利用は「病院のようで嫌だ」と拒否している。食事摂取量が減り、血液検査で総蛋白６.０g/dl、アルブミン３.０g/dlであった。訪問看護師が訪問すると布団で失禁していた。適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099096 Then
            ' Slots 1 and 2 are On among five choices, giving "23".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->入眠中は２時間ごとに体位変換するよう夫に依頼する"
            moji1(1) = "<! 2 On ->経口栄養剤の処方について主治医と調整する"
            moji1(2) = "<! 3 On ->体圧分散マットに交換することを提案する"
            moji1(3) = "<! 4 Off ->訪問介護を導入し、褥瘡処置を依頼する"
            moji1(4) = "<! 5 Off ->直ちに膀胱留置カテーテルを留置する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 96 $Kot 23 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->７８歳の女性。８２歳の夫と２人暮らし。５年前に乳癌と診断され、乳房の切除術を受けた。最近、肺とリンパ節への転移が認められたため、外来で化学療法が始まった。要介護２で、室内は手すりで歩行が可能であるが、通所などの外出時は疲れやすいため車椅子を使用している。夫のADLは自立しており、通所の介助をしている。"
            moji2(3) = "<! 0 ->２週間後、仙骨部に２×３cmの水疱が認められた。日中、傾眠傾向となったが声かけには覚醒し、介助で起き上がることはできる。会話は明瞭で苦痛症状はない。食事摂取量は少なく、血液検査で総蛋白５.０g/dl、アルブミン２.７g/dlとなった。褥瘡への対応で適切なのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099097 Then
            ' Slot 1 carries On, so the result is "2", matching $Kot 2.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->膿胸"
            moji1(1) = "<! 2 On ->血性泡沫痰"
            moji1(2) = "<! 3 Off ->下肢静脈瘤"
            moji1(3) = "<! 4 Off ->心タンポナーデ"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 97 $Kot 2 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 1099098 and 1099099, so edit all three together.
            moji2(2) = "<! 0 ->４８歳の男性。電気製品の販売員。労作時の息切れと易疲労感とを主訴に来院し、拡張型心筋症と診断され入院となった。入院時の脈拍１１２/分。血圧９８/８２mmHg。起坐呼吸をしている。"
            moji2(3) = "<! 0 ->最も起こりやすいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099098 Then
            ' The label loop numbers these four images 1 to 4 from their slot indexes, and the
            ' returned answer is "3".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            ' Image choices with the correct one in slot 2. Slot 0 still carries "$oi", which is
            ' what selects the image layout.
            moji1(0) = "<! 1 Off $zu -><IMG SRC=@$oi\099\099AM098_0.jpg@ align=@center@ >  "
            moji1(1) = "<! 2 Off $zu -><IMG SRC=@$oi\099\099AM098_1.jpg@ align=@center@ >  "
            moji1(2) = "<! 3 On $zu -><IMG SRC=@$oi\099\099AM098_2.jpg@ align=@center@ >  "
            moji1(3) = "<! 4 Off $zu -><IMG SRC=@$oi\099\099AM098_3.jpg@ align=@center@ >  "
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 98 $Kot 3 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->４８歳の男性。電気製品の販売員。労作時の息切れと易疲労感とを主訴に来院し、拡張型心筋症と診断され入院となった。入院時の脈拍１１２/分。血圧９８/８２mmHg。起坐呼吸をしている。"
            moji2(3) = "<! 0 ->心不全症状と不整脈に対する薬物療法で症状が改善したため退院となった。退院２週後出勤途中に駅で突然意識を消失し、救急搬送された病院で完全房室ブロック（Ⅲ度房室ブロック）によるアダムス・ストークス症候群と診断された。このときの心電図はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099099 Then
            ' Slot 2 is On, so "3". The case text matches 1099097.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->パソコン"
            moji1(1) = "<! 2 Off ->電気毛布"
            moji1(2) = "<! 3 On ->電磁調理器"
            moji1(3) = "<! 4 Off ->ＩＣレコーダー"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 99 $Kot 3 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->４８歳の男性。電気製品の販売員。労作時の息切れと易疲労感とを主訴に来院し、拡張型心筋症と診断され入院となった。入院時の脈拍１１２/分。血圧９８/８２mmHg。起坐呼吸をしている。"
            moji2(3) = "<! 0 ->その後意識が回復し、退院に向け恒久的ペースメーカー植え込み術が行われた。職場復帰後、売り場担当を避けたほうがよい電気製品はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099100 Then
            ' On in slots 1 and 3 gives "24". There are five choices.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->腹部を穿刺して行う"
            moji1(1) = "<! 2 On ->治療後５～６時間穿刺部を圧迫する"
            moji1(2) = "<! 3 Off ->治療後１日は絶食である"
            moji1(3) = "<! 4 On ->治療後に発熱することがある"
            moji1(4) = "<! 5 Off ->治療ではエタノールを使用する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 100 $Kot 24 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 1099101 and 1099102, so edit all three together.
            moji2(2) = "<! 0 ->６０歳の男性。会社役員。１０年前にC型肝炎と診断され通院治療を続けている。１か月前の定期受診で肝細胞癌を指摘され、TEA〈肝動脈塞栓療法〉を受けることとなった。"
            moji2(3) = "<! 0 ->TEAの説明で適切なのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099101 Then
            ' Slots 1 and 2 are On, so the answer is "23".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->プロトロンビン活性が改善する"
            moji1(1) = "<! 2 On ->血栓が発生する危険性がある"
            moji1(2) = "<! 3 On ->止血しづらい可能性がある"
            moji1(3) = "<! 4 Off ->蛋白質合成機能が改善する"
            moji1(4) = "<! 5 Off ->ALT値が改善する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 101 $Kot 23 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->６０歳の男性。会社役員。１０年前にC型肝炎と診断され通院治療を続けている。１か月前の定期受診で肝細胞癌を指摘され、TEA〈肝動脈塞栓療法〉を受けることとなった。"
            moji2(3) = "<! 0 ->治療前の血液検査ではアルブミン２.８g/dl、AST（GOT）１２３IU/l、ALT（GPT）１３０IU/l、プロトロンビン活性（PT%）５８％、（基準８０～１２０）であった。TEA後の状態で正しいのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099102 Then
            ' Answer "1" from slot 0. The case text matches 1099100.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->むくみや体重の変化に注意する"
            moji1(1) = "<! 2 Off ->食直後の運動は効果的である"
            moji1(2) = "<! 3 Off ->食事で鉄分の摂取を増やす"
            moji1(3) = "<! 4 Off ->半年間の休職を勧める"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 102 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->６０歳の男性。会社役員。１０年前にC型肝炎と診断され通院治療を続けている。１か月前の定期受診で肝細胞癌を指摘され、TEA〈肝動脈塞栓療法〉を受けることとなった。"
            moji2(3) = "<! 0 ->順調に経過し、明日退院予定となった。退院指導で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099103 Then
            ' Slot 0 is On, giving "1".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->頭痛"
            moji1(1) = "<! 2 Off ->頻脈"
            moji1(2) = "<! 3 Off ->体温上昇"
            moji1(3) = "<! 4 Off ->左下肢のしびれ"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 103 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 1099104 and 1099105, so edit all three together.
            moji2(2) = "<! 0 ->６２歳の男性。妻との２人暮らし。５５歳から高血圧で内服治療中。朝の散歩を日課としていたが、２日前から歩行時に右下肢がもつれる感じがあった。今朝の散歩時、立位がとれない状態になったため、妻に伴われて救急外来を受診した。頭部CTで左硬膜下血腫が脳実質を圧迫しており、緊急手術目的で入院した。入院時、意識は清明。体温３６.７℃。呼吸数１６/分。脈拍６６/分。血圧１４０/７０mmHg。経皮的動脈血酸素飽和度〈SpO２〉９７％。瞳孔両側２mm、対光反射は正常。頭痛と嘔吐とはなく、全身状態も安定していた。"
            moji2(3) = "<! 0 ->手術開始が２時間後と決まった。意識状態に変化はない。手術が開始されるまでに最も出現しやすい症状はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099104 Then
            ' Answer "3" from slot 2. The choices are quoted speech in full-width brackets.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->「命にかかわらない右足のことは今は考えないでください」"
            moji1(1) = "<! 2 Off ->「手術は２時間後の予定ですから落ち着いてください」"
            moji1(2) = "<! 3 On ->「手術をすれば状態が改善する可能性があります」"
            moji1(3) = "<! 4 Off ->「奥さんが動揺してはいけません」"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 104 $Kot 3 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->６２歳の男性。妻との２人暮らし。５５歳から高血圧で内服治療中。朝の散歩を日課としていたが、２日前から歩行時に右下肢がもつれる感じがあった。今朝の散歩時、立位がとれない状態になったため、妻に伴われて救急外来を受診した。頭部CTで左硬膜下血腫が脳実質を圧迫しており、緊急手術目的で入院した。入院時、意識は清明。体温３６.７℃。呼吸数１６/分。脈拍６６/分。血圧１４０/７０mmHg。経皮的動脈血酸素飽和度〈SpO２〉９７％。瞳孔両側２mm、対光反射は正常。頭痛と嘔吐とはなく、全身状態も安定していた。"
            moji2(3) = "<! 0 ->医師から手術が必要と説明を受けた妻は「右足がもつれただけで、緊急手術になると聞いて頭が真っ白になり、医師からの説明も何も聞こえませんでした」と看護師に話す。妻への説明で最も適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099105 Then
            ' Slot 0 carries On, so "1". The JCS text in choice 2 contains no "On".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->血圧を下げる必要がある"
            moji1(1) = "<! 2 Off ->意識レベルはJCSⅡ-１０である"
            moji1(2) = "<! 3 Off ->ベッドの３０度挙上が必要である"
            moji1(3) = "<! 4 Off ->頭蓋内圧亢進症状が出現している"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 105 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->６２歳の男性。妻との２人暮らし。５５歳から高血圧で内服治療中。朝の散歩を日課としていたが、２日前から歩行時に右下肢がもつれる感じがあった。今朝の散歩時、立位がとれない状態になったため、妻に伴われて救急外来を受診した。頭部CTで左硬膜下血腫が脳実質を圧迫しており、緊急手術目的で入院した。入院時、意識は清明。体温３６.７℃。呼吸数１６/分。脈拍６６/分。血圧１４０/７０mmHg。経皮的動脈血酸素飽和度〈SpO２〉９７％。瞳孔両側２mm、対光反射は正常。頭痛と嘔吐とはなく、全身状態も安定していた。"
            moji2(3) = "<! 0 ->左穿頭血腫洗浄ドレナージ術が施行され帰棟した。術直後の観察では、意識は刺激しなくても覚醒しているが、いまひとつはっきりしない状態である。頭痛と嘔吐とはない。体温３６.７℃。呼吸数２０/分。脈拍８２/分。血圧１９０/９０mmHg。経皮的動脈血酸素飽和度（SpO２）９９％。硬膜下ドレーンから少量の排液がみられる。術直後のアセスメントで正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099106 Then
            ' On in slots 1 and 2 yields "23". There are five choices.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->眼痛"
            moji1(1) = "<! 2 On ->霧視"
            moji1(2) = "<! 3 On ->羞明"
            moji1(3) = "<! 4 Off ->飛蚊症"
            moji1(4) = "<! 5 Off ->周辺視野欠損"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 106 $Kot 23 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 1099107 and 1099108, so edit all three together.
            moji2(2) = "<! 0 ->８５歳の女性。数年前に白内障と診断された。視力障害が強くなり転倒や衝突が多くなったため、片眼（右眼）の手術予定で入院した。軽度認知症で短期記憶障害がある。"
            moji2(3) = "<! 0 ->確認すべき眼症状はどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099107 Then
            ' Slot 0 is On, so "1".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->「何が怖いか教えてください」"
            moji1(1) = "<! 2 Off ->「目薬が嫌でしたらやめましょう」"
            moji1(2) = "<! 3 Off ->「部屋を暗くして休んでから目薬をしますね」"
            moji1(3) = "<! 4 Off ->「体の向きを横にして目薬を入れましょうか」"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 107 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->８５歳の女性。数年前に白内障と診断された。視力障害が強くなり転倒や衝突が多くなったため、片眼（右眼）の手術予定で入院した。軽度認知症で短期記憶障害がある。"
            moji2(3) = "<! 0 ->超音波乳化吸引術・眼内レンズ挿入術の術後１日。仰臥位で右目に抗菌薬の点眼をしようとすると、その度に「何をするのよ、怖い」と叫び、払いのける。点眼時の対応で最も適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099108 Then
            ' Answer "1" from slot 0. The case text matches 1099106.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->便秘予防に努める"
            moji1(1) = "<! 2 Off ->なるべく自分で点眼する"
            moji1(2) = "<! 3 Off ->退院翌日からシャワーで洗髪ができる"
            moji1(3) = "<! 4 Off ->視力が改善したので転倒の危険性は少ない"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 108 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->８５歳の女性。数年前に白内障と診断された。視力障害が強くなり転倒や衝突が多くなったため、片眼（右眼）の手術予定で入院した。軽度認知症で短期記憶障害がある。"
            moji2(3) = "<! 0 ->順調に経過し、術後３日で退院することとなった。退院時の家族への説明で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099109 Then
            ' Slots 1 and 3 are On, giving "24".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->大泉門の膨隆"
            moji1(1) = "<! 2 On ->項部硬直"
            moji1(2) = "<! 3 Off ->眼瞼下垂"
            moji1(3) = "<! 4 On ->嘔吐"
            moji1(4) = "<! 5 Off ->黄疸"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 109 $Kot 24 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 1099110 and 1099111, so edit all three together.
            moji2(2) = "<! 0 ->４歳の男児。５日前から咳嗽と鼻汁とが出現し、食事摂取量が減っていた。本日、起床時から機嫌が悪く３８.９℃の発熱が見られた。水分を与えようとしたところ突然全身がガクガクするけいれんを起こしたため、救急搬入された。"
            moji2(3) = "<! 0 ->髄膜炎が疑われた。男児にみられる可能性が高いのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099110 Then
            ' Answer "3" from slot 2. There are four choices.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->男児に腹臥位になってもらう"
            moji1(1) = "<! 2 Off ->「痛くないから大丈夫」と説明する"
            moji1(2) = "<! 3 On ->穿刺する前に「チクっとするよ」と声をかける"
            moji1(3) = "<! 4 Off ->穿刺時の抑制を家族に任せる"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 110 $Kot 3 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->４歳の男児。５日前から咳嗽と鼻汁とが出現し、食事摂取量が減っていた。本日、起床時から機嫌が悪く３８.９℃の発熱が見られた。水分を与えようとしたところ突然全身がガクガクするけいれんを起こしたため、救急搬入された。"
            moji2(3) = "<! 0 ->髄膜炎の確定診断のため腰椎穿刺を行うこととなった。検査の介助を行う際の対応で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099111 Then
            ' Slot 1 carries On, so the result is "2".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->けいれんを止める方法について説明する"
            moji1(1) = "<! 2 On ->今回の受診は決して遅くはないと伝える"
            moji1(2) = "<! 3 Off ->子どもの前で母親が泣いてはいけないと伝える"
            moji1(3) = "<! 4 Off ->気持ちが落ち着くまで子どものケアへの参加は勧めない"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 111 $Kot 2 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->４歳の男児。５日前から咳嗽と鼻汁とが出現し、食事摂取量が減っていた。本日、起床時から機嫌が悪く３８.９℃の発熱が見られた。水分を与えようとしたところ突然全身がガクガクするけいれんを起こしたため、救急搬入された。"
            moji2(3) = "<! 0 ->母親は来院時から動揺しており、診察室の中で「もっと早く病院に来れば良かった。ごめんね、ごめんね」と言って泣いている。母親への対応で最も適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099112 Then
            ' Answer "2" from slot 1. com = 2 returns 状況設定問題.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->酸素テントを用意する"
            moji1(1) = "<! 2 On ->児専用の聴診器を用意する"
            moji1(2) = "<! 3 Off ->保育器内の湿度は３０％程度とする"
            moji1(3) = "<! 4 Off ->保育器内の温度はあらかじめ３０℃前後に温めておく"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 112 $Kot 2 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 1099113 and 1099114, so edit all three together.
            moji2(2) = "<! 0 ->在胎３０週２日、１,５８０gで出産した児。出生後、NICUに搬入された。搬入時の体温３６.６℃。呼吸４８/分。心拍数１１８/分。先天的な異常は認められず、シングルウォールの保育器に収容されることとなった。"
            moji2(3) = "<! 0 ->NICUにおけるこの児の受け入れ準備で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099113 Then
            ' Slot 0 is On, so "1". The case text matches 1099112.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->「搾乳し冷凍した母乳を届けてください」"
            moji1(1) = "<! 2 Off ->「お母さんが退院したら授乳しに来てください」"
            moji1(2) = "<! 3 Off ->「赤ちゃんが直接母乳を飲めるようになるまで待ってください」"
            moji1(3) = "<! 4 Off ->「低出生体重児用のミルクをあげるので母乳はあげられません」"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 113 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->在胎３０週２日、１,５８０gで出産した児。出生後、NICUに搬入された。搬入時の体温３６.６℃。呼吸４８/分。心拍数１１８/分。先天的な異常は認められず、シングルウォールの保育器に収容されることとなった。"
            moji2(3) = "<! 0 ->面会に来た父親から「妻はまだ入院していて面会には来られないのですが、母乳が少しずつ出ていて、少しでも母乳をあげたいと言っています。どうしたらよいでしょうか」と相談があった。説明で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099114 Then
            ' Answer "1" from slot 0.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->モニター音を下げる"
            moji1(1) = "<! 2 Off ->照明を明るくしておく"
            moji1(2) = "<! 3 Off ->母親の接触は最小限にする"
            moji1(3) = "<! 4 Off ->決まった時間に清潔ケアを行う"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 114 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->在胎３０週２日、１,５８０gで出産した児。出生後、NICUに搬入された。搬入時の体温３６.６℃。呼吸４８/分。心拍数１１８/分。先天的な異常は認められず、シングルウォールの保育器に収容されることとなった。"
            moji2(3) = "<! 0 ->NICUではディベロップメンタルケアを中心とした看護を行うこととなった。適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099115 Then
            ' On in slots 2 and 4 gives "35", matching $Kot 35.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->出血傾向がみられる"
            moji1(1) = "<! 2 Off ->便はタール便である"
            moji1(2) = "<! 3 On ->体温は正常範囲である"
            moji1(3) = "<! 4 Off ->呼吸に異常がみられる"
            moji1(4) = "<! 5 On ->体重減少は生理的範囲内である"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 115 $Kot 35 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 1099116 and 1099117, so edit all three together.
            moji2(2) = "<! 0 ->生後１日の女児。在胎３９週５日、正常分娩で出生した。出生時体重３,３００ｇ。今朝の観察では体重３,１５０ｇ。体温３７.０℃。呼吸数５０/分。心拍数１４０/分。顔面に少量の点状出血、少量の性器出血と暗緑色の便が多量に見られる。"
            moji2(3) = "<! 0 ->経過のアセスメントで正しいのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099116 Then
            ' Slot 0 is On, so "1".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->「正常な範囲の黄疸ですよ」"
            moji1(1) = "<! 2 Off ->「新生児室で経過をみましょう」"
            moji1(2) = "<! 3 Off ->「母乳による黄疸かもしれませんね」"
            moji1(3) = "<! 4 Off ->「母乳の量が足りないのかもしれませんね」"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 116 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->生後１日の女児。在胎３９週５日、正常分娩で出生した。出生時体重３,３００ｇ。今朝の観察では体重３,１５０ｇ。体温３７.０℃。呼吸数５０/分。心拍数１４０/分。顔面に少量の点状出血、少量の性器出血と暗緑色の便が多量に見られる。"
            moji2(3) = "<! 0 ->生後３日。体重３,１００ｇ。体温３７.２℃。呼吸数３２/分。心拍数１３０/分。顔面から胸にかけて皮膚の黄染がみられる。血清総ビリルビン９mg/dl。排尿６回、排便３回。母子同室で母乳のみを哺乳している。母親は「赤ちゃんの皮膚が昨日よりも黄色くなってきたようです」と言う。対応で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099117 Then
            ' Answer "4" from slot 3.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->光線療法"
            moji1(1) = "<! 2 Off ->身長測定"
            moji1(2) = "<! 3 Off ->抗菌薬の点眼"
            moji1(3) = "<! 4 On ->ビタミンKの投与"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 117 $Kot 4 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->生後１日の女児。在胎３９週５日、正常分娩で出生した。出生時体重３,３００ｇ。今朝の観察では体重３,１５０ｇ。体温３７.０℃。呼吸数５０/分。心拍数１４０/分。顔面に少量の点状出血、少量の性器出血と暗緑色の便が多量に見られる。"
            moji2(3) = "<! 0 ->生後５日。体重３,１５０ｇ。血清総ビリルビン１２mg/dl。排尿８回、排便５回。白色の眼脂が少量見られるが眼瞼結膜の充血はない。母乳のみを哺乳している。翌日、退院を予定している。必要な処置はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099118 Then
            ' Slot 0 carries On, giving "1".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->せん妄"
            moji1(1) = "<! 2 Off ->躁うつ病"
            moji1(2) = "<! 3 Off ->強迫性障害"
            moji1(3) = "<! 4 Off ->コルサコフ症候群"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 118 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 1099119 and 1099120, so edit all three together.
            moji2(2) = "<! 0 ->３７歳の女性。夫との２人暮らし。３年前の結婚を機に勤めていた会社を退職した。結婚当初から、夫の帰りが遅いことに寂しさを強く感じていた。寝つきが悪くなり、当初は３５０mlのビールを飲むことでよく眠れていたが、２年前からは１日平均７２０ml以上の焼酎を飲むようになった。半年前からは昼間でも飲酒をするようになり、飲みすぎて記憶がなくなることもしばしばあった。１０日前から食欲不振と全身倦怠感とが著しくなり、３日前から食事やアルコールの摂取ができなくなった。"
            moji2(3) = "<! 0 ->本日、夫の帰宅後「家の中に虫が群がっていくのが見える」と震えながら言い、裸足で家の外に出ようとしたため、夫に伴われ救急外来を受診し、即日入院となった。入院時検査で軽度の脱水と肝機能異常とが認められた。診断で最も考えられるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099119 Then
            ' Answer "3" from slot 2. The case text matches 1099118.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->「体に問題はないから大丈夫ですよ」"
            moji1(1) = "<! 2 Off ->「寝る前に温かいものを飲めば眠れますよ」"
            moji1(2) = "<! 3 On ->「主治医に、お薬の相談をしてみましょう」"
            moji1(3) = "<! 4 Off ->「朝早く起きるようにしなければいけませんね」"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 119 $Kot 3 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->３７歳の女性。夫との２人暮らし。３年前の結婚を機に勤めていた会社を退職した。結婚当初から、夫の帰りが遅いことに寂しさを強く感じていた。寝つきが悪くなり、当初は３５０mlのビールを飲むことでよく眠れていたが、２年前からは１日平均７２０ml以上の焼酎を飲むようになった。半年前からは昼間でも飲酒をするようになり、飲みすぎて記憶がなくなることもしばしばあった。１０日前から食欲不振と全身倦怠感とが著しくなり、３日前から食事やアルコールの摂取ができなくなった。"
            moji2(3) = "<! 0 ->入院１０日、気分不快の訴えは消失し、病棟内でも落ち着いて過ごせている。入院時に認められた脱水や肝機能障害もほぼ改善した。看護師が声をかけたところ、「今まで黙っていましたが、かなり前からあまり眠れていないのです」と相談があった。対応で最も適切なものはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 1099120 Then
            ' Slot 3 is On, so "4". This is the last block of the 1099 range.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->肝機能は改善していると話す"
            moji1(1) = "<! 2 Off ->何も心配することはないと話す"
            moji1(2) = "<! 3 Off ->適度な飲酒を心がけるように話す"
            moji1(3) = "<! 4 On ->アルコール専門治療について説明する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $am $mon 120 $Kot 4 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->３７歳の女性。夫との２人暮らし。３年前の結婚を機に勤めていた会社を退職した。結婚当初から、夫の帰りが遅いことに寂しさを強く感じていた。寝つきが悪くなり、当初は３５０mlのビールを飲むことでよく眠れていたが、２年前からは１日平均７２０ml以上の焼酎を飲むようになった。半年前からは昼間でも飲酒をするようになり、飲みすぎて記憶がなくなることもしばしばあった。１０日前から食欲不振と全身倦怠感とが著しくなり、３日前から食事やアルコールの摂取ができなくなった。"
            moji2(3) = "<! 0 ->同日、この患者から「どうしてこのようなことになってしまったのかわかりません。これからどうすればいいのでしょう」と相談があった。対応で最も適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099001 Then
            ' Numbers starting 2 use "$pm" in the header. The same section ranges by last three
            ' digits apply.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->１７"
            ' First block of the 2099 range. Slot 1 is On, so the answer is "2".
            moji1(1) = "<! 2 On ->２２"
            moji1(2) = "<! 3 Off ->２７"
            moji1(3) = "<! 4 Off ->３２"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 1 $Kot 2 ->"
            moji2(1) = "<! 0 ->日本人の体格指数（BMI）で「普通（正常）」はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099002 Then
            ' Slot 2 is On, so the result is "3". com = 2 returns 必修問題.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->子の看護休暇の取得促進"
            moji1(1) = "<! 2 Off ->女性の最低労働基準の設定"
            moji1(2) = "<! 3 On ->雇用分野における男女差別の解消"
            moji1(3) = "<! 4 Off ->就業制限業務の規定による女性の保護"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 2 $Kot 3 ->"
            moji2(1) = "<! 0 ->男女雇用機会均等法の目的はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099003 Then
            ' Answer "4" from slot 3.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->セラチア"
            moji1(1) = "<! 2 Off ->レジオネラ"
            moji1(2) = "<! 3 Off ->ヘリコバクター"
            moji1(3) = "<! 4 On ->カンピロバクター"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 3 $Kot 4 ->"
            moji2(1) = "<! 0 ->食中毒の原因となるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099004 Then
            ' Slot 2 carries On, giving "3".
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->看護計画を立案するために診療録を自宅へ持ち帰った"
            moji1(1) = "<! 2 Off ->看護記録に誤りを見つけたので修正液を使って修正した"
            moji1(2) = "<! 3 On ->患者の友人から病状を聞かれたので答えられないと説明した"
            moji1(3) = "<! 4 Off ->患者の氏名が記載された看護サマリーを院外の研修で配布した"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 4 $Kot 3 ->"
            moji2(1) = "<! 0 ->看護師の行動で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099005 Then
            ' Answer "4" from slot 3, matching $Kot 4.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->約５０万人"
            moji1(1) = "<! 2 Off ->約８０万人"
            moji1(2) = "<! 3 Off ->約１００万人"
            moji1(3) = "<! 4 On ->約１３０万人"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 5 $Kot 4 ->"
            moji2(1) = "<! 0 ->我が国の平成１８年における看護職員の就業者数はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099006 Then
            ' Slot 2 is On, so "3".
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->１か月"
            moji1(1) = "<! 2 Off ->６か月"
            moji1(2) = "<! 3 On ->１歳６か月"
            moji1(3) = "<! 4 Off ->３歳"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 6 $Kot 3 ->"
            moji2(1) = "<! 0 ->大泉門が閉鎖する時期はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099007 Then
            ' Answer "3" from slot 2.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->喃語を話す"
            moji1(1) = "<! 2 Off ->音を真似る"
            moji1(2) = "<! 3 On ->二語文を話す"
            moji1(3) = "<! 4 Off ->接続詞を使う"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 7 $Kot 3 ->"
            moji2(1) = "<! 0 ->言語の発達で２歳ころに可能になるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099008 Then
            ' Slot 0 is On, so "1".
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->ホルモン変化を伴う"
            moji1(1) = "<! 2 Off ->男子にはみられない"
            moji1(2) = "<! 3 Off ->特定の身長になると発現する"
            moji1(3) = "<! 4 Off ->乳房の発育と初経の発来の順序は個人によって異なる"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 8 $Kot 1 ->"
            moji2(1) = "<! 0 ->二次性徴で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099009 Then
            ' Answer "2" from slot 1.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->９人"
            moji1(1) = "<! 2 On ->１９人"
            moji1(2) = "<! 3 Off ->２９人"
            moji1(3) = "<! 4 Off ->３９人"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 9 $Kot 2 ->"
            moji2(1) = "<! 0 ->法的に診療所に入院させることのできる患者数の上限はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099010 Then
            ' Image choices whose file names use the PM prefix. "$oi" in slot 0 selects the image
            ' layout, and the On in slot 2 gives "3".
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off $zu -><IMG SRC=@$oi\099\099PM010_0.jpg@ align=@center@ >  "
            moji1(1) = "<! 2 Off $zu -><IMG SRC=@$oi\099\099PM010_1.jpg@ align=@center@ >  "
            moji1(2) = "<! 3 On $zu -><IMG SRC=@$oi\099\099PM010_2.jpg@ align=@center@ >  "
            moji1(3) = "<! 4 Off $zu -><IMG SRC=@$oi\099\099PM010_3.jpg@ align=@center@ >  "
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 10 $Kot 3 ->"
            moji2(1) = "<! 0 ->斜線部が左肺の下葉を示すのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099011 Then
            ' Slot 0 is On, so "1".
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->頭位"
            moji1(1) = "<! 2 Off ->斜位"
            moji1(2) = "<! 3 Off ->横位"
            moji1(3) = "<! 4 Off ->骨盤位"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 11 $Kot 1 ->"
            moji2(1) = "<! 0 ->胎児の頭部が子宮口に最も近い胎位はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099012 Then
            ' Answer "4" from slot 3. The stem has no closing punctuation, which the page loop
            ' ignores.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->クレペリンテスト"
            moji1(1) = "<! 2 Off ->フェイススケール"
            moji1(2) = "<! 3 Off ->ロールシャッハテスト"
            moji1(3) = "<! 4 On ->グラスゴー・コーマ・スケール"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 12 $Kot 4 ->"
            moji2(1) = "<! 0 ->意識レベルを評価するのはどれか"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099013 Then
            ' Slot 3 carries On, giving "4".
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->水分摂取の制限"
            moji1(1) = "<! 2 Off ->脂肪の多い食品の摂取の制限"
            moji1(2) = "<! 3 Off ->塩分の多い食品の摂取の制限"
            moji1(3) = "<! 4 On ->食物残渣の多い食品の摂取の制限"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 13 $Kot 4 ->"
            moji2(1) = "<! 0 ->弛緩性便秘の患者に対する食事指導で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099014 Then
            ' Answer "4" from slot 3.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->アルドステロン"
            moji1(1) = "<! 2 Off ->テストステロン"
            moji1(2) = "<! 3 Off ->甲状腺ホルモン"
            moji1(3) = "<! 4 On ->副腎皮質刺激ホルモン"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 14 $Kot 4 ->"
            moji2(1) = "<! 0 ->低血糖によって分泌が促進されるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099015 Then
            ' Slot 2 is On, so "3".
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->真菌"
            moji1(1) = "<! 2 Off ->細菌"
            moji1(2) = "<! 3 On ->ウイルス"
            moji1(3) = "<! 4 Off ->クラミジア"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 15 $Kot 3 ->"
            moji2(1) = "<! 0 ->感冒の原因で最も多いのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099016 Then
            ' Answer "2" from slot 1. The letter B in choice 4 cannot form "On".
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->ペニシリン"
            moji1(1) = "<! 2 On ->アシクロビル"
            moji1(2) = "<! 3 Off ->エリスロマイシン"
            moji1(3) = "<! 4 Off ->アンホテリシンB"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 16 $Kot 2 ->"
            moji2(1) = "<! 0 ->抗ウイルス薬はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099017 Then
            ' Slot 3 carries On, giving "4".
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->ヘパリン"
            moji1(1) = "<! 2 Off ->インスリン"
            moji1(2) = "<! 3 Off ->風疹ワクチン"
            moji1(3) = "<! 4 On ->モルヒネ塩酸塩"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 17 $Kot 4 ->"
            moji2(1) = "<! 0 ->鍵のかかる堅固な設備で保管しなければならないのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099018 Then
            ' Answer "4" from slot 3.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->気道の狭窄"
            moji1(1) = "<! 2 Off ->胸膜での炎症"
            moji1(2) = "<! 3 Off ->肺胞の伸展性の低下"
            moji1(3) = "<! 4 On ->気道での分泌物貯留"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 18 $Kot 4 ->"
            moji2(1) = "<! 0 ->呼吸音の聴診で粗い断続性副雑音が聴取されたときに考えられるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099019 Then
            ' Slot 2 is On, so "3".
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->問題の原因は１つにしぼる"
            moji1(1) = "<! 2 Off ->原因が不明な事象は問題でない"
            moji1(2) = "<! 3 On ->危険性があることは問題になる"
            moji1(3) = "<! 4 Off ->優先度は問題解決まで変更しない"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 19 $Kot 3 ->"
            moji2(1) = "<! 0 ->看護過程における看護上の問題で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099020 Then
            ' Answer "3" from slot 2.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->右から脱がせ、右から着る"
            moji1(1) = "<! 2 Off ->右から脱がせ、左から着る"
            moji1(2) = "<! 3 On ->左から脱がせ、右から着る"
            moji1(3) = "<! 4 Off ->左から脱がせ、左から着る"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 20 $Kot 3 ->"
            moji2(1) = "<! 0 ->右片麻痺患者の着衣交換で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099021 Then
            ' Slot 1 carries On, giving "2". The unit symbols and parentheses in the choices are
            ' plain page text.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->モル（mol）"
            moji1(1) = "<! 2 On ->単位（U）"
            moji1(2) = "<! 3 Off ->キロカロリー（kcal）"
            moji1(3) = "<! 4 Off ->マイクログラム（μｇ）"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 21 $Kot 2 ->"
            moji2(1) = "<! 0 ->インスリン製剤に使用される単位はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099022 Then
            ' Answer "1" from slot 0. The DNA and RNA choices contain no "On", so they add no
            ' digits.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->細菌芽胞"
            moji1(1) = "<! 2 Off ->栄養型細菌"
            moji1(2) = "<! 3 Off ->DNAウイルス"
            moji1(3) = "<! 4 Off ->RNAウイルス"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 22 $Kot 1 ->"
            moji2(1) = "<! 0 ->消毒薬に最も抵抗性が強いのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099023 Then
            ' Slot 3 is On, so "4".
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->湯の温度は９０℃以上とする"
            moji1(1) = "<! 2 Off ->湯を湯たんぽの口まで入れる"
            moji1(2) = "<! 3 Off ->ビニール製のカバーを用いる"
            moji1(3) = "<! 4 On ->皮膚面から１０cm程度離して使用する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 23 $Kot 4 ->"
            moji2(1) = "<! 0 ->湯たんぽによる温罨法で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099024 Then
            ' Answer "1" from slot 0.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->滅菌精製水"
            moji1(1) = "<! 2 Off ->生理食塩液"
            moji1(2) = "<! 3 Off ->ポビドンヨード"
            moji1(3) = "<! 4 Off ->５％ブドウ糖液"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 24 $Kot 1 ->"
            moji2(1) = "<! 0 ->酸素投与時の加湿に用いるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099025 Then
            ' Slot 3 carries On, giving "4". This is the last 必修問題 block of the 2099 range.
            Dainame = "必修問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->医療物資の調達"
            moji1(1) = "<! 2 Off ->避難方法の決定"
            moji1(2) = "<! 3 Off ->行方不明者の安否確認"
            moji1(3) = "<! 4 On ->負傷者の治療順位の決定"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 25 $Kot 4 ->"
            moji2(1) = "<! 0 ->災害現場でのトリアージはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099026 Then
            ' First 一般問題 block of the 2099 range. Slot 3 is On, so the answer is "4".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->高血圧"
            moji1(1) = "<! 2 Off ->心筋梗塞"
            moji1(2) = "<! 3 Off ->拡張型心筋症"
            moji1(3) = "<! 4 On ->甲状腺機能亢進症"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 26 $Kot 4 ->"
            moji2(1) = "<! 0 ->心拍出量が増加しているにもかかわらず心不全に陥るのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099027 Then
            ' Answer "2" from slot 1.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->炭水化物 ―――――――――― リパーゼ"
            moji1(1) = "<! 2 On ->蛋白質 ――――――――――― トリプシン"
            moji1(2) = "<! 3 Off ->脂肪 ―――――――――――― マルターゼ"
            moji1(3) = "<! 4 Off ->ビタミン ―――――――――― アミノペプチダーゼ"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 27 $Kot 2 ->"
            moji2(1) = "<! 0 ->栄養素と消化酵素の組み合わせで正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099028 Then
            ' Slot 1 is On, so "2".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->我が国では扁平上皮癌が最も多い"
            moji1(1) = "<! 2 On ->小細胞癌は抗癌薬の感受性が高い"
            moji1(2) = "<! 3 Off ->喫煙との関連が最も高いのは腺癌である"
            moji1(3) = "<! 4 Off ->喫煙指数が３００以下では発生の危険性が高い"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 28 $Kot 2 ->"
            moji2(1) = "<! 0 ->肺癌で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099029 Then
            ' Answer "1" from slot 0.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->膠原病の中で最も高い頻度の疾患である"
            moji1(1) = "<! 2 Off ->夕方の関節の痛みとこわばりが特徴的である"
            moji1(2) = "<! 3 Off ->関節炎が３か所以上に多発することはまれである"
            moji1(3) = "<! 4 Off ->関節リウマチに癌を合併したものが悪性関節リウマチである"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 29 $Kot 1 ->"
            moji2(1) = "<! 0 ->関節リウマチで正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099030 Then
            ' Slot 3 carries On, giving "4".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->褐色細胞腫"
            moji1(1) = "<! 2 Off ->Ⅰ型糖尿病"
            moji1(2) = "<! 3 Off ->甲状腺機能亢進症"
            moji1(3) = "<! 4 On ->クッシング症候群"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 30 $Kot 4 ->"
            moji2(1) = "<! 0 ->中心性肥満を生じるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099031 Then
            ' Answer "4" from slot 3. The dash runs are plain text.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->障害者自立支援法 ―――――――――――――――― 療育手帳"
            moji1(1) = "<! 2 Off ->母子及び寡婦福祉法 ――――――――――――――― 母子健康手帳"
            moji1(2) = "<! 3 Off ->生活保護法 ――――――――――――――――――― 身体障害者手帳"
            moji1(3) = "<! 4 On ->精神保健及び精神障害者福祉に関する法律 ――――― 精神障害者保険福祉手帳"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 31 $Kot 4 ->"
            moji2(1) = "<! 0 ->法律と交付される手帳の組み合わせで正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099032 Then
            ' Slot 1 is On, so "2".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->地域基盤"
            moji1(1) = "<! 2 On ->共生社会"
            moji1(2) = "<! 3 Off ->国際協力"
            moji1(3) = "<! 4 Off ->リハビリテーション"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 32 $Kot 2 ->"
            moji2(1) = "<! 0 ->新障害者基本計画で新たに強調されているのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099033 Then
            ' Answer "3" from slot 2.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->小学１年生ではツベルクリン反応検査が行われる"
            moji1(1) = "<! 2 Off ->インフルエンザに使用されるのは生ワクチンである"
            moji1(2) = "<! 3 On ->麻疹および風疹の予防接種には混合ワクチンが含まれる"
            moji1(3) = "<! 4 Off ->ポリオ〈急性灰白髄炎〉の予防接種は皮下注射で行われる"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 33 $Kot 3 ->"
            moji2(1) = "<! 0 ->予防接種で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099034 Then
            ' Slot 3 carries On, giving "4".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->在宅当番医制 ―――――――――― 二次救急"
            moji1(1) = "<! 2 Off ->病院群輪番制度 ――――――――― 三次救急"
            moji1(2) = "<! 3 Off ->救命救急センター ―――――――― 二次救急"
            moji1(3) = "<! 4 On ->休日夜間急患センター ―――――― 初期救急"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 34 $Kot 4 ->"
            moji2(1) = "<! 0 ->救急医療体制の組み合わせで正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099035 Then
            ' Answer "4" from slot 3.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->地域や文化の影響を受けない"
            moji1(1) = "<! 2 Off ->時代を超えて普遍的なものである"
            moji1(2) = "<! 3 Off ->健康と疾病との関係は不連続である"
            moji1(3) = "<! 4 On ->障害を持っていてもその人なりの健康がある"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 35 $Kot 4 ->"
            moji2(1) = "<! 0 ->健康の説明で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099036 Then
            ' Slot 1 is On, so "2". The stem asks for the statement that is not appropriate, and
            ' the marker alone decides what is returned.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->看護過程のどの段階においても有効である"
            moji1(1) = "<! 2 On ->物事を否定的にみる思考過程である"
            moji1(2) = "<! 3 Off ->問題解決的アプローチを可能にする"
            moji1(3) = "<! 4 Off ->看護研究に応用できる"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 36 $Kot 2 ->"
            moji2(1) = "<! 0 ->クリティカルシンキングで適切でないのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099037 Then
            ' Answer "2" from slot 1.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->身長 ――――― 脳の発育"
            moji1(1) = "<! 2 On ->体重 ――――― 栄養の状態"
            moji1(2) = "<! 3 Off ->腹囲 ――――― 内臓の発達"
            moji1(3) = "<! 4 Off ->座高 ――――― 筋肉の機能"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 37 $Kot 2 ->"
            moji2(1) = "<! 0 ->身体の計測値とその評価目的の組み合わせで正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099038 Then
            ' Slot 3 is On, so "4".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->患者の安全の確保"
            moji1(1) = "<! 2 Off ->事故に関わる物品の保全"
            moji1(2) = "<! 3 Off ->発生状況の記録"
            moji1(3) = "<! 4 On ->発生部署内での解決"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 38 $Kot 4 ->"
            moji2(1) = "<! 0 ->医療事故発生時の対応で適切でないのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099039 Then
            ' Answer "2" from slot 1. The lab values in the stem are never scanned.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->飲酒の禁止"
            moji1(1) = "<! 2 On ->食物繊維摂取の推奨"
            moji1(2) = "<! 3 Off ->動物性脂肪摂取の推奨"
            moji1(3) = "<! 4 Off ->植物性蛋白質摂取の制限"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 39 $Kot 2 ->"
            moji2(1) = "<! 0 ->５０歳の男性。事務職。飲酒は缶ビールを３５０ml/日。特定健康診査でLDLコレステロール１５６mg/dl、HDLコレステロール３５mg/dl、中性脂肪２００mg/dl。他の検査項目に異常はない。食事指導で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099040 Then
            ' Slot 0 carries On, giving "1".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->尿比重が１.０２５である"
            moji1(1) = "<! 2 Off ->排尿直後は無色である"
            moji1(2) = "<! 3 Off ->１日尿量は４００mlである"
            moji1(3) = "<! 4 Off ->排尿直後にアンモニア臭がある"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 40 $Kot 1 ->"
            moji2(1) = "<! 0 ->成人の正常尿で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099041 Then
            ' Answer "1" from slot 0.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->水封室には滅菌精製水を入れる"
            moji1(1) = "<! 2 Off ->吸引圧は２０cmH２O以上とする"
            moji1(2) = "<! 3 Off ->水封室水面が動かないことを確認する"
            moji1(3) = "<! 4 Off ->排液ボトル内の水面はチューブ挿入部と同じ高さに保つ"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 41 $Kot 1 ->"
            moji2(1) = "<! 0 ->開胸手術後の胸腔ドレナージの管理で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099042 Then
            ' Slot 3 is On, so "4".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->坐薬"
            moji1(1) = "<! 2 Off ->舌下錠"
            moji1(2) = "<! 3 Off ->吸入薬"
            moji1(3) = "<! 4 On ->全身用経皮吸収剤"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 42 $Kot 4 ->"
            moji2(1) = "<! 0 ->一定レベルの血中濃度が最も長時間維持するのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099043 Then
            ' Answer "4" from slot 3.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->足背動脈"
            moji1(1) = "<! 2 Off ->外踝動脈"
            moji1(2) = "<! 3 Off ->後頸骨動脈"
            moji1(3) = "<! 4 On ->大腿動脈"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 43 $Kot 4 ->"
            moji2(1) = "<! 0 ->前脛骨動脈の外出血に対する用手間接圧迫法の止血点で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099044 Then
            ' Slot 1 carries On, giving "2". The image in moji2(2) follows the question line.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->心臓ペースメーカーの作動不全"
            moji1(1) = "<! 2 On ->交流波の混入"
            moji1(2) = "<! 3 Off ->体位変換"
            moji1(3) = "<! 4 Off ->心房細動"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 44 $Kot 2 ->"
            moji2(1) = "<! 0 ->測定中に波形が変わった心電図を示す。考えられるのはどれか。"
            moji2(2) = "<! 0 $zu -><IMG SRC=@$oi\099\099PM044_B.jpg@ align=@center@ >  "
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099045 Then
            ' Answer "3" from slot 2.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->心筋酸素消費量の抑制"
            moji1(1) = "<! 2 Off ->消化管運動の抑制"
            moji1(2) = "<! 3 On ->関節の拘縮予防"
            moji1(3) = "<! 4 Off ->肥満の予防"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 45 $Kot 3 ->"
            moji2(1) = "<! 0 ->自力で動けない人の他動運動の目的で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099046 Then
            ' Slot 3 is On, so "4".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->自宅環境"
            moji1(1) = "<! 2 Off ->在宅での必要物品"
            moji1(2) = "<! 3 Off ->退院後の緊急連絡先"
            moji1(3) = "<! 4 On ->患者・家族の実施能力"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 46 $Kot 4 ->"
            moji2(1) = "<! 0 ->胃癌で在宅中心静脈栄養法〈HPN〉が必要な７０歳の男性。ADLは自立している。妻との２人暮らし。患者の退院調整を始めることを計画している。HPN開始に際し優先度の高い情報はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099047 Then
            ' Answer "1" from slot 0.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->嚥下食に寒天は用いない"
            moji1(1) = "<! 2 Off ->食塊は左側の口腔内へ入れる"
            moji1(2) = "<! 3 Off ->嚥下の際にむせがなければ誤嚥はない"
            moji1(3) = "<! 4 Off ->ベッドの頭側挙上の角度は２０度とする"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 47 $Kot 1 ->"
            moji2(1) = "<! 0 ->脳梗塞の後遺症で左片麻痺と嚥下障害のある患者。家族への食事介助の指導で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099048 Then
            ' Slot 3 carries On, giving "4".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->ストレッチングを１０分"
            moji1(1) = "<! 2 Off ->アイロンがけを１５分"
            moji1(2) = "<! 3 Off ->ジョギングを１５分"
            moji1(3) = "<! 4 On ->屋内の掃除を２０分"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 48 $Kot 4 ->"
            moji2(1) = "<! 0 ->成人女性の普通歩行（分速６０～７０m程度）２０分程度と同等の身体活動量はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099049 Then
            ' Answer "1" from slot 0.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->挿管前に義歯がないことを確認する"
            moji1(1) = "<! 2 Off ->スタイレットは気管チューブの先端から１cm長めにする"
            moji1(2) = "<! 3 Off ->気管チューブのカフには精製水を注入する"
            moji1(3) = "<! 4 Off ->気管チューブの挿入位置は胃泡音で確認する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 49 $Kot 1 ->"
            moji2(1) = "<! 0 ->呼吸停止した６０歳代の男性に気管挿管を行うこととなった。挿管時の介助方法で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099050 Then
            ' Slot 0 is On, so "1". The stem image in slot 2 appears below the question text.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->上腕神経叢"
            moji1(1) = "<! 2 Off ->肋間神経"
            moji1(2) = "<! 3 Off ->坐骨神経"
            moji1(3) = "<! 4 Off ->三叉神経"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 50 $Kot 1 ->"
            moji2(1) = "<! 0 ->手術体位の図を示す。麻痺が最も起こりやすいのはどれか。"
            moji2(2) = "<! 0 $zu -><IMG SRC=@$oi\099\099PM050_B.jpg@ align=@center@ >  "
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099051 Then
            ' Answer "2" from slot 1. The stem spans slots 1 and 2, so the page shows two lines.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->小児用点滴セットを用いる"
            moji1(1) = "<! 2 On ->交差試験の結果は医師や看護師が複数で確認をする"
            moji1(2) = "<! 3 Off ->アレルギー反応を観察するために開始後３分間は側にいる"
            moji1(3) = "<! 4 Off ->輸血後３日以内は輸血後移植片対宿主病発症に注意する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 51 $Kot 2 ->"
            moji2(1) = "<! 0 ->５８歳の男性。下腹部痛と下血とで来院した。Hb ４.８g/dlで緊急入院し輸血を行うこととなった。"
            moji2(2) = "<! 0 ->輸血時の看護で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099052 Then
            ' Slot 0 carries On, giving "1".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->検査の４時間前までは飲水は可能である"
            moji1(1) = "<! 2 Off ->咽喉頭麻酔は上部消化管内視鏡と同様に行う"
            moji1(2) = "<! 3 Off ->前投薬として鎮咳薬を投与する"
            moji1(3) = "<! 4 Off ->検査中に問題がなければ合併症の発症はない"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 52 $Kot 1 ->"
            moji2(1) = "<! 0 ->気管支鏡検査で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099053 Then
            ' Answer "3" from slot 2.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->「便秘しやすくなります」"
            moji1(1) = "<! 2 Off ->「納豆は食べないでください」"
            moji1(2) = "<! 3 On ->「血圧が低下することがあります」"
            moji1(3) = "<! 4 Off ->「薬は食前に水で服用してください」"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 53 $Kot 3 ->"
            moji2(1) = "<! 0 ->初めてニトログリセリンを処方された患者への指導で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099054 Then
            ' Slot 2 is On, so "3". The HbA text contains no "On".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->尿糖"
            moji1(1) = "<! 2 Off ->体重"
            moji1(2) = "<! 3 On ->HbA１c"
            moji1(3) = "<! 4 Off ->空腹時血糖"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 54 $Kot 3 ->"
            moji2(1) = "<! 0 ->２型糖尿病の患者に食事療法について指導した。２か月後の外来受診日に食事療法の長期的な評価指標として最も適しているのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099055 Then
            ' Answer "4" from slot 3.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->押す動作よりも引く動作で仕事をする"
            moji1(1) = "<! 2 Off ->痛むときは冷罨法を行う"
            moji1(2) = "<! 3 Off ->和式トイレを使用する"
            moji1(3) = "<! 4 On ->かばんは肩にかける"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 55 $Kot 4 ->"
            moji2(1) = "<! 0 ->関節リウマチ患者への生活指導で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099056 Then
            ' Slot 0 carries On, giving "1".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->洗髪時は耳栓を使用する"
            moji1(1) = "<! 2 Off ->飛行機の利用は問題ない"
            moji1(2) = "<! 3 Off ->耳垢はこまめに除去する"
            moji1(3) = "<! 4 Off ->食事は流動食にする"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 56 $Kot 1 ->"
            moji2(1) = "<! 0 ->５０歳の男性。出張の多い会社員。右真珠腫性中耳炎で鼓室形成術を受けた。術後経過は順調で耳痛はない。退院に向けた生活指導で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099057 Then
            ' Answer "4" from slot 3.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->副腎"
            moji1(1) = "<! 2 Off ->膀胱"
            moji1(2) = "<! 3 Off ->精巣"
            moji1(3) = "<! 4 On ->前立腺"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 57 $Kot 4 ->"
            moji2(1) = "<! 0 ->成人男性の直腸診で腹側に鶏卵大の臓器を触れた。この臓器はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099058 Then
            ' Slot 1 is On, so "2".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->勤勉性の欠如"
            moji1(1) = "<! 2 On ->生きがいの喪失"
            moji1(2) = "<! 3 Off ->認知機能の障害"
            moji1(3) = "<! 4 Off ->流動性知能の低下"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 58 $Kot 2 ->"
            moji2(1) = "<! 0 ->８４歳の女性。高血圧で通院中。病院の看護師に「昨年夫に先立たれ、一人で家にいても何かをする気力がもてない。足腰が弱ってきたのでゲートボールにも参加できなくなった。自分が生きているのが無意味に感じる」と話す。最も考えられるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099059 Then
            ' Answer "1" from slot 0.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->午前中に太陽の光を浴びる"
            moji1(1) = "<! 2 Off ->熟眠感を得るため飲酒する"
            moji1(2) = "<! 3 Off ->就寝直前に熱めのお湯で入浴する"
            moji1(3) = "<! 4 Off ->朝、起床が困難な場合そのまま寝ていてよい"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 59 $Kot 1 ->"
            moji2(1) = "<! 0 ->７５歳の女性。専業主婦。身体に障害はなく特に疾患はない。健康診査で生活状況を尋ねられ、「体調は良いけれど眠れないことだけが悩みです。夜、布団に入ってもなかなか眠れないし、明け方に目が覚めてそのまま眠れない日も多いです。眠る時間が年々短くなっているように感じます」と語った。指導内容で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099060 Then
            ' Slot 3 carries On, giving "4".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->認知機能への影響はない"
            moji1(1) = "<! 2 Off ->不安を訴えることはまれである"
            moji1(2) = "<! 3 Off ->悲哀感を強く訴えることが多い"
            moji1(3) = "<! 4 On ->身体の不調を強く訴えることが多い。"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 60 $Kot 4 ->"
            moji2(1) = "<! 0 ->高齢所のうつ病の特徴はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099061 Then
            ' Answer "3" from slot 2.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->施設サービスの１つである"
            moji1(1) = "<! 2 Off ->入所人数の制限はない"
            moji1(2) = "<! 3 On ->訪問看護を利用できる"
            moji1(3) = "<! 4 Off ->夜間は職員が不在となる"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 61 $Kot 3 ->"
            moji2(1) = "<! 0 ->介護保険制度によって指定されるグループホームについて正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099062 Then
            ' Slot 0 is On, so "1".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->「あなた自身はどのようにお考えですか」"
            moji1(1) = "<! 2 Off ->「ご心配と思いますが、なんとかなりますよ」"
            moji1(2) = "<! 3 Off ->「在宅介護の方法はどのくらいご存知ですか」"
            moji1(3) = "<! 4 Off ->「介護サービス事業所の電話番号を教えましょうか」"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 62 $Kot 1 ->"
            moji2(1) = "<! 0 ->脳幹出血で四肢麻痺となった７８歳の女性が退院し帰宅することとなった。長男の妻が「私が仕事をやめて介護すると家族に決められました」と沈んだ様子で看護師に話した。最初の言葉かけとして適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099063 Then
            ' Answer "2" from slot 1.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->生後１～２か月"
            moji1(1) = "<! 2 On ->生後３～４か月"
            moji1(2) = "<! 3 Off ->生後６～７か月"
            moji1(3) = "<! 4 Off ->生後９～１０か月"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 63 $Kot 2 ->"
            moji2(1) = "<! 0 ->成熟児で体重が出生時の約２倍になるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099064 Then
            ' Slot 3 carries On, giving "4".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->「勤勉性」対「劣等感」"
            moji1(1) = "<! 2 Off ->「自律性」対「恥・疑惑」"
            moji1(2) = "<! 3 Off ->「基本的信頼感」対「不信感」"
            moji1(3) = "<! 4 On ->「自我同一性の確立」対「自我同一性の拡散」"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 64 $Kot 4 ->"
            moji2(1) = "<! 0 ->エリクソンの発達課題における思春期の特徴はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099065 Then
            ' Answer "2" from slot 1.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->新たな水疱が生じなくなるまで"
            moji1(1) = "<! 2 On ->発疹が痂皮になるまで"
            moji1(2) = "<! 3 Off ->咳嗽が消失するまで"
            moji1(3) = "<! 4 Off ->解熱するまで"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 65 $Kot 2 ->"
            moji2(1) = "<! 0 ->水痘罹患児で集団生活を休ませる期間はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099066 Then
            ' Slot 0 is On, so "1".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->フェニルケトン尿症は遺伝病である"
            moji1(1) = "<! 2 Off ->口唇口蓋裂は単一遺伝病である"
            moji1(2) = "<! 3 Off ->近親婚はターナー症候群の発生頻度を高くする"
            moji1(3) = "<! 4 Off ->ダウン症候群は１３番染色体のトリソミーである"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 66 $Kot 1 ->"
            moji2(1) = "<! 0 ->先天性疾患で正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099067 Then
            ' Answer "3" from slot 2.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->徐脈"
            moji1(1) = "<! 2 Off ->貧血"
            moji1(2) = "<! 3 On ->便秘"
            moji1(3) = "<! 4 Off ->浮腫"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 67 $Kot 3 ->"
            moji2(1) = "<! 0 ->３６歳の妊婦。妊娠３３週５日、切迫早産で入院となった。ベッド上安静で子宮収縮抑制薬（リトドリン塩酸塩）の持続点滴静脈内注射が開始となった。入院時、血圧１１８/８４mmHg。尿蛋白（±）、尿糖（－）。Hb １１.５g/dl、Ht ３４%。入院中、最も起こりやすいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099068 Then
            ' Slot 3 carries On, giving "4". The stem asks for the wrong statement, and the marker
            ' decides.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->吐乳しやすい"
            moji1(1) = "<! 2 Off ->皮下脂肪が少ない"
            moji1(2) = "<! 3 Off ->多呼吸を起こしやすい"
            moji1(3) = "<! 4 On ->体重あたりの体表面積が小さい"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 68 $Kot 4 ->"
            moji2(1) = "<! 0 ->在胎３３週４日で出生した低出生体重時。正期産の成熟児との比較で誤っているのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099069 Then
            ' Answer "3" from slot 2.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->作業療法"
            moji1(1) = "<! 2 Off ->家族療法"
            moji1(2) = "<! 3 On ->認知行動療法"
            moji1(3) = "<! 4 Off ->集団精神療法"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 69 $Kot 3 ->"
            moji2(1) = "<! 0 ->３０歳の男性。近所の人に会ってもお辞儀はできるが会話ができない。「外出すると知り合いの人に会うので怖い。人と気の利いた話ができない自分はだめな人間」と繰り返し訴える。この患者に行う療法として最も適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099070 Then
            ' Slot 3 is On, so "4".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->隔離の実施"
            moji1(1) = "<! 2 Off ->手紙発信の制限"
            moji1(2) = "<! 3 Off ->身体的拘束の実施"
            moji1(3) = "<! 4 On ->ケア時、隔離の一時的中断"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 70 $Kot 4 ->"
            moji2(1) = "<! 0 ->精神保健及び精神障害者福祉に関する法律が規定する行動制限で、看護師の判断で行うことができるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099071 Then
            ' Five choices with slot 0 On, so the answer is "1".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->脳塞栓"
            moji1(1) = "<! 2 Off ->脳出血"
            moji1(2) = "<! 3 Off ->心筋炎"
            moji1(3) = "<! 4 Off ->心外膜炎"
            moji1(4) = "<! 5 Off ->心内膜炎"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 71 $Kot 1 ->"
            moji2(1) = "<! 0 ->心房細動で発症リスクが高まるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099072 Then
            ' The fifth slot is On, so the scan returns "5".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->ドパミン"
            moji1(1) = "<! 2 Off ->ヒスタミン"
            moji1(2) = "<! 3 Off ->セロトニン"
            moji1(3) = "<! 4 Off ->アドレナリン"
            moji1(4) = "<! 5 On ->アセチルコリン"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 72 $Kot 5 ->"
            moji2(1) = "<! 0 ->運動神経の神経伝達物質はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099073 Then
            ' Slot 4 is On again, giving "5".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->たばこ"
            moji1(1) = "<! 2 Off ->エックス線"
            moji1(2) = "<! 3 Off ->アスベスト"
            moji1(3) = "<! 4 Off ->コールタール"
            moji1(4) = "<! 5 On ->A型肝炎ウイルス"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 73 $Kot 5 ->"
            moji2(1) = "<! 0 ->発がん因子でないのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099074 Then
            ' Answer "4" from slot 3 of five.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->心原性ショック"
            moji1(1) = "<! 2 Off ->出血性ショック"
            moji1(2) = "<! 3 Off ->神経原性ショック"
            moji1(3) = "<! 4 On ->エンドトキシンショック"
            moji1(4) = "<! 5 Off ->アナフィラキシーショック"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 74 $Kot 4 ->"
            moji2(1) = "<! 0 ->皮膚が温かいショック患者で考えられるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099075 Then
            ' Slot 2 is On, so "3".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->消炎鎮痛剤"
            moji1(1) = "<! 2 Off ->抗アレルギー薬"
            moji1(2) = "<! 3 On ->副腎皮質ステロイド"
            moji1(3) = "<! 4 Off ->ペニシリン系抗菌薬"
            moji1(4) = "<! 5 Off ->マクロライド系抗菌薬"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 75 $Kot 3 ->"
            moji2(1) = "<! 0 ->長期間服用中、急に中止することによってショックをきたす可能性があるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099076 Then
            ' Answer "3" from slot 2.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->梅毒"
            moji1(1) = "<! 2 Off ->百日咳"
            moji1(2) = "<! 3 On ->破傷風"
            moji1(3) = "<! 4 Off ->流行性耳下腺炎"
            moji1(4) = "<! 5 Off ->マイコプラズマ感染症"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 76 $Kot 3 ->"
            moji2(1) = "<! 0 ->１週前に廃材で深い刺傷を負った建設作業員。昨日から顔のゆがみと開口障害とがあり、今朝から発語障害、呼吸困難およびけいれんが出現したため搬送された。最も考えられるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099077 Then
            ' Slot 4 carries On, giving "5".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->緑色"
            moji1(1) = "<! 2 Off ->黒色"
            moji1(2) = "<! 3 Off ->暗赤色"
            moji1(3) = "<! 4 Off ->黄土色"
            moji1(4) = "<! 5 On ->灰白色"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 77 $Kot 5 ->"
            moji2(1) = "<! 0 ->胆道閉鎖症の乳児の便の色はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099078 Then
            ' Two-answer question: slots 2 and 3 give "34".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->内呼吸は肺で行われる"
            moji1(1) = "<! 2 Off ->呼気ではCO２濃度がO２濃度よりも高い"
            moji1(2) = "<! 3 On ->吸気時には外肋間筋と横隔膜筋とが収縮する"
            moji1(3) = "<! 4 On ->呼吸を調節する神経中枢は橋と延髄とにある"
            moji1(4) = "<! 5 Off ->呼吸の中枢化学受容体は主に動脈血酸素分圧に反応する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 78 $Kot 34 ->"
            moji2(1) = "<! 0 ->呼吸で正しいのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099079 Then
            ' Slots 0 and 2 give "13". The LH and FSH text in the choices contains no "On".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->エストロゲン"
            moji1(1) = "<! 2 Off ->プロラクチン"
            moji1(2) = "<! 3 On ->プロゲステロン"
            moji1(3) = "<! 4 Off ->黄体化ホルモン〈LH〉"
            moji1(4) = "<! 5 Off ->卵胞刺激ホルモン〈FSH〉"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 79 $Kot 13 ->"
            moji2(1) = "<! 0 ->卵巣から分泌されるホルモンはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099080 Then
            ' Slots 2 and 4 give "35". The stem spans slots 1 and 2.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->２か月分ずつの処方"
            moji1(1) = "<! 2 Off ->診療科ごとの内服指導"
            moji1(2) = "<! 3 On ->保険薬局の薬剤師の訪問"
            moji1(3) = "<! 4 Off ->ケアマネジャーによる内服薬の管理"
            moji1(4) = "<! 5 On ->内服１回量ごとの包装（ODP：one dose package）"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 80 $Kot 35 ->"
            moji2(1) = "<! 0 ->８６歳の男性。一人暮らし。内科と整形外科を受診している。記銘力低下のため、これまでに内服薬の飲み忘れ、飲み間違いがあった。居宅サービスは訪問看護のみを受けている。"
            moji2(2) = "<! 0 ->内服をより確実にするのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099081 Then
            ' Slots 0 and 4 give "15".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->下腹部を触診する"
            moji1(1) = "<! 2 Off ->そのまま様子をみる"
            moji1(2) = "<! 3 Off ->下腹部を強く圧迫する"
            moji1(3) = "<! 4 Off ->カテーテルの固定水を追加する"
            moji1(4) = "<! 5 On ->カテーテルの屈曲の有無を確認する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 81 $Kot 15 ->"
            moji2(1) = "<! 0 ->在宅で療養中の９３歳の女性。１日の大半をベッド上で過ごしている。神経因性膀胱による尿閉のため膀胱カテーテルを留置している。朝、家族から訪問看護師に「いつもより夜間の尿量が少なく、お腹が張っている感じがする」と連絡があった。バイタルサインに異常はなく、おむつへの尿漏れもない。カテーテル内に少量の尿の流出がみられる。訪問看護師の対応で適切なのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099082 Then
            ' On in slots 3 and 4 gives "45".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->脈拍増加"
            moji1(1) = "<! 2 Off ->血圧上昇"
            moji1(2) = "<! 3 Off ->尿量増加"
            moji1(3) = "<! 4 On ->中心静脈圧上昇"
            moji1(4) = "<! 5 On ->胸部エックス線写真での心拡大像"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 82 $Kot 45 ->"
            moji2(1) = "<! 0 ->開心術後１日、心タンポナーデの徴候はどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099083 Then
            ' Slots 3 and 4 give "45".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->介護報酬の支給"
            moji1(1) = "<! 2 Off ->訪問看護の実施"
            moji1(2) = "<! 3 Off ->要介護認定審査"
            moji1(3) = "<! 4 On ->高齢者虐待の相談"
            moji1(4) = "<! 5 On ->介護予防ケアマネジメント"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 83 $Kot 45 ->"
            moji2(1) = "<! 0 ->地域包括支援センターの機能はどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099084 Then
            ' Slots 2 and 4 give "35".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->家族に面会を控えるように話す"
            moji1(1) = "<! 2 Off ->起き上がらないように拘束する"
            moji1(2) = "<! 3 On ->ドレーン類は直接眼にふれないようにする"
            moji1(3) = "<! 4 Off ->意識レベルを把握できるよう鎮痛薬は使わない"
            moji1(4) = "<! 5 On ->手術のために入院していることを穏やかに説明する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 84 $Kot 35 ->"
            moji2(1) = "<! 0 ->胆石で胆嚢摘出術後２日の７８歳の女性。認知症はなかったが、昨夜から面会に来た家族の声かけに反応が鈍かったり、突然興奮して起き上がるなどの行動がみられる。対応で適切なのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099085 Then
            ' Slots 1 and 4 give "25".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->１日２回から始める"
            moji1(1) = "<! 2 On ->つぶし粥から始める"
            moji1(2) = "<! 3 Off ->開始時期が遅れている"
            moji1(3) = "<! 4 Off ->はちみつの使用を勧める"
            moji1(4) = "<! 5 On ->母乳は飲みたいだけ与える"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 85 $Kot 25 ->"
            moji2(1) = "<! 0 ->６か月の乳児に離乳食を開始する親への説明で適切なのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099086 Then
            ' Slots 3 and 4 give "45".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->平均閉経年齢は５５歳である"
            moji1(1) = "<! 2 Off ->性腺刺激ホルモンの分泌は減少する"
            moji1(2) = "<! 3 Off ->プロゲステロンの低下によって骨量が減少する"
            moji1(3) = "<! 4 On ->閉経後は高脂血症〈脂質異常症〉の発症が増加する"
            moji1(4) = "<! 5 On ->更年期症状の出現には社会的・心理的要因が影響する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 86 $Kot 45 ->"
            moji2(1) = "<! 0 ->更年期女性の特徴はどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099087 Then
            ' Slots 0 and 1 give "12".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->身体の疲労回復を促す"
            moji1(1) = "<! 2 On ->分娩の振り返りを行う"
            moji1(2) = "<! 3 Off ->児の沐浴について指導する"
            moji1(3) = "<! 4 Off ->母乳不足の見分け方について説明する"
            moji1(4) = "<! 5 Off ->育児分担について夫と話し合うことを促す"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 87 $Kot 12 ->"
            moji2(1) = "<! 0 ->２８歳の初産婦。妊娠３９週０日、午後８時１５分に正常分娩した。分娩所要時間は１２時間１５分であった。産褥１日における母親役割の獲得への援助で適切なのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099088 Then
            ' Slots 0 and 2 give "13".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->誇大妄想"
            moji1(1) = "<! 2 Off ->罪業妄想"
            moji1(2) = "<! 3 On ->観念奔逸"
            moji1(3) = "<! 4 Off ->予期不安"
            moji1(4) = "<! 5 Off ->行動制止"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 88 $Kot 13 ->"
            moji2(1) = "<! 0 ->躁状態でよくみられる症状はどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099089 Then
            ' Slots 0 and 3 give "14".
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->自律訓練法"
            moji1(1) = "<! 2 Off ->サイコドラマ"
            moji1(2) = "<! 3 Off ->認知再構成法"
            moji1(3) = "<! 4 On ->漸進的筋弛緩法"
            moji1(4) = "<! 5 Off ->アサーショントレーニング"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 89 $Kot 14 ->"
            moji2(1) = "<! 0 ->リラクセーション法はどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099090 Then
            ' Slots 0 and 3 give "14". This is the last 一般問題 block of the 2099 range.
            Dainame = "一般問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->認知症"
            moji1(1) = "<! 2 Off ->躁うつ病"
            moji1(2) = "<! 3 Off ->摂食障害"
            moji1(3) = "<! 4 On ->頭部外傷"
            moji1(4) = "<! 5 Off ->人格障害"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 90 $Kot 14 ->"
            moji2(1) = "<! 0 ->せん妄を起こしやすいのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099091 Then
            ' First 状況設定問題 block of the 2099 range. Slot 0 is On, so the answer is "1".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->家族の介護力"
            moji1(1) = "<! 2 Off ->化学療法の内容"
            moji1(2) = "<! 3 Off ->介護保険申請の有無"
            moji1(3) = "<! 4 Off ->かかりつけ医の有無"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 91 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 2099092 and 2099093, so edit all three together.
            moji2(2) = "<! 0 ->３９歳の女性。専業主婦。会社員である夫と１６歳の長男との３人暮らし。子宮頸癌（ステージⅣ）で化学療法を繰り返してきたが、効果がなく疼痛コントロール目的で入院となった。本人は治療しないなら家に帰ることを強く希望している。臥床している時間が多いが、排泄はベッドサイドのポータブルトイレを自力で利用可能である。"
            moji2(3) = "<! 0 ->病院から訪問看護ステーションに訪問の依頼があり、夫と面接することになった。夫は「私が介護するので、家に帰るという本人の希望をかなえたい」と相談した。夫に確認する情報で優先度が高いのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099092 Then
            ' Slot 0 is On, so "1". The case text matches 2099091.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->患者の主観的な訴えを尊重する"
            moji1(1) = "<! 2 Off ->フェンタニル貼付剤の交換は訪問看護師が行う"
            moji1(2) = "<! 3 Off ->痛みの評価は直接主治医に伝えるよう説明する"
            moji1(3) = "<! 4 Off ->臨時追加薬はなるべく使わず我慢するよう説明する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 92 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->３９歳の女性。専業主婦。会社員である夫と１６歳の長男との３人暮らし。子宮頸癌（ステージⅣ）で化学療法を繰り返してきたが、効果がなく疼痛コントロール目的で入院となった。本人は治療しないなら家に帰ることを強く希望している。臥床している時間が多いが、排泄はベッドサイドのポータブルトイレを自力で利用可能である。"
            moji2(3) = "<! 0 ->１週後、在宅療養を開始した。在宅療養支援診療所の医師が週１回、訪問看護師は日曜日以外毎日訪問することとなった。下腹部痛と膨満感に対して、フェンタニル貼付剤と臨時追加投薬の即効性オキシコドン塩酸塩水和物との内服で病状は安定している。訪問看護師の対応で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099093 Then
            ' Slots 2 and 4 give "35".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->臨死期は救急車を呼ぶよう説明する"
            moji1(1) = "<! 2 Off ->長男への病状の説明は説明は控えるよう話す"
            moji1(2) = "<! 3 On ->家族にできるケアを行っていくことを勧める"
            moji1(3) = "<! 4 Off ->妻と死について話すのは控えるよう伝える"
            moji1(4) = "<! 5 On ->死に至るまでの予想される妻の様子を夫に伝えておく"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 93 $Kot 35 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->３９歳の女性。専業主婦。会社員である夫と１６歳の長男との３人暮らし。子宮頸癌（ステージⅣ）で化学療法を繰り返してきたが、効果がなく疼痛コントロール目的で入院となった。本人は治療しないなら家に帰ることを強く希望している。臥床している時間が多いが、排泄はベッドサイドのポータブルトイレを自力で利用可能である。"
            moji2(3) = "<! 0 ->終末期が近づき医師から家族に病状が説明された。夫から「家で看取ってあげたいが、今後どうしたらいいかわからない」と相談があった。夫への対応で適切なのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099094 Then
            ' Answer "3" from slot 2.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->カルシウム"
            moji1(1) = "<! 2 Off ->アルブミン"
            moji1(2) = "<! 3 On ->アミラーゼ"
            moji1(3) = "<! 4 Off ->α－フェトプロテイン"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 94 $Kot 3 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 2099095 and 2099096, so edit all three together.
            moji2(2) = "<! 0 ->４２歳の男性。会社員。２年前から単身赴任で働いている。朝食は食べず、昼食は社員食堂、夕食は惣菜や弁当を購入し自宅で食べている。週に１度は同僚と外食する。自宅での夕食時には焼酎をロックで２、３杯、就寝前にはウィスキーをロックで２杯程度飲む習慣がある。"
            moji2(3) = "<! 0 ->同僚と飲食した翌朝、腹痛と嘔吐で目が覚めた。通常の二日酔いとは異なる強い心窩部痛があったため受診した。意識は清明で呼吸困難はない。急性膵炎と診断され入院することとなった。高値が予測される血液検査データはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099095 Then
            ' Slots 1 and 2 give "23".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->温罨法の実施"
            moji1(1) = "<! 2 On ->水分出納の把握"
            moji1(2) = "<! 3 On ->腸蠕動音の聴診"
            moji1(3) = "<! 4 Off ->仰臥位安静の保持"
            moji1(4) = "<! 5 Off ->モルヒネによる鎮痛効果の観察"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 95 $Kot 23 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->４２歳の男性。会社員。２年前から単身赴任で働いている。朝食は食べず、昼食は社員食堂、夕食は惣菜や弁当を購入し自宅で食べている。週に１度は同僚と外食する。自宅での夕食時には焼酎をロックで２、３杯、就寝前にはウィスキーをロックで２杯程度飲む習慣がある。"
            moji2(3) = "<! 0 ->入院時の看護で適切なのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099096 Then
            ' Slot 0 is On, so "1".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->低脂肪食とする"
            moji1(1) = "<! 2 Off ->低蛋白食とする"
            moji1(2) = "<! 3 Off ->体調によって服薬を調整する"
            moji1(3) = "<! 4 Off ->週に１度は飲酒をしない日を設ける"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 96 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->４２歳の男性。会社員。２年前から単身赴任で働いている。朝食は食べず、昼食は社員食堂、夕食は惣菜や弁当を購入し自宅で食べている。週に１度は同僚と外食する。自宅での夕食時には焼酎をロックで２、３杯、就寝前にはウィスキーをロックで２杯程度飲む習慣がある。"
            moji2(3) = "<! 0 ->入院後１０日、順調に回復し、薬物療法として蛋白分解酵素阻害薬が内服処方され退院することとなった。退院後の生活指導で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099097 Then
            ' Answer "2" from slot 1.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->妻、子どもと一緒に病院のレストランで食事"
            moji1(1) = "<! 2 On ->栄養補助飲料を凍らせたシャーベット"
            moji1(2) = "<! 3 Off ->冷やしたイチゴ"
            moji1(3) = "<! 4 Off ->経管栄養"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 97 $Kot 2 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 2099098 and 2099099, so edit all three together.
            moji2(2) = "<! 0 ->３６歳の男性。妻と２歳の娘との３人暮らし。急性骨髄性白血病の診断で、中心静脈カテーテルが挿入され、寛解導入療法が開始された。妻は入院時に「娘が自分のそばを離れたがらず、夫の付き添いができない」と話した。"
            moji2(3) = "<! 0 ->化学療法開始後１０日。白血球５００/μl、血小板３０,０００/μl。悪心が続き食事摂取がほとんどできず、高カロリー輸液が開始された。妻は「病気に負けてしまう」と涙ぐみ、患者は「妻は子どものことで大変なので、私は早く退院できるようにしないと」と食事摂取に意欲を示している。この時期の食事の選択で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099098 Then
            ' Slot 1 carries On, giving "2".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->兄が免疫抑制薬を内服する"
            moji1(1) = "<! 2 On ->全身麻酔下で骨髄液を採取する"
            moji1(2) = "<! 3 Off ->骨髄液採取部位は翌日までドレーンを挿入する"
            moji1(3) = "<! 4 Off ->兄の退院の目安は患者に生着が確認されるころである"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 98 $Kot 2 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->３６歳の男性。妻と２歳の娘との３人暮らし。急性骨髄性白血病の診断で、中心静脈カテーテルが挿入され、寛解導入療法が開始された。妻は入院時に「娘が自分のそばを離れたがらず、夫の付き添いができない」と話した。"
            moji2(3) = "<! 0 ->３歳年上の兄とヒト白血球抗原〈HLA〉が適合したため、血縁者間骨髄移植が検討された。ドナーとなる兄への説明で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099099 Then
            ' Answer "4" from slot 3.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->被害妄想"
            moji1(1) = "<! 2 Off ->感情失禁"
            moji1(2) = "<! 3 Off ->拘禁症状"
            moji1(3) = "<! 4 On ->兄への申し訳なさ"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 99 $Kot 4 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->３６歳の男性。妻と２歳の娘との３人暮らし。急性骨髄性白血病の診断で、中心静脈カテーテルが挿入され、寛解導入療法が開始された。妻は入院時に「娘が自分のそばを離れたがらず、夫の付き添いができない」と話した。"
            moji2(3) = "<! 0 ->移植後６０日。患者は軽度の移植片対宿主病〈GVHD〉のため退院の見通しがたたずにいる。看護師が外出を促すと妻に付き添われて外出するが、すぐに病室に戻ってきてしまうことを繰り返している。ドナーの兄が面会に来て患者を励ますが、布団をかぶって顔を合わせずにいる。意思の疎通に問題はない。この患者の状態で最も考えられるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099100 Then
            ' Slot 2 is On, so "3".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->延べ床面積"
            moji1(1) = "<! 2 Off ->調理台の高さ"
            moji1(2) = "<! 3 On ->廊下の床の状態"
            moji1(3) = "<! 4 Off ->玄関の間口の広さ"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 100 $Kot 3 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 2099101 and 2099102, so edit all three together.
            moji2(2) = "<! 0 ->８０歳の女性。自宅で長男との２人暮らし。明け方にトイレに行こうとして廊下でつまずき転倒し、左大腿骨頸部骨折と診断され内固定術を受けた。術後は順調に経過し、杖を使った歩行が安全にできるようになり１週後の自宅退院が決定した。下肢の筋力および認知機能の低下はない。"
            moji2(3) = "<! 0 ->再転倒予防のために確認すべき自宅の情報で優先度が高いのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099101 Then
            ' Answer "2" from slot 1.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->「絶対に転倒してはいけませんよ」"
            moji1(1) = "<! 2 On ->「転びにくいような歩き方ができていますよ」"
            moji1(2) = "<! 3 Off ->「骨折は治ったのだからもう安心して大丈夫ですよ」"
            moji1(3) = "<! 4 Off ->「もうお年ですからなんでも息子さんに手伝って貰いましょう」"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 101 $Kot 2 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->８０歳の女性。自宅で長男との２人暮らし。明け方にトイレに行こうとして廊下でつまずき転倒し、左大腿骨頸部骨折と診断され内固定術を受けた。術後は順調に経過し、杖を使った歩行が安全にできるようになり１週後の自宅退院が決定した。下肢の筋力および認知機能の低下はない。"
            moji2(3) = "<! 0 ->杖歩行は順調に上達しているが、転倒したことを「息子に迷惑をかけた。転んだことを思い出すとおそろしくて胸がドキドキするし、また転ぶんじゃないかと思うと不安だ」と話す。本人への言葉かけで適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099102 Then
            ' Slot 2 carries On, giving "3".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->必要なものをすべて母親の周りに置く"
            moji1(1) = "<! 2 Off ->介護に慣れている息子がいつも歩行に付き添う"
            moji1(2) = "<! 3 On ->安全に歩行できていることを息子に見てもらう"
            moji1(3) = "<! 4 Off ->夜間はおむつを使用して転倒誘発の機会を低減する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 102 $Kot 3 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->８０歳の女性。自宅で長男との２人暮らし。明け方にトイレに行こうとして廊下でつまずき転倒し、左大腿骨頸部骨折と診断され内固定術を受けた。術後は順調に経過し、杖を使った歩行が安全にできるようになり１週後の自宅退院が決定した。下肢の筋力および認知機能の低下はない。"
            moji2(3) = "<! 0 ->同居している息子は「もう一度転倒してしまったら大変なので、母が動くのは心配だ」と話す。息子への対応で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099103 Then
            ' Answer "1" from slot 0.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->胸部の打診での過共鳴音"
            moji1(1) = "<! 2 Off ->吸気と呼気との長さの比がほぼ２：１"
            moji1(2) = "<! 3 Off ->右胸の下肺野付近の皮膚に皮下気腫"
            moji1(3) = "<! 4 Off ->胸郭の前後径と左右径との比がほぼ１：２"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 103 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 2099104 and 2099105, so edit all three together.
            moji2(2) = "<! 0 ->８８歳の男性。慢性閉塞性肺疾患〈COPD〉を長年患っている。他に慢性疾患の既往はなく日常生活動作はほぼ自立している。１週前から息苦しさが増強し、昨日から３８.０℃の発熱があって受診した。経皮的動脈血酸素飽和度〈SpO２〉８２％。動脈血ガス分析（room air）：PaO２５０Torr。胸部エックス線撮影の結果、右肺上葉に陰影を認め肺炎と診断された。"
            moji2(3) = "<! 0 ->このときの所見でみられる可能性が高いのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099104 Then
            ' Slot 3 is On, so "4". The CO text in choice 4 contains no "On".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->腹水"
            moji1(1) = "<! 2 Off ->脱水症状"
            moji1(2) = "<! 3 Off ->高血糖症状"
            moji1(3) = "<! 4 On ->CO２ナルコーシス"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 104 $Kot 4 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->８８歳の男性。慢性閉塞性肺疾患〈COPD〉を長年患っている。他に慢性疾患の既往はなく日常生活動作はほぼ自立している。１週前から息苦しさが増強し、昨日から３８.０℃の発熱があって受診した。経皮的動脈血酸素飽和度〈SpO２〉８２％。動脈血ガス分析（room air）：PaO２５０Torr。胸部エックス線撮影の結果、右肺上葉に陰影を認め肺炎と診断された。"
            moji2(3) = "<! 0 ->入院し、抗菌薬の点滴静脈内注射と酸素投与とが開始された。今後の発生に最も注意が必要なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099105 Then
            ' Slots 3 and 4 give "45".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->嚥下訓練"
            moji1(1) = "<! 2 Off ->水分制限"
            moji1(2) = "<! 3 Off ->毎日の散歩"
            moji1(3) = "<! 4 On ->外出後の手洗い"
            moji1(4) = "<! 5 On ->配食サービスの紹介"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 105 $Kot 45 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->８８歳の男性。慢性閉塞性肺疾患〈COPD〉を長年患っている。他に慢性疾患の既往はなく日常生活動作はほぼ自立している。１週前から息苦しさが増強し、昨日から３８.０℃の発熱があって受診した。経皮的動脈血酸素飽和度〈SpO２〉８２％。動脈血ガス分析（room air）：PaO２５０Torr。胸部エックス線撮影の結果、右肺上葉に陰影を認め肺炎と診断された。"
            moji2(3) = "<! 0 ->その後順調に回復したため退院が決まった。患者はエレベーターのない公営住宅の４階に１人で暮らしており、近隣に家事を手伝ってくれる親戚や友人はいない。食事は不規則でインスタント食品ばかりである。退院指導で入れるべき内容はどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099106 Then
            ' Answer "2" from slot 1. The page shows four stem lines: the lead-in, the two case
            ' parts and the question.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->意識レベルは視線が合うかどうかによって評価する"
            moji1(1) = "<! 2 On ->経皮的動脈血酸素飽和度モニターを装着する"
            moji1(2) = "<! 3 Off ->啼泣があればミルクを与える"
            moji1(3) = "<! 4 Off ->体幹を抑制する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 106 $Kot 2 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' This case text spans slots 2 and 3, with the question in slot 4. Both parts are
            ' copied into 2099107 and 2099108, so edit all three together.
            moji2(2) = "<! 0 ->３か月の乳児。意識障害のため搬入された。母親は「昨日３０cmの高さのソファから転落したが普段と変わりない様子だった。今朝になって様子がおかしいので救急車を呼んだ」と看護師に話す。頭部CTを施行後、医師から「頭蓋内に出血箇所が複数あり、意識障害を起こしている。"
            moji2(3) = "<! 0 ->このまま出血が広がるようなら手術の必要がある」と病状が説明された。"
            moji2(4) = "<! 0 ->乳児はウトウトと眠っている状態である。対応で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099107 Then
            ' Slot 0 is On, so "1".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->子どもの状態と母親の説明とに整合性がない"
            moji1(1) = "<! 2 Off ->看護師が受傷した日を聞き間違えている"
            moji1(2) = "<! 3 Off ->母親は受傷した日を勘違いしている"
            moji1(3) = "<! 4 Off ->母親は子どもの病状を理解している"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 107 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->３か月の乳児。意識障害のため搬入された。母親は「昨日３０cmの高さのソファから転落したが普段と変わりない様子だった。今朝になって様子がおかしいので救急車を呼んだ」と看護師に話す。頭部CTを施行後、医師から「頭蓋内に出血箇所が複数あり、意識障害を起こしている。"
            moji2(3) = "<! 0 ->このまま出血が広がるようなら手術の必要がある」と病状が説明された。"
            moji2(4) = "<! 0 ->医師からの説明直後に、看護師が「ソファから落ちたのは昨日だったんですよね」と母親に確認すると、母親は「本当は３日前です。この子はよく動くので寝返りをうって落ちたんです。子どもが目を覚ましたらなるべく早く連れて帰りたいんだけど」と落ち着かない様子で話した。この状況のアセスメントで最も適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099108 Then
            ' Slots 0 and 2 give "13". The DV text in choice 5 contains no "On".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->児への虐待の可能性があると児童相談所に通告する"
            moji1(1) = "<! 2 Off ->母親に児への虐待を疑っていることを電話で伝える"
            moji1(2) = "<! 3 On ->母親が面会に来たら育児環境について話し合う"
            moji1(3) = "<! 4 Off ->電話をかけて母親を病院に呼び戻す"
            moji1(4) = "<! 5 Off ->母親にDVシェルターを紹介する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 108 $Kot 13 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->３か月の乳児。意識障害のため搬入された。母親は「昨日３０cmの高さのソファから転落したが普段と変わりない様子だった。今朝になって様子がおかしいので救急車を呼んだ」と看護師に話す。頭部CTを施行後、医師から「頭蓋内に出血箇所が複数あり、意識障害を起こしている。"
            moji2(3) = "<! 0 ->このまま出血が広がるようなら手術の必要がある」と病状が説明された。"
            moji2(4) = "<! 0 ->小児病棟に入院すると、母親は携帯電話を気にしながら「早く家に帰らないと夫にしかられる」と話し、看護師が病室を離れた間に「明日また来ます」というメモを残して帰宅してしまった。対応で適切なのはどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099109 Then
            ' Answer "4" from slot 3.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->腹囲"
            moji1(1) = "<! 2 Off ->Hb値"
            moji1(2) = "<! 3 Off ->排便状態"
            moji1(3) = "<! 4 On ->尿ケトン体"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 109 $Kot 4 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 2099110 and 2099111, so edit all three together.
            moji2(2) = "<! 0 ->３２歳の初産婦。会社員。妊娠８週０日。身長１６０cm、体重５０kg（非妊時５３kg）。「食べると気持ちが悪くなるので、妊娠前のようには食事がとれない。３食をとるようにがんばっているが、よく食べられたと思ったときに限ってその後に吐いてしまう」と話す。"
            moji2(3) = "<! 0 ->妊婦の訴えに対するアセスメントに必要な情報で優先度が高いのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099110 Then
            ' Slot 0 is On among five choices, so "1".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->少量ずつ食べる"
            moji1(1) = "<! 2 Off ->糖分を多くとる"
            moji1(2) = "<! 3 Off ->水分摂取は控える"
            moji1(3) = "<! 4 Off ->時間を決めて食べる"
            moji1(4) = "<! 5 Off ->サプリメントをとる"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 110 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->３２歳の初産婦。会社員。妊娠８週０日。身長１６０cm、体重５０kg（非妊時５３kg）。「食べると気持ちが悪くなるので、妊娠前のようには食事がとれない。３食をとるようにがんばっているが、よく食べられたと思ったときに限ってその後に吐いてしまう」と話す。"
            moji2(3) = "<! 0 ->食事の摂取方法に関する説明で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099111 Then
            ' Answer "2" from slot 1.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->男性が父親としての役割を意識するのは出産後であることを説明する"
            moji1(1) = "<! 2 On ->夫とともに出産準備教室に参加することを勧める"
            moji1(2) = "<! 3 Off ->夫に家事を手伝うように看護師から伝える"
            moji1(3) = "<! 4 Off ->夫の立会い分娩を提案する"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 111 $Kot 2 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->３２歳の初産婦。会社員。妊娠８週０日。身長１６０cm、体重５０kg（非妊時５３kg）。「食べると気持ちが悪くなるので、妊娠前のようには食事がとれない。３食をとるようにがんばっているが、よく食べられたと思ったときに限ってその後に吐いてしまう」と話す。"
            moji2(3) = "<! 0 ->妊娠２０週０日。「気分はとても良いです。元気になったら、夫は家事をしてくれなくなって、私が妊娠しているのを忘れているかのようです。私もこのお腹に赤ちゃんがいるって、まだ信じられない感じがします」と話す。対応で最も適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099112 Then
            ' Slot 3 is On, so "4".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->早産である"
            moji1(1) = "<! 2 Off ->早期破水である"
            moji1(2) = "<! 3 Off ->分娩所要時間は１９時間３０分である"
            moji1(3) = "<! 4 On ->分娩時出血量は正常範囲を逸脱している"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 112 $Kot 4 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 2099113 and 2099114, so edit all three together.
            moji2(2) = "<! 0 ->３５歳の初産婦。妊娠３８週０日。昨日午後８時に陣痛が開始し、本日の午前１時に入院した。午後１時に羊水流出感があり、診察で破水と子宮口全開大が確認された。午後３時３０分に児娩出、午後３時４５分に胎盤娩出となった。分娩時出血量は６００mlであった。"
            moji2(3) = "<! 0 ->分娩経過のアセスメントで正しいのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099113 Then
            ' Answer "4" from slot 3.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->「授乳は休みましょう」"
            moji1(1) = "<! 2 Off ->「乳房を温罨法しましょう」"
            moji1(2) = "<! 3 Off ->「骨盤底筋体操をしましょう」"
            moji1(3) = "<! 4 On ->「３～４時間ごとに排尿しましょう」"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 113 $Kot 4 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->３５歳の初産婦。妊娠３８週０日。昨日午後８時に陣痛が開始し、本日の午前１時に入院した。午後１時に羊水流出感があり、診察で破水と子宮口全開大が確認された。午後３時３０分に児娩出、午後３時４５分に胎盤娩出となった。分娩時出血量は６００mlであった。"
            moji2(3) = "<! 0 ->産褥１日。体温３７.１℃。脈拍６６/分。血圧１２０/７０mmHg。子宮底臍高、子宮収縮は輪状マッサージ後に良好、赤色悪露が中等度みられる。会陰縫合部痛があり、尿意ははっきりしない。乳房の緊満はなく、乳腺開口は左右とも４本程度である。褥婦への生活指導で適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099114 Then
            ' Slots 1 and 4 give "25". The question ends in slot 3 and continues in slot 4, so the
            ' page shows it as two lines.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->塩分摂取量は７ｇ未満/日とする"
            moji1(1) = "<! 2 On ->鉄分を多く含む食品の摂取を勧める"
            moji1(2) = "<! 3 Off ->緑茶や紅茶で十分な水分摂取を行う"
            moji1(3) = "<! 4 Off ->脂肪エネルギー比率を２０％未満にする"
            moji1(4) = "<! 5 On ->エネルギーの付加は４５０kcal/日程度とする"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 114 $Kot 25 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->３５歳の初産婦。妊娠３８週０日。昨日午後８時に陣痛が開始し、本日の午前１時に入院した。午後１時に羊水流出感があり、診察で破水と子宮口全開大が確認された。午後３時３０分に児娩出、午後３時４５分に胎盤娩出となった。分娩時出血量は６００mlであった。"
            moji2(3) = "<! 0 ->産褥５日。体温３６.８℃。脈拍７０/分。血圧１２０/７２mmHg。子宮底臍下４横指、子宮収縮良好、赤褐色悪露少量。母乳分泌は良好である。Hb １０.６g/dl、Ht ３１%。食事指導で適切なのはどれか。２"
            moji2(4) = "<! 0 ->つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099115 Then
            ' Slot 1 is On among five choices, so "2".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->解離"
            moji1(1) = "<! 2 On ->体感幻覚"
            moji1(2) = "<! 3 Off ->心気妄想"
            moji1(3) = "<! 4 Off ->被害妄想"
            moji1(4) = "<! 5 Off ->思考奔逸"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 115 $Kot 2 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 2099116 and 2099117, so edit all three together.
            moji2(2) = "<! 0 ->２０歳の男性。両親は５年前に事故で他界し、７３歳の祖母と２人暮らし。元来内気で友人も少ない。１年前から「心臓がとける」、「動くと心臓が変形して止まりそう」と言い、大学を中退し家に引きこもっている。家では１日中パソコンに向かい昼夜逆転となり、祖母が注意をするが聞き入れない。他県に住んでいた親戚がこのような状況に気付き、本人を連れて精神科病院を受診し、統合失調症と診断され任意入院となった。"
            moji2(3) = "<! 0 ->みられる症状はどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099116 Then
            ' Answer "3" from slot 2.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->洗濯の指導"
            moji1(1) = "<! 2 Off ->料理教室の勧め"
            moji1(2) = "<! 3 On ->服薬自己管理に向けた支援"
            moji1(3) = "<! 4 Off ->スポーツを中心とした活動療法の勧め"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 116 $Kot 3 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->２０歳の男性。両親は５年前に事故で他界し、７３歳の祖母と２人暮らし。元来内気で友人も少ない。１年前から「心臓がとける」、「動くと心臓が変形して止まりそう」と言い、大学を中退し家に引きこもっている。家では１日中パソコンに向かい昼夜逆転となり、祖母が注意をするが聞き入れない。他県に住んでいた親戚がこのような状況に気付き、本人を連れて精神科病院を受診し、統合失調症と診断され任意入院となった。"
            moji2(3) = "<! 0 ->入院２か月、心臓に対する不安は継続しているものの症状はかなり軽減し、短時間の散歩もできるようになった。薬は看護師からその都度手渡されると拒否することなく服用している。病棟では１人で過ごすことが多く、誘われれば将棋やトランプに参加する。患者は１か月以内に自宅に退院したいと希望している。退院に向けて優先されるのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099117 Then
            ' Slots 1 and 4 give "25".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->就労継続支援"
            moji1(1) = "<! 2 On ->精神科デイケア"
            moji1(2) = "<! 3 Off ->グループホーム"
            moji1(3) = "<! 4 Off ->社会適応訓練事業"
            moji1(4) = "<! 5 On ->ホームヘルプサービス"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 117 $Kot 25 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->２０歳の男性。両親は５年前に事故で他界し、７３歳の祖母と２人暮らし。元来内気で友人も少ない。１年前から「心臓がとける」、「動くと心臓が変形して止まりそう」と言い、大学を中退し家に引きこもっている。家では１日中パソコンに向かい昼夜逆転となり、祖母が注意をするが聞き入れない。他県に住んでいた親戚がこのような状況に気付き、本人を連れて精神科病院を受診し、統合失調症と診断され任意入院となった。"
            moji2(3) = "<! 0 ->退院に際し、患者が健康管理について心配しているため訪問看護を利用することとなった。祖母は、入院前は患者の世話や家事一切を行っていたが、最近は変形性膝関節症のため患者の部屋がある２階への行き来や掃除が負担になっている。訪問看護以外で適切な社会資源はどれか。２つ選べ。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099118 Then
            ' Slot 0 is On, so "1".
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 On ->頭部CT"
            moji1(1) = "<! 2 Off ->腰椎穿刺"
            moji1(2) = "<! 3 Off ->隔離室への保護"
            moji1(3) = "<! 4 Off ->抗精神病薬の投与"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 118 $Kot 1 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            ' The same case text is copied into 2099119 and 2099120, so edit all three together.
            moji2(2) = "<! 0 ->６２歳の男性。仕事柄、海外への出張が多い。元来責任感が強く、家庭や会社での信頼も厚かった。東南アジアから１０日前に帰国してから全身の倦怠感を訴えていた。本日、午後９時ごろ突然手の震えが出現し「昨年死んだはずの友人が部屋に来ている」と大声で叫びだしたため、家族に伴われて救急外来を受診した。体温３６.５℃。脈拍７２/分。血圧１２４/７６mmHg。眼球結膜に黄染が認められ、血液検査が実施された。"
            moji2(3) = "<! 0 ->診察室ではうつろな表情で落ち着きがない様子であるが、興奮することはない。外来での対応で最も優先度が高いのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099119 Then
            ' Answer "4" from slot 3.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->「安静が必要なので、静かにしていて下さい」"
            moji1(1) = "<! 2 Off ->「あなたが命を狙われているはずがありません」"
            moji1(2) = "<! 3 Off ->「そうですね。窓の外に隠れている人がいるかもしれませんね」"
            moji1(3) = "<! 4 On ->「もしそのようなことがあっても、私達がいますから安心して下さい」"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 119 $Kot 4 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->６２歳の男性。仕事柄、海外への出張が多い。元来責任感が強く、家庭や会社での信頼も厚かった。東南アジアから１０日前に帰国してから全身の倦怠感を訴えていた。本日、午後９時ごろ突然手の震えが出現し「昨年死んだはずの友人が部屋に来ている」と大声で叫びだしたため、家族に伴われて救急外来を受診した。体温３６.５℃。脈拍７２/分。血圧１２４/７６mmHg。眼球結膜に黄染が認められ、血液検査が実施された。"
            moji2(3) = "<! 0 ->患者は看護師に「自分は命を狙われている。助けてくれ」と話し始めた。対応で最も適切なのはどれか。"
            End If

            GoTo LOOP_K10
        End If
        '
        If mm = 2099120 Then
            ' Slot 1 is On, so "2". The stem fills slots 1 to 4.
            Dainame = "状況設定問題"

            If com = 2 Then
            Else
            moji1(0) = "<! 1 Off ->統合失調症"
            moji1(1) = "<! 2 On ->症状精神病"
            moji1(2) = "<! 3 Off ->パニック障害"
            moji1(3) = "<! 4 Off ->身体表現性障害"
            End If
            '
            If com = 3 Then
            Else' 解説を実行
            moji2(0) = "<! $Da 99 $pm $mon 120 $Kot 2 ->"
            moji2(1) = "<! 0 ->次の文を読み、問いに答えよ。"
            moji2(2) = "<! 0 ->６２歳の男性。仕事柄、海外への出張が多い。元来責任感が強く、家庭や会社での信頼も厚かった。東南アジアから１０日前に帰国してから全身の倦怠感を訴えていた。本日、午後９時ごろ突然手の震えが出現し「昨年死んだはずの友人が部屋に来ている」と大声で叫びだしたため、家族に伴われて救急外来を受診した。体温３６.５℃。脈拍７２/分。血圧１２４/７６mmHg。眼球結膜に黄染が認められ、血液検査が実施された。"
            moji2(3) = "<! 0 ->血液検査で、総ビリルビン３.６mg/dl、直接ビリルビン２.０mg/dl、AST〈GOT〉３,５００IU/l、ALT〈GPT〉４,２００IU/l、ALP４７０IU/l、プロトロンビン活性〈PT%〉３５％（基準８０～１２０）が認められた。"
            ' After this last block, control falls through End If to LOOP_K10 with no jump.
            moji2(4) = "<! 0 ->最も考えられるのはどれか。"
            End If
        End If

' Reached by the jump from every matched block, by falling out of the last block, which has no
' jump, or by falling through when mm matched nothing.
LOOP_K10:
        '
        c_099_kango_kokusi = Dainame
        ' Section-name mode ends here, and the function result already holds Dainame.
        If com = 2 Then Exit Function' 解説を実行しない
        '
        'それぞれの選択肢についているOnを拾う
        moji = ""
        ' The first pass looks for "On" in each choice.
        wk = "On"
' Both passes enter here. The second pass comes back through the jump further down with wk
' changed, and moji is still "" at that point because the first pass added nothing.
LOOP_K20:
        ' InStr returns 0 for an empty slot, so unused slots, such as slot 4 of a four-choice
        ' question, add nothing.
        mcou = InStr(moji1(0), wk)
        ' Digits are appended in the order 1 to 5, giving for example "4" or "25".
        If mcou > 0 Then moji = moji & "1"
        ' Each of the five checks is separate, so two On slots both add a digit. For 1099081, with
        ' On in slots 0 and 2, the scan appends "1" and then "3".
        mcou = InStr(moji1(1), wk)
        If mcou > 0 Then moji = moji & "2"
        mcou = InStr(moji1(2), wk)
        If mcou > 0 Then moji = moji & "3"
        mcou = InStr(moji1(3), wk)
        If mcou > 0 Then moji = moji & "4"
        ' Slot 4 is the fifth choice. For four-choice questions it holds "", so this check adds
        ' nothing.
        mcou = InStr(moji1(4), wk)
        If mcou > 0 Then moji = moji & "5"
        ' Second pass: the search text is "oNOr". Whatever digits match it, plus the suffix "Or",
        ' are returned. With no match at all, the result is just "Or".
        If wk = "oNOr" Then
            moji = moji & "Or"
            ' Even without this jump, moji now holds at least "Or", so the next test would also go
            ' to LOOP_K30. The scan therefore never runs a third pass.
            GoTo LOOP_K30
        End If
        ' Any "On" found ends the scan after the first pass.
        If moji <> "" Then GoTo LOOP_K30
        ' Reached only when no choice contains "On", which includes an unknown mm whose slots are
        ' all empty.
        wk = "oNOr"
        ' This runs the five InStr checks once more with the new search text. It happens at most
        ' once, because the second pass always leaves through the branch above.
        GoTo LOOP_K20
' moji arrives here either as the On digits, such as "24", or as the second-pass result ending in
' "Or".
LOOP_K30:
        '
        c_099_kango_kokusi = moji
        ' Set in both answer mode and full-page mode, and overwritten on every call that gets this
        ' far.
        Siken_Kotae = moji  '模擬テストでの回答の為
        ' Answer mode ends here, returning only the digit string.
        If com = 3 Then Exit Function
        '
        naiyo = moji2(0) & vbCrLf
        ' The "$Da …" header from slot 0 is placed before the <html> tag. Because it runs from
        ' "<!" to ">", a browser treats it as a comment and does not show it.
        naiyo = naiyo & "<html><head><title></title></head><body>" & vbCrLf
        ' "@" stands for a double quote here and in the question data. All of them become quotes
        ' at the end, so question text cannot show a literal "@".
        naiyo = naiyo & "<font face=@ＭＳ ゴシック@ size=4><B><p class=MsoNormal>" & vbCrLf
        ' The CSS sets a line height of 150% for the body. The rule is wrapped in an HTML comment
        ' inside the style element.
        naiyo = naiyo & "<style type=@text/css@> <!-- body {line-height : 150% ; } --></style>" & vbCrLf
        '
        mcou = 1
        ' This stops at the first empty slot, so a gap in the stem slots drops every line after
        ' it. Each line is indented with a full-width space.
        Do
            ' The loop starts at 1 because slot 0, the header, was already written ahead of
            ' <html>.
            If moji2(mcou) = "" Then Exit Do
            ' Each stem slot becomes its own line. For 1099011 that gives three lines, with the
            ' image in the middle.
            naiyo = naiyo & "　" & moji2(mcou) & vbCrLf
            naiyo = naiyo & "<BR>" & vbCrLf
            mcou = mcou + 1
        Loop Until mcou > 5
        '
        mcou = InStr(moji1(0), "$oi")
        ' The layout is chosen from choice 1 alone.
        If mcou = 0 Then
            ' With "<ol>" the browser numbers the choices, so four filled slots show as items 1 to
            ' 4.
            naiyo = naiyo & "<ol>" & vbCrLf
            ' Reset because mcou still holds the InStr position.
            mcou = 0
            Do
                ' An empty slot ends the list, so for four-choice questions the empty slot 4 stops
                ' the loop after four items.
                If moji1(mcou) = "" Then Exit Do
                ' The browser numbers the list items. The choice's own marker is hidden as a
                ' comment, so its number does not show twice.
                naiyo = naiyo & "<li>　" & moji1(mcou) & vbCrLf
                mcou = mcou + 1
            Loop Until mcou > 5
            naiyo = naiyo & "</ol>" & vbCrLf
        Else
            ' The image layout writes its own number labels instead of using a list, and starts
            ' with a blank line.
            naiyo = naiyo & "<BR>" & vbCrLf
            mcou = 0
            Do
                ' The same stop rule applies: the first empty slot ends the labelled images.
                If moji1(mcou) = "" Then Exit Do
                ' The label comes from the slot index: slot 0 gives "1" and slot 4 gives "5".
                naiyo = naiyo & Mid("12345", mcou + 1, 1) & ".　<BR>" & vbCrLf
                ' clear=all starts each following label below the image rather than beside it.
                naiyo = naiyo & moji1(mcou) & " <BR clear=@all@><BR>" & vbCrLf
                mcou = mcou + 1
            Loop Until mcou > 5
        End If
        ' A trailing line break and full-width space come before the closing tags.
        naiyo = naiyo & "<BR>　" & vbCrLf
        ' This closes the paragraph, bold, font, body and html tags opened above, in reverse
        ' order.
        naiyo = naiyo & "</p></B></font></body></html>" & vbCrLf
        ' Every "$oi" becomes the working directory; for example, "$oi\099\099AM011_B.jpg" becomes
        ' "<dir>\099\099AM011_B.jpg".
        naiyo = Replace(naiyo, "$oi", path)
        ' This runs after the path is inserted, so an "@" inside the folder path would also become
        ' a quote.
        naiyo = Replace(naiyo, "@", Chr(&H22))
        ' Full-page mode returns the finished page in place of the answer digits that were
        ' assigned to the result at LOOP_K30.
        c_099_kango_kokusi = naiyo
        ' The page is stored for the mock test in the same way as Siken_Kotae.
        Siken_naiyo = naiyo  '模擬テストでの回答の為
        Exit Function

    End Function
End Module
