Partial Module c_m_03_kaigo_H


    ''' <summary>
    ''' Looks up one question of this exam by mm, which runs from 24001 to 24120 and ends in the
    ''' question number. com chooses the result. With 2, it returns only the subject label. With 3,
    ''' it returns the correct choice numbers as a digit string. With any other value, it returns a
    ''' full HTML page with the header lines, case text, question and choices. The shared results
    ''' are also written to c_m_01_kaigo.Siken_Kubun, Siken_Kotae and Siken_naiyo.
    ''' </summary>
    Public Function c_24_kaigo(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String

        ' i does two unrelated jobs: it counts slots in the clearing and page loops, and it holds
        ' the position InStr returns when the choices are searched. Each use sets it first, with i
        ' = 0 or a fresh InStr result, so a value left by one use never carries into the next.
        Dim i As Long
        ' This local copy of the subject label has the same name as the shared field but is a
        ' separate variable. The two are joined only by the single assignment at Katamari, so
        ' setting this local alone never changes what other code reads.
        Dim Siken_Kubun As String

        ' Each array has ten slots, 0 through 9. mhost_d holds header lines, mh_s holds question
        ' paragraphs, mm_t holds choices, and mh_kuge holds case text shared by a group of
        ' questions.
        Dim mhost_d() As String
        ReDim mhost_d(9)

        Dim mh_s() As String
        ReDim mh_s(9)

        Dim mm_t() As String
        ReDim mm_t(9)

        Dim mh_kuge() As String
        ReDim mh_kuge(9)

        ' M1 holds only the position returned by the "$RH $P" search near the end. Zero there
        ' means the marker was not found, and the extra replacement is skipped.
        Dim M1 As Long
        ' msg is cleared just before the answer step. It then gets one digit for each choice line
        ' containing "On", so its length equals the number of marked choices: 1 for every block
        ' here, and 0 when mm matches nothing.
        Dim msg As String
        Dim path As String
        ' mrh collects the whole page in a fixed order: a leading break, the html head, the font
        ' and style lines, the headers, the case text, the question text, the choices and the
        ' closing tags. Both Replace calls at the end work on this finished string.
        Dim mrh As String

        ' Every slot starts as an empty string. The page-building loops below stop at the first
        ' empty slot, so each block must fill its arrays from index 0 with no gaps. An entry
        ' placed after a gap would never be shown.
        i = 0
        ' The bound 9 matches the upper bound given to each ReDim above. If one array's bound were
        ' raised without raising this limit, the extra slots would not be set to "" here.
        While i <= 9
            mh_s(i) = ""
            mhost_d(i) = ""
            mm_t(i) = ""
            mh_kuge(i) = ""
            i = i + 1
        End While

        ' If no block matches mm, the label "?" is what com = 2 returns and what the shared
        ' Siken_Kubun receives.
        Siken_Kubun = "?"
        c_24_kaigo = Siken_Kubun
        ' The working directory is read once, at the start of the call. It is used later to
        ' replace "$oi" markers in the page.
        path = System.IO.Directory.GetCurrentDirectory()

        ' Every block has the same layout. It sets the subject label first, returns early for com
        ' = 2, then fills the header, question and choice slots, and jumps to Katamari. Only one
        ' block can match, because each compares mm with a different constant.
        If mm = 24001 Then
            ' With com = 2 and mm = 24001, the call returns 人間と社会(人間の尊厳と自立), and the shared
            ' Siken_Kubun receives the same text at Katamari.
            Siken_Kubun = "人間と社会(人間の尊厳と自立)"
            ' Testing com here, after the label is set, means a subject lookup never builds any of
            ' the question strings.
            If com = 2 Then GoTo Katamari
            ' In each header, the number after $mon repeats the last three digits of mm, so 24001
            ' has 001. In these blocks the digit after $Kot_ also equals the number of the choice
            ' marked $On. The returned answer is read only from $On, so keep the two in step when
            ' changing a key.
            mhost_d(0) = "<! $Da24 $q_ 人間と社会 $w_ 人間の尊厳と自立 $mon 001n $Kot_ 4m ->"
            ' The $u value changes from block to block, for example 001 here, 011 for 24003, and
            ' 000 from 24017 on. It is copied into the page unchanged, and nothing in this
            ' function reads it.
            mhost_d(1) = "<! $u 001 ->"
            ' Case-style questions put the scenario in mh_s(0) and the actual question in mh_s(1).
            ' Both are printed as separate paragraphs.
            mh_s(0) = "<! $r 1p ->左大腿骨頸部骨折(femoral&nbsp;neck&nbsp;fracture)で入院していた軽度の認知症(dementia)のあるＡさんが、介護老人保健施設に入所し２週間が経過した。入所時は、環境の変化によるせん妄(delirium)が見られ、日常生活の不活発による食欲低下から食事摂取量が少なかった。また転倒の恐れもあった。現在はせん妄がなくなり趣味のカラオケをしたいとの要望が出るほどになってきたが、日常の金銭管理は出来ない状態である。"
            ' Because mh_s(1) is filled, the page shows two indented paragraphs before the choice
            ' list. mh_s(2) stays empty, and that ends the question loop.
            mh_s(1) = "<! $r 2p ->介護職の支援のあり方として、適切なものを一つ選びなさい。"
            ' Choices must be stored in order as slots 0 to 4. The slot index plus one is the
            ' choice number, both in the answer string and on the page, and "$On" marks the
            ' correct one.
            mm_t(0) = "<! $No 1 $Off ->提供する食事の量が多いと判断し減らす。"
            mm_t(1) = "<! $No 2 $Off ->安全性を考慮し、ベッドを柵で囲む。"
            mm_t(2) = "<! $No 3 $Off ->移動の際は全介助で行う。"
            mm_t(3) = "<! $No 4 $On ->他の利用者と一緒にカラオケをする場を設ける。"
            ' Five choices fill slots 0 to 4, so the list gets five <li> items. Slot 5 stays
            ' empty, and that ends the list loop.
            mm_t(4) = "<! $No 5 $Off ->家族に対し預金通帳の名義を変更するよう助言する。"

            ' The jump only skips the remaining comparisons. Since mm matches at most one block,
            ' falling through, as the last block does, gives the same result.
            GoTo Katamari
        End If

        ' This question is worded negatively: the item to pick is the one that is not appropriate,
        ' and "$On" marks that item, choice 5. com = 3 therefore returns "5", which agrees with
        ' $Kot_ 5m in the header.
        If mm = 24002 Then
            Siken_Kubun = "人間と社会(人間の尊厳と自立)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 人間と社会 $w_ 人間の尊厳と自立 $mon 002n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 002 ->"
            mh_s(0) = "<! $r 1p ->利用者の尊厳を保持し、自立支援を行うために介護福祉士に求められるものとして、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->知り得た秘密の保持"
            mm_t(1) = "<! $No 2 $Off ->信用失墜行為の禁止"
            mm_t(2) = "<! $No 3 $Off ->介護に関する知識の向上"
            mm_t(3) = "<! $No 4 $Off ->福祉サービス関係者等との連携"
            mm_t(4) = "<! $No 5 $On ->介護福祉士の主導による方針決定"

            GoTo Katamari
        End If

        ' Here the header's $u value is 011 rather than the question number. com = 3 returns "1",
        ' because only mm_t(0) carries "$On" and the other four searches return 0.
        If mm = 24003 Then
            Siken_Kubun = "人間と社会(人間関係とコミュニケーション)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 人間と社会 $w_ 人間関係とコミュニケーション $mon 003n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 011 ->"
            mh_s(0) = "<! $r 1p ->対人援助関係におけるコミュニケーションの基本に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->一方的な意思表示ではない。"
            mm_t(1) = "<! $No 2 $Off ->その人の生き方や経験は反映されない。"
            mm_t(2) = "<! $No 3 $Off ->感情の伝達は含まない。"
            mm_t(3) = "<! $No 4 $Off ->情報の伝達を目的としない。"
            mm_t(4) = "<! $No 5 $Off ->人間関係の形成とは関連しない。"

            GoTo Katamari
        End If

        ' This case-style question is worded negatively. mh_s(0) gives the scenario, mh_s(1) asks
        ' for the inappropriate approach, and mm_t(3), choice 4, carries "$On", so the answer
        ' string is "4".
        If mm = 24004 Then
            Siken_Kubun = "人間と社会(人間関係とコミュニケーション)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 人間と社会 $w_ 人間関係とコミュニケーション $mon 004n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 012 ->"
            mh_s(0) = "<! $r 1p ->Ｂさん（７５歳、男性）は施設に入所後３日たったが、表情が硬く、まだ誰とも話をしていない様子である。"
            mh_s(1) = "<! $r 2p ->Ｂさんに対しての介護職の初期のかかわり方として、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->何に興味を持っているかを把握するため表情や行動を観察する。"
            mm_t(1) = "<! $No 2 $Off ->さりげない会話をして関係の構築を図る。"
            mm_t(2) = "<! $No 3 $Off ->どの場面で、どの場所に座るかなどを観察する。"
            mm_t(3) = "<! $No 4 $On ->肩に手を回すなど身体への接触を中心にする。"
            mm_t(4) = "<! $No 5 $Off ->言葉だけでなく笑顔やうなずきを交える。"

            GoTo Katamari
        End If

        ' This is the first block labelled 人間と社会(社会の理解). Every block from 24005 through 24016
        ' returns that label for com = 2. Here slot index 3 is marked, which gives the digit "4".
        If mm = 24005 Then
            Siken_Kubun = "人間と社会(社会の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 人間と社会 $w_ 社会の理解 $mon 005n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 021 ->"
            mh_s(0) = "<! $r 1p ->核家族に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->経済的な協働がない。"
            mm_t(1) = "<! $No 2 $Off ->生殖がない。"
            mm_t(2) = "<! $No 3 $Off ->家族の基礎的な単位ではない。"
            mm_t(3) = "<! $No 4 $On ->夫婦、夫婦と子ども又はひとり親と子どもから成る。"
            mm_t(4) = "<! $No 5 $Off ->拡大家族を構成することはない。"
            GoTo Katamari
        End If

        ' This is a single-paragraph question, so the page has one question paragraph followed by
        ' one <BR>. mm_t(4) holds "$On", so the answer is "5". The header's $u value is 022.
        If mm = 24006 Then
            Siken_Kubun = "人間と社会(社会の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 人間と社会 $w_ 社会の理解 $mon 006n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 022 ->"
            mh_s(0) = "<! $r 1p ->現代の日本の地域社会の変容に関する次の記述のうち、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->農村部における過疎化は緩和された。"
            mm_t(1) = "<! $No 2 $Off ->限界集落の出現は大都市部に限定されている。"
            mm_t(2) = "<! $No 3 $Off ->ワーク・ライフ・バランスの促進のため、職住一体型の生活スタイルが大勢となっている。"
            mm_t(3) = "<! $No 4 $Off ->都市部における保育所の待機児童問題は解消された。"
            mm_t(4) = "<! $No 5 $On ->住民の意見を踏まえて自治体の施策を決定するため、パブリックコメントが行われている。"
            GoTo Katamari
        End If

        ' Choice 5 is marked, so com = 3 returns "5". Moving "$On" to another line changes the
        ' returned answer with no other edit, but the $Kot_ digit in mhost_d(0) would then
        ' disagree until it is changed too.
        If mm = 24007 Then
            Siken_Kubun = "人間と社会(社会の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 人間と社会 $w_ 社会の理解 $mon 007n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 023 ->"
            mh_s(0) = "<! $r 1p ->今日の福祉の理念に関する次の記述のうち、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->ナショナルミニマムは、障害者の生活や行動の妨げとなる物理的な障壁を取り除き、行動の自由を確保するものである。"
            mm_t(1) = "<! $No 2 $Off ->リハビリテーションは、生物的な性差ではなく、社会的・文化的につくられた性差をいう。"
            mm_t(2) = "<! $No 3 $Off ->ユニバーサルデザインは、すべての国民に健康で文化的な最低限度の生活を保障しようとするものである。"
            mm_t(3) = "<! $No 4 $Off ->アドボカシーは、全人間的復権を目標として、医学、教育の分野によって構成される。"
            mm_t(4) = "<! $No 5 $On ->ソーシャルインクルージョンは、社会的な孤立や排除の問題に取り組むことを通じて、今日的な「つながり」の再構築を目指している。"
            GoTo Katamari
        End If

        ' Answer trace: the InStr calls on mm_t(0) and mm_t(1) return 0, the call on mm_t(2) finds
        ' "$On", and the last two return 0. msg therefore ends as "3".
        If mm = 24008 Then
            Siken_Kubun = "人間と社会(社会の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 人間と社会 $w_ 社会の理解 $mon 008n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 024 ->"
            mh_s(0) = "<! $r 1p ->社会福祉法に規定されているものとして、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->福祉サービス提供における集団主義"
            mm_t(1) = "<! $No 2 $Off ->介護における家族の責任"
            mm_t(2) = "<! $No 3 $On ->地域福祉の推進"
            mm_t(3) = "<! $No 4 $Off ->倫理規定に違反する専門職への罰則の適用"
            mm_t(4) = "<! $No 5 $Off ->サービス供給主体の社会福祉法人への一元化"
            GoTo Katamari
        End If

        ' The answer is "4". The header carries $u 025, which is the same value that 24016 uses
        ' further down.
        If mm = 24009 Then
            Siken_Kubun = "人間と社会(社会の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 人間と社会 $w_ 社会の理解 $mon 009n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 025 ->"
            mh_s(0) = "<! $r 1p ->日本の社会保障に関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->社会保障制度には、社会保険は含まれない。"
            mm_t(1) = "<! $No 2 $Off ->公的医療保険制度の加入は任意である。"
            mm_t(2) = "<! $No 3 $Off ->国民年金の加入は任意である。"
            mm_t(3) = "<! $No 4 $On ->労働保険には、雇用保険と労働者災害補償保険がある。"
            mm_t(4) = "<! $No 5 $Off ->公的年金制度には、厚生年金保険は含まれない"
            GoTo Katamari
        End If

        ' From this block through 24015, the header carries $u 000. The marked choice is slot
        ' index 4, so the answer is "5".
        If mm = 24010 Then
            Siken_Kubun = "人間と社会(社会の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 人間と社会 $w_ 社会の理解 $mon 010n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->社会福祉の歩みに関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->昭和２１年に公布された日本国憲法には、社会福祉という用語は使用されていなかった。"
            mm_t(1) = "<! $No 2 $Off ->昭和２０年代には、知的障害者福祉法を含む福祉三法が制定された。"
            mm_t(2) = "<! $No 3 $Off ->昭和３０年代には、児童福祉法などが制定され、福祉六法体制になった。"
            mm_t(3) = "<! $No 4 $Off ->平成１０年までに、障害者自立支援法が制定された。"
            mm_t(4) = "<! $No 5 $On ->平成１２年に改正された社会福祉法では、福祉サービスの提供体制の確保を国及び地方公共団体の責務とした。"
            GoTo Katamari
        End If

        ' Choice 2 is marked, so msg becomes "2". A com = 2 call for 24011 returns 人間と社会(社会の理解)
        ' without building any of these strings.
        If mm = 24011 Then
            Siken_Kubun = "人間と社会(社会の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 人間と社会 $w_ 社会の理解 $mon 011n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->介護保険制度において、主任介護支援専門員の配置が義務づけられているものとして、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->福祉事務所"
            mm_t(1) = "<! $No 2 $On ->地域包括支援センター"
            mm_t(2) = "<! $No 3 $Off ->介護老人福祉施設"
            mm_t(3) = "<! $No 4 $Off ->介護老人保健施設"
            mm_t(4) = "<! $No 5 $Off ->訪問看護ステーション"
            GoTo Katamari
        End If

        ' The answer is "1". The very first InStr, on mm_t(0), succeeds, and the remaining four
        ' searches find nothing, so no other digit is appended.
        If mm = 24012 Then
            Siken_Kubun = "人間と社会(社会の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 人間と社会 $w_ 社会の理解 $mon 012n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->障害者自立支援法に関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->障害の種別を問わず福祉サービスを一元化した。"
            mm_t(1) = "<! $No 2 $Off ->応能負担の考え方は継続した。"
            mm_t(2) = "<! $No 3 $Off ->障害福祉計画の策定は市町村の任意である。"
            mm_t(3) = "<! $No 4 $Off ->就労支援は含まれていない。"
            mm_t(4) = "<! $No 5 $Off ->障害程度区分認定と介護保険法の要介護認定の調査項目数は同じである"
            GoTo Katamari
        End If

        ' This is a case-style question, with the scenario in mh_s(0) and the actual question in
        ' mh_s(1). Slot index 1 carries "$On", which gives "2".
        If mm = 24013 Then
            Siken_Kubun = "人間と社会(社会の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 人間と社会 $w_ 社会の理解 $mon 013n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->Ｃさん（35歳、女性）は、病気により身体障害者となった。日常生活に介護が必要になったので、相談支援事業所に相談したところ、障害者自立支援法によるサービスの利用を勧められた。"
            mh_s(1) = "<! $r 2p ->Ｃさんのサービス利用に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->自立支援プログラムを利用するため、要介護認定を受けた。"
            mm_t(1) = "<! $No 2 $On ->生活介護を利用するため、障害程度区分認定を受けた。"
            mm_t(2) = "<! $No 3 $Off ->自立支援プログラムを利用するため、保護の要否の判定を受けた。"
            mm_t(3) = "<! $No 4 $Off ->自立支援プログラムを利用するため、障害程度区分認定を受けた。"
            mm_t(4) = "<! $No 5 $Off ->生活介護を利用するため、要介護認定を受けた。"
            GoTo Katamari
        End If

        ' The scenario paragraph is long, but the page still writes it as one indented line
        ' followed by <BR>, since each slot becomes exactly one line. The marked choice is 5, so
        ' the answer is "5".
        If mm = 24014 Then
            Siken_Kubun = "人間と社会(社会の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 人間と社会 $w_ 社会の理解 $mon 014n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->Ｄさん（82歳、男性）は長男と同居している。５年前に病気で介護が必要になってからは、長男が日中不在のため、１日のほとんどを１人で過ごしている。訪問介護員がＤさん宅を訪問すると、Ｄさんのベッド周辺にはコンビニエンスストアの菓子パンやおにぎりの食べかすが散乱し、ベッドのシーツや枕カバーも汚れていた。おむつから便がはみ出し異臭があった。このようなことが何回もあったので、訪問介護員が長男と話そうとしたが全く聞こうとしない。"
            mh_s(1) = "<! $r 2p ->高齢者虐待への対応として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->長男ができるだけ介護するよう、訪問介護の時間を段階的に減らしていく。"
            mm_t(1) = "<! $No 2 $Off ->Ｄさんの主治医に相談する。"
            mm_t(2) = "<! $No 3 $Off ->守秘義務があるので、どこへも相談せず長男への説得を続ける。"
            mm_t(3) = "<! $No 4 $Off ->まず警察署に通報し、立入調査をするための援助要請をする。"
            mm_t(4) = "<! $No 5 $On ->事業所の責任者に報告し、市町村に通報する。"
            GoTo Katamari
        End If

        ' The answer is "1". None of this block's strings contain "@", "$oi" or "$RH $P", so the
        ' three steps that rewrite the page leave its lines exactly as stored.
        If mm = 24015 Then
            Siken_Kubun = "人間と社会(社会の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 人間と社会 $w_ 社会の理解 $mon 015n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->医療法に基づく医療提供施設の規定に関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->病院は、２０床以上の病床を有している。"
            mm_t(1) = "<! $No 2 $Off ->療養病床は、７５歳以上の高齢患者を対象としている。"
            mm_t(2) = "<! $No 3 $Off ->特定機能病院は、特定の感染症を対象としている。"
            mm_t(3) = "<! $No 4 $Off ->地域医療支援病院は、各市町村に一ヵ所の設置が義務づけられている。"
            mm_t(4) = "<! $No 5 $Off ->無床診療所は、常勤の医師数が定められている。"
            GoTo Katamari
        End If

        ' This is the last 人間と社会 block. Its $u value, 025, differs from the 000 used by 24010 to
        ' 24015. mm_t(3) is marked, which gives "4".
        If mm = 24016 Then
            Siken_Kubun = "人間と社会(社会の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 人間と社会 $w_ 社会の理解 $mon 016n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 025 ->"
            mh_s(0) = "<! $r 1p ->生活保護制度における扶助と給付の方法として、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->生活扶助は、現物給付が原則である。"
            mm_t(1) = "<! $No 2 $Off ->医療扶助は、金銭給付が原則である。"
            mm_t(2) = "<! $No 3 $Off ->介護扶助は、金銭給付が原則である。"
            mm_t(3) = "<! $No 4 $On ->出産扶助は、金銭給付が原則である。"
            mm_t(4) = "<! $No 5 $Off ->葬祭扶助は、現物給付が原則である。"
            GoTo Katamari
        End If

        ' From this question on, the subject label changes to 介護. com = 2 returns whatever label
        ' the matching block sets, so labels need to be edited block by block.
        If mm = 24017 Then
            Siken_Kubun = "介護(介護の基本)"
            If com = 2 Then GoTo Katamari
            ' This is the header for 24017, with $mon 017n and $Kot_ 4m. Choice 4 is marked below,
            ' so com = 3 returns "4", and com = 2 returns 介護(介護の基本), the label used through 24032.
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護の基本 $mon 017n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->「国民生活基礎調査（平成１９年）」、「介護サービス施設・事業所調査（平成２１年）」に基づく日本の介護の現状として、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->要介護者等の性別では男性が多い。"
            mm_t(1) = "<! $No 2 $Off ->同居している主な介護者としては「子の配偶者」の構成割合が最も高い。"
            mm_t(2) = "<! $No 3 $Off ->介護保険施設の在所者数は介護療養型医療施設が最も多い。"
            mm_t(3) = "<! $No 4 $On ->要介護１から５まで要介護度が高まるほど同居している主な介護者の介護時間は増大する。"
            mm_t(4) = "<! $No 5 $Off ->居宅サービスでは訪問入浴介護の利用者数が最も多い。"
            GoTo Katamari
        End If

        ' The answer is "4". Every choice here is a long sentence, but the list loop writes each
        ' one as a single <li> line whatever its length.
        If mm = 24018 Then
            Siken_Kubun = "介護(介護の基本)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護の基本 $mon 018n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->社会福祉士及び介護福祉士法に関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->平成１９年の法改正で、介護福祉士の業務について、従来の「心身の状況に応じた介護」から「入浴、排せつ、食事その他の介護」に改められた。"
            mm_t(1) = "<! $No 2 $Off ->介護福祉士となる資格を有する者が介護福祉士となるためには、都道府県知事に申請し登録をうけなければならない。"
            mm_t(2) = "<! $No 3 $Off ->介護福祉士は介護に関する指導は行わない。"
            mm_t(3) = "<! $No 4 $On ->介護福祉士は、身体上又は精神上の障害があることにより日常生活を営むのに支障がある者を対象とする。"
            mm_t(4) = "<! $No 5 $Off ->刑事罰に処せられた場合、いかなる場合も介護福祉士になることはできない。"
            GoTo Katamari
        End If

        ' This is a case-style question, with two paragraphs from mh_s. mm_t(2) holds "$On", so
        ' msg is "3".
        If mm = 24019 Then
            Siken_Kubun = "介護(介護の基本)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護の基本 $mon 019n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->関節リウマチ（rheumatoid&nbsp;arthritis)があるＥさん（８８歳、男性、要介護３）は、家族と同居して、訪問介護を利用している。訪問介護員に「家族に介護の負担をかけるのではないか」と、今後の生活に不安を持っていることを話した。訪問介護事業所で今後の支援について話し合うことになった。"
            mh_s(1) = "<! $r 2p ->Ｅさんへの支援のあり方として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->家族に訪問介護のサービス内容を選択させる。"
            mm_t(1) = "<! $No 2 $Off ->Ｅさんには訪問介護サービスに関する情報提供を控える。"
            mm_t(2) = "<! $No 3 $On ->Ｅさんから今後の介護サービスについての要望を聴く。"
            mm_t(3) = "<! $No 4 $Off ->Ｅさんの介護は、サービス提供責任者の判断を優先する。"
            mm_t(4) = "<! $No 5 $Off ->Ｅさんが苦情を述べていないので問題はないと考える。"
            GoTo Katamari
        End If

        ' This case-style question has choice 4 marked, so the answer is "4". The scenario is
        ' stored in mh_s(0), so it prints in the question section. mh_kuge stays empty for this
        ' mm.
        If mm = 24020 Then
            Siken_Kubun = "介護(介護の基本)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護の基本 $mon 020n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->Ｆさんは右片麻痺があり、家族の介助により食事をしている。介護職は、自助具を用いて自分で食事をすることをＦさんに提案した。しかし、どうしても家族の介助を受けたいという。"
            mh_s(1) = "<! $r 2p ->現在のＦさんへの食事の支援で最初に行うこととして、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->自分で食事をすることの効果について説明する。"
            mm_t(1) = "<! $No 2 $Off ->食事用の自助具を紹介する。"
            mm_t(2) = "<! $No 3 $Off ->自分で食べる訓練の必要性を家族に話す。"
            mm_t(3) = "<! $No 4 $On ->なぜ家族から介助してほしいのか理由を聴く。"
            mm_t(4) = "<! $No 5 $Off ->食事の支援計画を説明する。"
            GoTo Katamari
        End If

        ' The answer is "3". The page for this mm has two header lines, one question paragraph and
        ' a five-item list.
        If mm = 24021 Then
            Siken_Kubun = "介護(介護の基本)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護の基本 $mon 021n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->ユニット型特別養護老人ホームに関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->共同生活室は施設に一つあればよい。"
            mm_t(1) = "<! $No 2 $Off ->ユニットとは洗面設備と居室の組合わせのことである。"
            mm_t(2) = "<! $No 3 $On ->入居者相互の社会的関係を築くように支援する。"
            mm_t(3) = "<! $No 4 $Off ->居室で食事するように支援する。"
            mm_t(4) = "<! $No 5 $Off ->ユニットごとに二人以上の夜勤の介護職員を配置しなければならない。"
            GoTo Katamari
        End If

        ' The answer is "2". The question paragraph contains &nbsp; entities between English
        ' words. They are written as they are, and neither Replace call touches them.
        If mm = 24022 Then
            Siken_Kubun = "介護(介護の基本)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護の基本 $mon 022n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->ＩＣＦ（International&nbsp;Classification&nbsp;of&nbsp;Functioning&nbsp;Disability&nbsp;and&nbsp;Health;国際生活機能分類）に関する次の記述のうち、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->障害というマイナス部分へのアプローチである。"
            mm_t(1) = "<! $No 2 $On ->生活機能は、健康状態と背景因子との間の相互作用とみなされる。"
            mm_t(2) = "<! $No 3 $Off ->活動とは、生活・人生場面へのかかわりのことである。"
            mm_t(3) = "<! $No 4 $Off ->背景因子に環境因子は含まれていない。"
            mm_t(4) = "<! $No 5 $Off ->心身機能とは、能力低下と社会的不利のことである。"
            GoTo Katamari
        End If

        ' The wording asks for the statement that is false (誤っている), so the marked choice 3 is the
        ' false one, and com = 3 returns "3".
        If mm = 24023 Then
            Siken_Kubun = "介護(介護の基本)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護の基本 $mon 023n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->リハビリテーションに関する説明として、誤っているものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->生きる意欲の回復が含まれる。"
            mm_t(1) = "<! $No 2 $Off ->身体的・精神的機能の回復だけでなく、社会的・職業的機能の回復も含まれる。"
            mm_t(2) = "<! $No 3 $On ->介護保険施設では、主に教育的リハビリテーションが行われる。"
            mm_t(3) = "<! $No 4 $Off ->自立した日常生活に近づけるようにする。"
            mm_t(4) = "<! $No 5 $Off ->レクリエーション的要素を組み合わせることがある。"
            GoTo Katamari
        End If

        ' This case-style question is worded negatively. The marked choice 4 is the inappropriate
        ' proposal, so the answer is "4". Two question paragraphs come before the list.
        If mm = 24024 Then
            Siken_Kubun = "介護(介護の基本)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護の基本 $mon 024n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->訪問介護サービスを利用している認知症のＧさん（女性）は自宅付近を徘徊するようになり、町内の人たちやスーパーマーケットの従業員から苦情が出ている。この機会に、Ｇさんを含めた地域の認知症の人たちや家族の支援のために地域のネットワークを作ることになり、地域の社会福祉協議会が主催し、関係者の会議を開催することになった。"
            mh_s(1) = "<! $r 2p ->介護における訪問介護事業所のサービス提供責任者として、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->地域の認知症の人たちの事例を関係者で報告し、問題を共有することを提案する。"
            mm_t(1) = "<! $No 2 $Off ->社会福祉協議会にボランティアの養成を提案する。"
            mm_t(2) = "<! $No 3 $Off ->町内会に認知症の理解を広げる方策を提案する。"
            mm_t(3) = "<! $No 4 $On ->スーパーマーケットを除いた地域のネットワークづくりを提案する。"
            mm_t(4) = "<! $No 5 $Off ->地域包括支援センターに地域のネットワークづくりへの協力を提案する。"
            GoTo Katamari
        End If

        ' The answer is "2". As in every block, the label is assigned before the com = 2 test, so
        ' a subject lookup for 24025 still sets the shared label correctly.
        If mm = 24025 Then
            Siken_Kubun = "介護(介護の基本)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護の基本 $mon 025n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->介護保険制度の居宅サービスにおけるケアマネジメントに関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->利用者や家族は、居宅サービス計画の立案・作成にかかわることができない。"
            mm_t(1) = "<! $No 2 $On ->アセスメントは利用者及び家族に面接して行う。"
            mm_t(2) = "<! $No 3 $Off ->家族は、サービス担当者会議のメンバーに含まない。"
            mm_t(3) = "<! $No 4 $Off ->介護支援専門員は、居宅サービス計画を民生委員に知らせる義務がある。"
            mm_t(4) = "<! $No 5 $Off ->少なくとも２カ月に１回は、モニタリングの結果を記録する。"
            GoTo Katamari
        End If

        ' The answer is "1", found by the first InStr call. The label stays 介護(介護の基本).
        If mm = 24026 Then
            Siken_Kubun = "介護(介護の基本)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護の基本 $mon 026n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->介護サービス提供の場に関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->認知症対応型共同生活介護は地域密着型サービスの一つである。"
            mm_t(1) = "<! $No 2 $Off ->介護老人福祉施設の施設長は医師でなければならない。"
            mm_t(2) = "<! $No 3 $Off ->軽費老人ホームは要介護度が重い人の入居を目的にしている。"
            mm_t(3) = "<! $No 4 $Off ->介護療養型医療施設は要介護者の生活管理を主目的としている。"
            mm_t(4) = "<! $No 5 $Off ->小規模多機能型居宅介護は医療管理が必要な要介護者のサービスである"
            GoTo Katamari
        End If

        ' The answer is "5", taken from mm_t(4), the last slot the answer step checks.
        If mm = 24027 Then
            Siken_Kubun = "介護(介護の基本)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護の基本 $mon 027n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->服薬に関する次の記述のうち、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->不眠を訴えたので他の利用者に処方された睡眠薬の内服を勧める。"
            mm_t(1) = "<! $No 2 $Off ->朝、薬を飲み忘れたので昼に２回分の内服を勧める。"
            mm_t(2) = "<! $No 3 $Off ->カプセル剤が飲みにくい場合は、中身を出して内服するよう勧める。"
            mm_t(3) = "<! $No 4 $Off ->湿布薬は皮膚に発赤があっても、同一部位に貼るよう勧める。"
            mm_t(4) = "<! $No 5 $On ->容器の先がまつ毛に触れずに点眼するよう勧める"
            GoTo Katamari
        End If

        ' The answer is "3". Choices quote titles in 「」 brackets. These are ordinary characters,
        ' so the "@" replacement at the end passes them through unchanged.
        If mm = 24028 Then
            Siken_Kubun = "介護(介護の基本)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護の基本 $mon 028n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->高齢者虐待に関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->「高齢者虐待調査」によれば、虐待をした者は配偶者が最も多い。"
            mm_t(1) = "<! $No 2 $Off ->「高齢者虐待調査」によれば、虐待を受けた者は前期高齢者が多い。"
            mm_t(2) = "<! $No 3 $On ->虐待には心理的虐待も含まれる。"
            mm_t(3) = "<! $No 4 $Off ->「高齢者虐待防止法」では、高齢者を６０歳以上としている。"
            mm_t(4) = "<! $No 5 $Off ->「高齢者虐待防止法」の養護者は、養介護施設従事者である。"
            GoTo Katamari
        End If

        ' The answer is "3". mm_t(2) is the only slot containing "On", so msg gets a single digit.
        If mm = 24029 Then
            Siken_Kubun = "介護(介護の基本)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護の基本 $mon 029n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->介護サービスにおける個人情報の保護に関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->個人情報には映像や顔写真は含まれない。"
            mm_t(1) = "<! $No 2 $Off ->介護福祉士が個人情報を守秘しなければならない期間は、業務に従事する期間に限られる。"
            mm_t(2) = "<! $No 3 $On ->同一事業所内では匿名化せずにカンファレンスができる。"
            mm_t(3) = "<! $No 4 $Off ->本人から個人情報の開示を求められた場合、いかなる場合でも開示しなければならない。"
            mm_t(4) = "<! $No 5 $Off ->保険会社からの健康状態の問い合わせには、本人の同意を得ずに伝えることができる。"
            GoTo Katamari
        End If

        ' The answer is "2". com values other than 2 and 3, such as 0 or 1, also produce the full
        ' page for this question.
        If mm = 24030 Then
            Siken_Kubun = "介護(介護の基本)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護の基本 $mon 030n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->介護施設の利用者が転倒し、腹部と下肢を強く打った。医療職が対応するまでの介護職のかかわりとして、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->利用者の足に腫脹が見られたので湿布をした。"
            mm_t(1) = "<! $No 2 $On ->利用者のそばで、転倒の状況や身体状況の把握に努めた。"
            mm_t(2) = "<! $No 3 $Off ->利用者が水分を要求したので水を飲ませた。"
            mm_t(3) = "<! $No 4 $Off ->嘔吐しそうになったので体位を仰臥位にした。"
            mm_t(4) = "<! $No 5 $Off ->利用者が大丈夫と言ったので様子を見た"
            GoTo Katamari
        End If

        ' This question is worded negatively. Choice 4 is the inappropriate practice and carries
        ' "$On", so the answer is "4".
        If mm = 24031 Then
            Siken_Kubun = "介護(介護の基本)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護の基本 $mon 031n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->介護施設における介護職員の基本的な感染予防として、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->介護行為ごとに手洗いを行う。"
            mm_t(1) = "<! $No 2 $Off ->手洗いは石鹸と流水で行う。"
            mm_t(2) = "<! $No 3 $Off ->利用者の毎日の健康観察を行う。"
            mm_t(3) = "<! $No 4 $On ->発熱がある介護職員はマスクをして業務を行う。"
            mm_t(4) = "<! $No 5 $Off ->トイレなどのドアノブは消毒液を含ませた布で消毒を行う。"
            GoTo Katamari
        End If

        ' The answer is "3". This is the last block with the 介護(介護の基本) label.
        If mm = 24032 Then
            Siken_Kubun = "介護(介護の基本)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護の基本 $mon 032n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->介護従事者の健康管理に関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->労働基準法は、労働者の望ましい基準を定めている。"
            mm_t(1) = "<! $No 2 $Off ->労働安全衛生法は、２０人以上の職場に衛生委員会の設置を義務づけている。"
            mm_t(2) = "<! $No 3 $On ->労働者が業務上負傷した場合、使用者は必要な療養の費用を負担しなければならない。"
            mm_t(3) = "<! $No 4 $Off ->労働安全衛生法は、介護従事者の１日の法定労働時間を規定している。"
            mm_t(4) = "<! $No 5 $Off ->メンタルヘルスは個人的な問題のため、職場での心の健康づくり体制を整備する必要はない。"
            GoTo Katamari
        End If

        ' This is the first 介護(コミュニケーション技術) block, and that label is used through 24040. The
        ' question is worded negatively, and choice 5 is marked, so the answer is "5".
        If mm = 24033 Then
            Siken_Kubun = "介護(コミュニケーション技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ コミュニケーション技術 $mon 033n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->コミュニケーションに関する次の記述のうち、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->「なぜ」「どうして」の聞き方は問い詰められているように相手が感じることがある。"
            mm_t(1) = "<! $No 2 $Off ->まず相手との関係づくりが大切である。"
            mm_t(2) = "<! $No 3 $Off ->自分の非言語的な行動が持つメッセージを意識しておく。"
            mm_t(3) = "<! $No 4 $Off ->よく知っている人であるという思い込みが、相手の心情を見えにくくする。"
            mm_t(4) = "<! $No 5 $On ->相手との親密度関係なくパーソナル・スペースは一定である。"
            GoTo Katamari
        End If

        ' This question is worded negatively. The marked choice 3 is the inappropriate behaviour,
        ' so the answer is "3".
        If mm = 24034 Then
            Siken_Kubun = "介護(コミュニケーション技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ コミュニケーション技術 $mon 034n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->コミュニケーションの基本に関する次の記述のうち、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->自分自身の感情の気付く"
            mm_t(1) = "<! $No 2 $Off ->伝えたいことを明確に伝える。"
            mm_t(2) = "<! $No 3 $On ->相手の言葉が出にくいときは次々と話しかける。"
            mm_t(3) = "<! $No 4 $Off ->状況に応じて技法を使い分ける。"
            mm_t(4) = "<! $No 5 $Off ->相手をありのまま受け止める"
            GoTo Katamari
        End If

        ' The answer is "2". The choices are single words, so the list has five short items.
        If mm = 24035 Then
            Siken_Kubun = "介護(コミュニケーション技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ コミュニケーション技術 $mon 035n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->高齢になってからの中途失者聴者のコミュニケーション手段として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->読話"
            mm_t(1) = "<! $No 2 $On ->筆談"
            mm_t(2) = "<! $No 3 $Off ->点字"
            mm_t(3) = "<! $No 4 $Off ->手話"
            mm_t(4) = "<! $No 5 $Off ->指文字"
            GoTo Katamari
        End If

        ' The answer is "5". The question paragraph includes an English term in brackets, and it
        ' is written unchanged.
        If mm = 24036 Then
            Siken_Kubun = "介護(コミュニケーション技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ コミュニケーション技術 $mon 036n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->失語症（aphasia)の人のコミュニケーションに関する次の記述のうち、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->感覚性失語のある人には、五十音表を用いる。"
            mm_t(1) = "<! $No 2 $Off ->感覚性失語のある人には、絵カードを用いる。"
            mm_t(2) = "<! $No 3 $Off ->感覚性失語のある人には、手話を用いる。"
            mm_t(3) = "<! $No 4 $Off ->運動性失語のある人には、大きな声で話をする。"
            mm_t(4) = "<! $No 5 $On ->運動性失語のある人には、「はい」「いいえ」で答えられる質問をする。"
            GoTo Katamari
        End If

        ' The answer is "1". Only slot index 0 is marked, so the first InStr call gives the whole
        ' answer.
        If mm = 24037 Then
            Siken_Kubun = "介護(コミュニケーション技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ コミュニケーション技術 $mon 037n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->介護記録に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->介護を実施したその日のうちに行う。"
            mm_t(1) = "<! $No 2 $Off ->訂正は修正液で行う。"
            mm_t(2) = "<! $No 3 $Off ->情報保護のため電子メールで利用者情報を送信する。"
            mm_t(3) = "<! $No 4 $Off ->すぐに記録できるよう記録類は机の上に広げておく。"
            mm_t(4) = "<! $No 5 $Off ->勤務時間内に記録できなかった場合は自宅で行う。"
            GoTo Katamari
        End If

        ' The answer is "1". The choices contain 「」 quotation brackets, which are not the ASCII
        ' double quote. They are not produced by the "@" replacement and are not affected by it.
        If mm = 24038 Then
            Siken_Kubun = "介護(コミュニケーション技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ コミュニケーション技術 $mon 038n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->介護職が申し送りで、利用者の状態を報告するときの発言として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->「本日朝６時に少量の胃液を嘔吐した」"
            mm_t(1) = "<! $No 2 $Off ->「嘔吐したので、胃腸薬の服用が必要である」"
            mm_t(2) = "<! $No 3 $Off ->「気分が悪そうだったので、かわいそうに思った」"
            mm_t(3) = "<! $No 4 $Off ->「少しだけ嘔吐した」"
            mm_t(4) = "<! $No 5 $Off ->「嘔吐したが、排泄は順調であるため問題ないと思われる」"
            GoTo Katamari
        End If

        ' This is a case-style question with two paragraphs from mh_s. mm_t(3) is marked, so the
        ' answer is "4".
        If mm = 24039 Then
            Siken_Kubun = "介護(コミュニケーション技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ コミュニケーション技術 $mon 039n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->Ｈさん（７９歳、女性）は一人暮らしである。夫は６年前に死亡した。夫の死後すぐに脳梗塞を起こし入院、軽い構音障害が残った。２ヶ月後退院し在宅での生活となり、訪問介護員が初回訪問した。"
            mh_s(1) = "<! $r 2p ->訪問介護員の対応として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->訪問介護員が自分の生い立ちについて話した。"
            mm_t(1) = "<! $No 2 $Off ->Ｈさんを理解するため夫の死亡について詳しくたずねた。"
            mm_t(2) = "<! $No 3 $Off ->話が聞きとれないときも分かったふりをした。"
            mm_t(3) = "<! $No 4 $On ->Ｈさんの言葉にうなずきながらゆっくりと話を聴いた。"
            mm_t(4) = "<! $No 5 $Off ->訪問介護員が予定した質問を中心に会話を進めた。"
            GoTo Katamari
        End If

        ' This case-style question has the answer "4". It is the last コミュニケーション技術 block.
        If mm = 24040 Then
            Siken_Kubun = "介護(コミュニケーション技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ コミュニケーション技術 $mon 040n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->Ｊさん（８０歳、男性）は嚥下機能が低下し食事摂取量が減少した結果、低栄養状態が問題となっている。この問題を検討するカンファレンスの参加者は、介護福祉士と施設長、医師、看護師、管理栄養士であった。"
            mh_s(1) = "<! $r 2p ->介護福祉士の参加のあり方として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->発言するときは、施設長の意見に合わせ発言する。"
            mm_t(1) = "<! $No 2 $Off ->話を聞くときは、少数意見より多数意見を重視する。"
            mm_t(2) = "<! $No 3 $Off ->分からないことは会議中に質問せず、会議後に調べる。"
            mm_t(3) = "<! $No 4 $On ->参加者間で意見の不一致があっても議論し、合意点を見いだす。"
            mm_t(4) = "<! $No 5 $Off ->低栄養に関する問題なので、医師の意見に従う"
            GoTo Katamari
        End If

        ' This is the first 介護(生活支援技術) block, and that label continues through 24060. The question
        ' is case-style and worded negatively. Choice 3 is marked, so the answer is "3".
        If mm = 24041 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 041n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->Ｋさん（７０歳、女性）は右片麻痺で室内では杖歩行、外出には車いすを利用している。Ｋさんは月に一度、おしゃれをして近くのデパートに買い物に行くのを楽しみにしている。"
            mh_s(1) = "<! $r 2p ->介護職の対応として、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->化粧を手伝った。"
            mm_t(1) = "<! $No 2 $Off ->買い物の希望を聞いた。"
            mm_t(2) = "<! $No 3 $On ->お金を使い過ぎないよう、財布を預かった。"
            mm_t(3) = "<! $No 4 $Off ->デパート内では今回も杖歩行をしたいか、たずねた。"
            mm_t(4) = "<! $No 5 $Off ->Ｋさんのなじみの洋品店に寄りたいか、たずねた。"
            GoTo Katamari
        End If

        ' The answer is "5". Choice 2 holds long English names joined by &nbsp;. The text is
        ' stored and written exactly as it is, and no step processes the entities.
        If mm = 24042 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 042n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->生活支援の基本的視点として、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->生活モデルより医学モデルを尊重する。"
            mm_t(1) = "<! $No 2 $Off ->ICF（International&nbsp;Classification&nbsp;of&nbsp;Functioning,&nbsp;Disability&nbsp;and&nbsp;Health;国際生活機能分類）よりICIDH（lnternational&nbsp;Classlfication&nspof&nbsp;Impairments,Disabilities&nbsp;and&nbsp;Handicaps;国際障害分類）を尊重する。"
            mm_t(2) = "<! $No 3 $Off ->利用者のニーズにより現状の介護サービスを適合させることを尊重する。"
            mm_t(3) = "<! $No 4 $Off ->個別ケアより集団ケアを尊重する。"
            mm_t(4) = "<! $No 5 $On ->介護者の意向より利用者の意向を尊重する。"
            GoTo Katamari
        End If

        ' This case-style question has choice 1 marked, so the answer is "1". Its page has two
        ' question paragraphs and five list items.
        If mm = 24043 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 043n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->身寄りのないＬさん（８５歳、女性、要支援１）は、公営住宅の１階に一人で暮らしている。最近は、ごみ出しや食事の準備を自分ですることが困難になり、安心できる住居を求めて、早めの住み替えを検討し始めている。"
            mh_s(1) = "<! $r 2p ->Ｌさんの住み替え先として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->ケアハウス"
            mm_t(1) = "<! $No 2 $Off ->介護老人福祉施設"
            mm_t(2) = "<! $No 3 $Off ->有料老人ホーム（特定施設）"
            mm_t(3) = "<! $No 4 $Off ->介護老人保健施設"
            mm_t(4) = "<! $No 5 $Off ->認知症対応型共同生活介護"
            GoTo Katamari
        End If

        ' The answer is "1". The choices hold full-width digits and units, and they are written as
        ' stored.
        If mm = 24044 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 044n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->高齢者に配慮した住宅改修として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->トイレを開き戸とする場合、外開きとする。"
            mm_t(1) = "<! $No 2 $Off ->階段の片側に手すりを設ける場合、昇るときに利き手となる側に設置する。"
            mm_t(2) = "<! $No 3 $Off ->廊下に手すりを設ける場合、床からの高さを１２０ｃｍ程度とする。"
            mm_t(3) = "<! $No 4 $Off ->自走用標準型車いすを使用する場合、廊下の幅を６０ｃｍ程度とする。"
            mm_t(4) = "<! $No 5 $Off ->浴槽をまたぎやすくする場合、洗い場からの高さを５０ｃｍ程度とする。"
            GoTo Katamari
        End If

        ' The answer is "2". mm_t(1), which is slot index 1, carries "$On".
        If mm = 24045 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 045n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->自宅で暮らす高齢者の室内環境として、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->皮膚感覚の鈍化に配慮して、床暖房を設ける。"
            mm_t(1) = "<! $No 2 $On ->嗅覚の低下に配慮して、電磁調理器を用いる。"
            mm_t(2) = "<! $No 3 $Off ->聴覚の低下に配慮して、防犯ベルの音量を下げる。"
            mm_t(3) = "<! $No 4 $Off ->視覚の低下に配慮して、照明を暗くする。"
            mm_t(4) = "<! $No 5 $Off ->体温調節機能の低下に配慮して、真夏日は冷房器具の使用を控える。"
            GoTo Katamari
        End If

        ' The answer is "2". The marked choice ends without a final full stop, and it is written
        ' exactly as stored.
        If mm = 24046 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 046n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->整容介助に関する次の記述のうち、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->入れ歯は熱湯で消毒する。"
            mm_t(1) = "<! $No 2 $On ->目がしらから目じりに向かって拭く"
            mm_t(2) = "<! $No 3 $Off ->整髪しやすいように頭髪は短くする。"
            mm_t(3) = "<! $No 4 $Off ->耳掃除は中耳まで行う。"
            mm_t(4) = "<! $No 5 $Off ->ひげは乾燥させてから剃る。"
            GoTo Katamari
        End If

        ' The answer is "2". The marked line has no final full stop. The search only looks for
        ' "On", so punctuation has no effect on the answer.
        If mm = 24047 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 047n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->ベッド上で全介助を要する利用者の口腔ケアの基本的留意点として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->洗口剤を使用して、歯垢を除去する。"
            mm_t(1) = "<! $No 2 $On ->舌の汚れを取り除く"
            mm_t(2) = "<! $No 3 $Off ->義歯をつけたまま行う。"
            mm_t(3) = "<! $No 4 $Off ->硬い毛の歯ブラシを使う。"
            mm_t(4) = "<! $No 5 $Off ->仰臥位で行う。"
            GoTo Katamari
        End If

        ' The answer is "4". mm_t(3) is the marked slot.
        If mm = 24048 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 048n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->外出時における車いすの介助法として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->舗装道路と砂利道で同じ介助法にした。"
            mm_t(1) = "<! $No 2 $Off ->急な下り坂を前向きで介助した。"
            mm_t(2) = "<! $No 3 $Off ->歩行速度より速いスピードで介助した。"
            mm_t(3) = "<! $No 4 $On ->足がﾌフットサポート（フットレスト）にのっていることを確認した。"
            mm_t(4) = "<! $No 5 $Off ->段差を降りるときは前輪からおろした。"
            GoTo Katamari
        End If

        ' The answer is "2". The label stays 介護(生活支援技術).
        If mm = 24049 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 049n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->移乗・移動介助に関する次の記述のうち、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->スライディングボードは、立ち上がり介助に利用する。"
            mm_t(1) = "<! $No 2 $On ->介護者は、自分の身体をねじらないように介助する。"
            mm_t(2) = "<! $No 3 $Off ->介護者の支持基底面積は狭くする。"
            mm_t(3) = "<! $No 4 $Off ->介護者の重心を高くする。"
            mm_t(4) = "<! $No 5 $Off ->四脚杖よりT字杖の方が安定している。"
            GoTo Katamari
        End If

        ' The answer is "5", from the last checked slot, mm_t(4).
        If mm = 24050 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 050n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->右片麻痺の利用者の杖歩行の介助法として、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->杖の握り部分を本人のウエストの高さに合わせた。"
            mm_t(1) = "<! $No 2 $Off ->利用者の左後方に立ち介助した。"
            mm_t(2) = "<! $No 3 $Off ->２動作法では、杖と左足を同時に出すよう声かけした。"
            mm_t(3) = "<! $No 4 $Off ->３動作法では、杖、左足、右足の順で声かけした。"
            mm_t(4) = "<! $No 5 $On ->階段を昇るときは、杖、左足、右足の順で声かけした。"
            GoTo Katamari
        End If

        ' The answer is "5". The label and header follow the same layout as the previous block.
        If mm = 24051 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 051n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->嚥下機能が低下している利用者の食事介助として、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->飲み込むときは頭部を後ろに傾ける。"
            mm_t(1) = "<! $No 2 $Off ->スプーンの一口量は多くする。"
            mm_t(2) = "<! $No 3 $Off ->食べ物は口腔の奥に入れる。"
            mm_t(3) = "<! $No 4 $Off ->咀嚼しているときに、次に食べるものを説明する。"
            mm_t(4) = "<! $No 5 $On ->食べ物を口に入れたら、口唇を閉じるように声かけする。"
            GoTo Katamari
        End If

        ' This question is worded negatively. The marked choice 3 is the unsuitable item, so the
        ' answer is "3".
        If mm = 24052 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 052n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->脱水を予防するための食品として、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->スポーツドリンク"
            mm_t(1) = "<! $No 2 $Off ->みそ汁"
            mm_t(2) = "<! $No 3 $On ->ビール"
            mm_t(3) = "<! $No 4 $Off ->すいか"
            mm_t(4) = "<! $No 5 $Off ->ヨーグルト"
            GoTo Katamari
        End If

        ' This question is worded negatively. The marked choice 5 is the unsuitable indicator, so
        ' the answer is "5".
        If mm = 24053 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 053n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->低栄養状態を判断するための指標として、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->食事摂取量"
            mm_t(1) = "<! $No 2 $Off ->体格指数（BMI）"
            mm_t(2) = "<! $No 3 $Off ->体重減少率"
            mm_t(3) = "<! $No 4 $Off ->血清アルブミン値"
            mm_t(4) = "<! $No 5 $On ->血圧値"
            GoTo Katamari
        End If

        ' The answer is "1". The first InStr call finds the marker.
        If mm = 24054 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 054n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->入浴介助に関する次の記述のうち、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->空腹時の入浴は避ける。"
            mm_t(1) = "<! $No 2 $Off ->温度の確認のために肩にお湯をかける。"
            mm_t(2) = "<! $No 3 $Off ->片麻痺の場合、麻痺側から浴槽に入る。"
            mm_t(3) = "<! $No 4 $Off ->新陳代謝を抑えるために長く湯につかる。"
            mm_t(4) = "<! $No 5 $Off ->入浴後は、休息をとった後に身体の水分を拭き取る。"
            GoTo Katamari
        End If

        ' This question is worded negatively. The marked choice 3 is the inappropriate step, so
        ' the answer is "3".
        If mm = 24055 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 055n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->ベッド上で差し込み便器を使用し、排便するときの介助に関する次の記述のうち、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->ベッド上での排泄を説明し、了解を得る。"
            mm_t(1) = "<! $No 2 $Off ->便器の中にトイレットペーパーを敷く。"
            mm_t(2) = "<! $No 3 $On ->仙骨部を便器のふちに当て固定する。"
            mm_t(3) = "<! $No 4 $Off ->男性の場合は尿器を同時に準備する。"
            mm_t(4) = "<! $No 5 $Off ->気兼ねなく一人で排便できる環境をつくる。"
            GoTo Katamari
        End If

        ' The answer is "4". mm_t(3) carries "$On".
        If mm = 24056 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 056n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->おむつ交換時の介助法として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->排泄の有無を素手でおむつ内に触れて確認する。"
            mm_t(1) = "<! $No 2 $Off ->装着していたおむつで皮膚の汚れを拭き取る。"
            mm_t(2) = "<! $No 3 $Off ->女性の陰部清拭は肛門から恥骨の方向に拭く。"
            mm_t(3) = "<! $No 4 $On ->おむつは汚れを内側に丸め片付ける。"
            mm_t(4) = "<! $No 5 $Off ->下着を整えた後に使い捨て手袋を外す。"
            GoTo Katamari
        End If

        ' This is a case-style question with the answer "4". The scenario prints in the question
        ' section before the actual question.
        If mm = 24057 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 057n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->Ｍさんは軽度の認知症がありグループホームで生活している。Ｍさんは失禁があるため、パッドを自分で交換している。ある日、介護職はＭさんの陰部に初赤があることに気がついた。"
            mh_s(1) = "<! $r 2p ->介護職の対応として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->布おむつに変更する。"
            mm_t(1) = "<! $No 2 $Off ->温水洗浄便座の使い方を説明する。"
            mm_t(2) = "<! $No 3 $Off ->水分の摂取を控えるようにする。"
            mm_t(3) = "<! $No 4 $On ->排泄パターンに合わせトイレに誘導する。"
            mm_t(4) = "<! $No 5 $Off ->吸収量の多いパッドを使用する。"
            GoTo Katamari
        End If

        ' The answer is "1". The choices are single words.
        If mm = 24058 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 058n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->ベンジンで処理するしみの種類として、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->チョコレート"
            mm_t(1) = "<! $No 2 $Off ->コーヒー"
            mm_t(2) = "<! $No 3 $Off ->果汁"
            mm_t(3) = "<! $No 4 $Off ->しょうゆ"
            mm_t(4) = "<! $No 5 $Off ->血液"
            GoTo Katamari
        End If

        ' This question is worded negatively. The marked choice 5 is the one that does not help,
        ' so the answer is "5".
        If mm = 24059 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 059n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->安眠を促す介助として、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->昼間に適度な運動をするよう勧める。"
            mm_t(1) = "<! $No 2 $Off ->清潔で乾燥した寝具を整える。"
            mm_t(2) = "<! $No 3 $Off ->朝はカーテンを開け、日光を浴びるよう勧める。"
            mm_t(3) = "<! $No 4 $Off ->睡眠に関する生活習慣を把握する。"
            mm_t(4) = "<! $No 5 $On ->食事をしてすぐに寝るよう勧める。"
            GoTo Katamari
        End If

        ' This case-style question is worded negatively and has the answer "4". It is the last
        ' 生活支援技術 block.
        If mm = 24060 Then
            Siken_Kubun = "介護(生活支援技術)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 生活支援技術 $mon 060n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->施設で生活するＮさんは、ターミナル期を迎えている。全身状態が悪くなり、医師から「あと数日だと思われます」と言われた。"
            mh_s(1) = "<! $r 2p ->介護職の対応として、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->尿意を記録する。"
            mm_t(1) = "<! $No 2 $Off ->安心感を得られるよう話しかける。"
            mm_t(2) = "<! $No 3 $Off ->口腔内の清潔を保つ。"
            mm_t(3) = "<! $No 4 $On ->同一体位を保つ。"
            mm_t(4) = "<! $No 5 $Off ->家族がそばに居やすいよう工夫する。"
            GoTo Katamari
        End If

        ' This is the first 介護(介護過程) block, and that label runs to 24068. The question is worded
        ' negatively, and choice 2 is marked, so the answer is "2".
        If mm = 24061 Then
            Siken_Kubun = "介護(介護過程)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護過程 $mon 061n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->介護過程の意義と目的に関する次の記述のうち、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->根拠に基づいた介護の実践を可能にする。"
            mm_t(1) = "<! $No 2 $On ->利用者の望むことをすべて取り入れる。"
            mm_t(2) = "<! $No 3 $Off ->利用者の自己実現を目指す。"
            mm_t(3) = "<! $No 4 $Off ->利用者個々に適した介護を提供する。"
            mm_t(4) = "<! $No 5 $Off ->介護の専門性を高める。"
            GoTo Katamari
        End If

        ' The answer is "5". It is a single-paragraph question.
        If mm = 24062 Then
            Siken_Kubun = "介護(介護過程)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護過程 $mon 062n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->介護過程における情報収集とアセスメントに関する次の記述のうち、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->主観的情報は分析しない。"
            mm_t(1) = "<! $No 2 $Off ->情報の解釈は個別性を一般化することである。"
            mm_t(2) = "<! $No 3 $Off ->情報は関連づけず、一つ一つ解釈する。"
            mm_t(3) = "<! $No 4 $Off ->生活課題が複数ある場合は、一つに絞る。"
            mm_t(4) = "<! $No 5 $On ->生活課題を明らかにすることが支援の根拠となる。"
            GoTo Katamari
        End If

        ' This question is worded negatively. The marked choice 4 is the one not needed, so the
        ' answer is "4".
        If mm = 24063 Then
            Siken_Kubun = "介護(介護過程)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護過程 $mon 063n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->情報収集とアセスメントをする際に介護職に必要なこととして、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->倫理観"
            mm_t(1) = "<! $No 2 $Off ->観察力"
            mm_t(2) = "<! $No 3 $Off ->推測力"
            mm_t(3) = "<! $No 4 $On ->先入観"
            mm_t(4) = "<! $No 5 $Off ->判断力"

            GoTo Katamari
        End If

        ' The answer is "1". mm_t(0) carries "$On".
        If mm = 24064 Then
            Siken_Kubun = "介護(介護過程)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護過程 $mon 064n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->介護過程における生活課題と目標に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->生活課題は利用者の望む生活を実現するために解決すべきことである。"
            mm_t(1) = "<! $No 2 $Off ->生活課題は生活上の困難を発生させている原因のことである。"
            mm_t(2) = "<! $No 3 $Off ->長期目標は実現が不可能なものであってもよい。"
            mm_t(3) = "<! $No 4 $Off ->短期目標は介護職の行動目標である。"
            mm_t(4) = "<! $No 5 $Off ->目標を達成するまでの期間は設定しない。"
            GoTo Katamari
        End If

        ' This question is worded negatively, and the marked choice 2 gives "2". The blank line
        ' before the jump has no effect.
        If mm = 24065 Then
            Siken_Kubun = "介護(介護過程)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護過程 $mon 065n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->介護計画を立案する際の留意点として、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->利用者の同意を得る。"
            mm_t(1) = "<! $No 2 $On ->計画した内容は変更しない。"
            mm_t(2) = "<! $No 3 $Off ->長期目標と短期目標は連動させる。"
            mm_t(3) = "<! $No 4 $Off ->利用者に及ぼす効果を予測する。"
            mm_t(4) = "<! $No 5 $Off ->計画は具体的な内容にする。"

            GoTo Katamari
        End If

        ' This question asks for the lowest-priority item. Choice 3 is marked, so the answer is
        ' "3".
        If mm = 24066 Then
            Siken_Kubun = "介護(介護過程)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護過程 $mon 066n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->「便秘が解消でき、苦痛なく排便できる」という目標を達成するために把握すべき内容として、優先度の低いものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->トイレでの座位保持の状況"
            mm_t(1) = "<! $No 2 $Off ->飲食の内容・量"
            mm_t(2) = "<! $No 3 $On ->体温の変化"
            mm_t(3) = "<! $No 4 $Off ->便の量・性状"
            mm_t(4) = "<! $No 5 $Off ->日中の活動状況"
            GoTo Katamari
        End If

        ' This case-style question is worded negatively and has the answer "5". Its scenario
        ' paragraph is in mh_s(0).
        If mm = 24067 Then
            Siken_Kubun = "介護(介護過程)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護過程 $mon 067n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->介護老人福祉施設に入所しているＡさん（７５歳。男性）は認知症と診断されている。頻尿であり夜間に２～３度目を覚まし、施設の老化をうろうろしていて、朝、部屋へ行くと悪臭があり、ごみ箱の中に排尿していることが続いている"
            mh_s(1) = "<! $r 2p ->トイレでの排泄を目標としたアセスメントの視点として、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->尿意"
            mm_t(1) = "<! $No 2 $Off ->水分摂取量"
            mm_t(2) = "<! $No 3 $Off ->トイレの場所の認知状況"
            mm_t(3) = "<! $No 4 $Off ->夜間の睡眠状態"
            mm_t(4) = "<! $No 5 $On ->口腔の清潔の状態"
            GoTo Katamari
        End If

        ' The answer is "3". This is the last block with a 介護 label.
        If mm = 24068 Then
            Siken_Kubun = "介護(介護過程)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 介護 $w_ 介護過程 $mon 068n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->介護過程とチームアプローチに関する次の記述のうち、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->他職種と目的を共有することはない。"
            mm_t(1) = "<! $No 2 $Off ->チーム内ではどの専門職も同じ視点で利用者を理解する。"
            mm_t(2) = "<! $No 3 $On ->他職種と情報交換し利用者の生活課題を明確化する。"
            mm_t(3) = "<! $No 4 $Off ->ボランティアはチームの一員にしない。"
            mm_t(4) = "<! $No 5 $Off ->チームメンバーは固定している。"
            GoTo Katamari
        End If

        ' From here the label moves to the こころとからだのしくみ group. Each block still sets its own
        ' subject label.
        If mm = 24069 Then
            Siken_Kubun = "こころとからだのしくみ(発達と老化の理解)"
            If com = 2 Then GoTo Katamari
            ' This is the header for 24069. Its label, こころとからだのしくみ(発達と老化の理解), is used through
            ' 24076. Choice 3 is marked, so the answer is "3".
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 発達と老化の理解 $mon 069n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->高齢者の年齢規定に関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->老齢厚生年金は５５歳以上の者に対して支給される。"
            mm_t(1) = "<! $No 2 $Off ->老人福祉法では原則として６０歳以上の者を施策の対象としている。"
            mm_t(2) = "<! $No 3 $On ->介護保険法の第一号被保険者の年齢は６５歳以上である。"
            mm_t(3) = "<! $No 4 $Off ->高齢者の医療の確保に関する法律による後期高齢者医療制度は70歳以上の者を対象としている。"
            mm_t(4) = "<! $No 5 $Off ->世界保健機関（ＷＨＯ）では70歳以上と定義している。"

            GoTo Katamari
        End If

        ' The answer is "1". The first InStr call finds the marker.
        If mm = 24070 Then
            Siken_Kubun = "こころとからだのしくみ(発達と老化の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 発達と老化の理解 $mon 070n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->老齢期の発達に関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->老性自覚の出現年齢には個人差がある。"
            mm_t(1) = "<! $No 2 $Off ->疾病は老性自覚の出現には影響しない。"
            mm_t(2) = "<! $No 3 $Off ->社会的役割は定年により喪失する。"
            mm_t(3) = "<! $No 4 $Off ->精神機能は一貫して低下する。"
            mm_t(4) = "<! $No 5 $Off ->サクセスフルエイジングは客観的な幸福感のことである。"
            GoTo Katamari
        End If

        ' The answer is "5". mm_t(4) is marked.
        If mm = 24071 Then
            Siken_Kubun = "こころとからだのしくみ(発達と老化の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 発達と老化の理解 $mon 071n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->老化に伴う身体の変化の特徴として、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->皮膚表面が湿潤化する。"
            mm_t(1) = "<! $No 2 $Off ->味覚の感受性が高まる。"
            mm_t(2) = "<! $No 3 $Off ->血中ヘモグロビン量が増加する。"
            mm_t(3) = "<! $No 4 $Off ->疾病罹患時に定型的な症状が出現する。"
            mm_t(4) = "<! $No 5 $On ->免疫機能が低下する。"
            GoTo Katamari
        End If

        ' The answer is "2". The marked line is choice 2, and its English term is written with an
        ' &nbsp; entity.
        If mm = 24072 Then
            Siken_Kubun = "こころとからだのしくみ(発達と老化の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 発達と老化の理解 $mon 072n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->痒みを伴うことが通常見られない疾患として、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->糖尿病(diabetes&nbsp;mellitus)"
            mm_t(1) = "<! $No 2 $On ->心疾患(heart&nbsp;disease)"
            mm_t(2) = "<! $No 3 $Off ->慢性腎不全(chronic&nbsp;renal&nbsp;falure)"
            mm_t(3) = "<! $No 4 $Off ->肝疾患(liver&nbsp;disease)"
            mm_t(4) = "<! $No 5 $Off ->胆道疾患(biliary&nbsp;tract&nbsp;disease)"
            GoTo Katamari
        End If

        ' The answer is "1". The choices are short phrases.
        If mm = 24073 Then
            Siken_Kubun = "こころとからだのしくみ(発達と老化の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 発達と老化の理解 $mon 073n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->老化に伴う運動器系の変化として、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->骨密度の低下"
            mm_t(1) = "<! $No 2 $Off ->関節液の増加"
            mm_t(2) = "<! $No 3 $Off ->関節可動域の拡大"
            mm_t(3) = "<! $No 4 $Off ->筋量の増加"
            mm_t(4) = "<! $No 5 $Off ->下肢筋力の増強"
            GoTo Katamari
        End If

        ' The answer is "4". English terms appear in brackets with &nbsp; entities.
        If mm = 24074 Then
            Siken_Kubun = "こころとからだのしくみ(発達と老化の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 発達と老化の理解 $mon 074n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->高齢者の気分障害(mood&nbsp;disorder)に関する次の表記のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->双極性感情障害(bipolar&nbsp;affective&nbsp;disorder)は老年期に初発することが多い。"
            mm_t(1) = "<! $No 2 $Off ->抑うつ気分は若年者と比べ重度であることが多い。"
            mm_t(2) = "<! $No 3 $Off ->感情失禁を伴うことは少ない。"
            mm_t(3) = "<! $No 4 $On ->老年期うつ病(senile&nbsp;depression)は身体症状と関連することが多い。"
            mm_t(4) = "<! $No 5 $Off ->年齢が高くなるほど自殺率も高い。"
            GoTo Katamari
        End If

        ' The answer is "2". mm_t(1) is marked.
        If mm = 24075 Then
            Siken_Kubun = "こころとからだのしくみ(発達と老化の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 発達と老化の理解 $mon 075n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->急性心筋梗塞(acute&nbsp;myocardial&nbsp;infarction)の痛みに関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->ニトログリセリンがよく効く。"
            mm_t(1) = "<! $No 2 $On ->高齢になるほど痛みを訴えない人の割合が高くなる。"
            mm_t(2) = "<! $No 3 $Off ->狭心症(angina&nbsp;pectoris)の痛みに比べて軽度なことが多い。"
            mm_t(3) = "<! $No 4 $Off ->安静にすると消失する。"
            mm_t(4) = "<! $No 5 $Off ->数分以内に消失する。"
            GoTo Katamari
        End If

        ' The wording asks for the false statement (誤っている), so the marked choice 2 gives "2".
        If mm = 24076 Then
            Siken_Kubun = "こころとからだのしくみ(発達と老化の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 発達と老化の理解 $mon 076n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->高齢者の疾患の特徴に関する次の記述のうち、誤っているものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->潜在的な臓器障害が多い。"
            mm_t(1) = "<! $No 2 $On ->完治可能な急性疾患が多い。"
            mm_t(2) = "<! $No 3 $Off ->多疾患の合併が多い。"
            mm_t(3) = "<! $No 4 $Off ->個人差が大きい。"
            mm_t(4) = "<! $No 5 $Off ->薬の副作用が出やすい。"
            GoTo Katamari
        End If

        ' This is the first こころとからだのしくみ(認知症の理解) block, and that label is used through 24086. The
        ' question is worded negatively, and choice 3 is marked, so the answer is "3".
        If mm = 24077 Then
            Siken_Kubun = "こころとからだのしくみ(認知症の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 認知症の理解 $mon 077n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->グループホームにおける認知症ケアに関する次の記述のうち、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->利用者同士がなじみの関係になれることを重視する。"
            mm_t(1) = "<! $No 2 $Off ->利用者が力を発揮できる場面をつくる。"
            mm_t(2) = "<! $No 3 $On ->行動・心理症状（ＢＰＳＤ）の治療に焦点を当てる。"
            mm_t(3) = "<! $No 4 $Off ->家庭的な環境をつくる。"
            mm_t(4) = "<! $No 5 $Off ->地域との交流を進める。"
            GoTo Katamari
        End If

        ' The answer is "4". mm_t(3) carries "$On".
        If mm = 24078 Then
            Siken_Kubun = "こころとからだのしくみ(認知症の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 認知症の理解 $mon 078n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->成年後見制度における法定後見に関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->判断能力が低下する前に契約することができる。"
            mm_t(1) = "<! $No 2 $Off ->申立て人は本人か四親等以内の親族でなければならない。"
            mm_t(2) = "<! $No 3 $Off ->申立先は本人の住所地の都道府県である。"
            mm_t(3) = "<! $No 4 $On ->後見人には法人が選ばれることもある。"
            mm_t(4) = "<! $No 5 $Off ->後見人はその職務として本人の死亡後の葬儀を行わなければならない。"
            GoTo Katamari
        End If

        ' This case-style question has choice 1 marked, so the answer is "1". Its page has two
        ' question paragraphs.
        If mm = 24079 Then
            Siken_Kubun = "こころとからだのしくみ(認知症の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 認知症の理解 $mon 079n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->Ｂさん（８３歳　要介護２）は、妻（７８歳）と二人暮らしである。３年前から物忘れが多くなり、半年くらい前から一日中、何もしないで過ごすようになっている。最近では入浴を嫌がるほか、日常生活全般に見守りや介助が必要になっており、失禁のためにおむつを利用している。現在、訪問介護を週２回利用しているが、妻は、最近疲れるようになってきたと訴えている。"
            mh_s(1) = "<! $r 2p ->Ｂさんが在宅での生活を続けるために当面必要とするものとして、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->認知症対応型通所介護"
            mm_t(1) = "<! $No 2 $Off ->認知症対応型共同生活介護"
            mm_t(2) = "<! $No 3 $Off ->通所リハビリテーション"
            mm_t(3) = "<! $No 4 $Off ->居宅療養管理指導"
            mm_t(4) = "<! $No 5 $Off ->特定施設入居者生活介護　"
            GoTo Katamari
        End If

        ' The question asks for the symptom not usually seen, and choice 2 is marked, so the
        ' answer is "2".
        If mm = 24080 Then
            Siken_Kubun = "こころとからだのしくみ(認知症の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 認知症の理解 $mon 080n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->認知症（dementia)の症状として、通常見られないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->記憶障害"
            mm_t(1) = "<! $No 2 $On ->運動失調"
            mm_t(2) = "<! $No 3 $Off ->失語"
            mm_t(3) = "<! $No 4 $Off ->見当識障害"
            mm_t(4) = "<! $No 5 $Off ->判断力の低下"
            GoTo Katamari
        End If

        ' This case-style question has the answer "3". The marked choice includes an English term
        ' joined with &nbsp;.
        If mm = 24081 Then
            Siken_Kubun = "こころとからだのしくみ(認知症の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 認知症の理解 $mon 081n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->在宅療養中のＣさん（７２歳　男性）は、転倒し後頭部を打ったが、いつもと様子は変わらなかった。しかし、４週間たった頃より、物忘れが急速に強くなり、ここ数日、ふらつくようになった。"
            mh_s(1) = "<! $r 2p ->Ｃさんの疾患として、最も可能性の高いものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->アルツハイマー型認知症（demenntia&nbsp;of&nbsp;the&nbsp;Alzheimer's&nbsp;type)"
            mm_t(1) = "<! $No 2 $Off ->血管性認知症（vascular&nbsp;dementia)"
            mm_t(2) = "<! $No 3 $On ->慢性硬膜下血腫（chronic&nbsp;subdural&nbsp;hematoma)"
            mm_t(3) = "<! $No 4 $Off ->クロイツフェルト・ヤコブ病（Creutzfeldt-Jakob&nbsp;disease)"
            mm_t(4) = "<! $No 5 $Off ->前頭側頭型認知症（frontotemporal&nbsp;dementia)"
            GoTo Katamari
        End If

        ' This question is worded negatively. The marked choice 3 is the unsuitable feature, so
        ' the answer is "3".
        If mm = 24082 Then
            Siken_Kubun = "こころとからだのしくみ(認知症の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 認知症の理解 $mon 082n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->レビー小体認知症（dementia&nbsp;with&nbsp;Lewybodies)の症状の特徴として、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->パーキンソン症状"
            mm_t(1) = "<! $No 2 $Off ->鮮明で具体的な内容の幻視"
            mm_t(2) = "<! $No 3 $On ->初期からの人格変化"
            mm_t(3) = "<! $No 4 $Off ->症状の日内変動"
            mm_t(4) = "<! $No 5 $Off ->転倒しやすい。"
            GoTo Katamari
        End If

        ' The answer is "4". mm_t(3) is marked.
        If mm = 24083 Then
            Siken_Kubun = "こころとからだのしくみ(認知症の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 認知症の理解 $mon 083n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->長谷川式認知症スケールに関する次の記述のうち、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->知能指数（IQ)で評価する。"
            mm_t(1) = "<! $No 2 $Off ->心理症状、行動障害に関する質問から成る。"
            mm_t(2) = "<! $No 3 $Off ->うつ状態の有無を知ることができる。"
            mm_t(3) = "<! $No 4 $On ->記憶、見当識、計算などに関する質問から始まる。"
            mm_t(4) = "<! $No 5 $Off ->点数（得点）が高いほど重症である。"
            GoTo Katamari
        End If

        ' This case-style question has the answer "5". It has a long scenario followed by the
        ' question in mh_s(1).
        If mm = 24084 Then
            Siken_Kubun = "こころとからだのしくみ(認知症の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 認知症の理解 $mon 084n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->Ｄさん（８０歳　女性）は、数年前から物忘れが多くなっている。一人息子は遠方におり、長く夫と二人暮らしをしていた。半年前に夫が亡くなり、現在のＤさんは、夫が亡くなったことを嘆いていたかと思うと、別の日には夫が帰ってこないと心配して、近所を歩き回るといった状況である。今回、グループホームに入所することになった。"
            mh_s(1) = "<! $r 2p ->入所後の生活支援として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->たびたび面会にくるよう息子に連絡する。"
            mm_t(1) = "<! $No 2 $Off ->夫の位牌や仏壇は息子に預かってもらう。"
            mm_t(2) = "<! $No 3 $Off ->一人にならないよう、常に見守る。"
            mm_t(3) = "<! $No 4 $Off ->家具の配置は掃除のしやすさを優先する。"
            mm_t(4) = "<! $No 5 $On ->家事等に参加できる機会をつくり、役割をみつける。"
            GoTo Katamari
        End If

        ' The answer is "1". The choices are single terms.
        If mm = 24085 Then
            Siken_Kubun = "こころとからだのしくみ(認知症の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 認知症の理解 $mon 085n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->アルツハイマー型認知症の初期の段階で起こることとして、最も可能性の高いものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->もの盗られ妄想"
            mm_t(1) = "<! $No 2 $Off ->幻視"
            mm_t(2) = "<! $No 3 $Off ->反社会的な行動"
            mm_t(3) = "<! $No 4 $Off ->けいれん発作"
            mm_t(4) = "<! $No 5 $Off ->めまい"
            GoTo Katamari
        End If

        ' The answer is "4". It is the last 認知症の理解 block.
        If mm = 24086 Then
            Siken_Kubun = "こころとからだのしくみ(認知症の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 認知症の理解 $mon 086n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->地域包括支援センターに関する次の記述のうち、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->地域の介護支援専門員が抱える支援困難な認知症事例について直接対応る。"
            mm_t(1) = "<! $No 2 $Off ->精神保健福祉士の配置が義務づけられている。"
            mm_t(2) = "<! $No 3 $Off ->通所している認知症の人に創作的活動や生産活動を提供して、社会との交流を促進する。"
            mm_t(3) = "<! $No 4 $On ->成年後見制度の活用促進や消費者被害の防止に取り組む。"
            mm_t(4) = "<! $No 5 $Off ->近隣の住民からの要請で、近隣の住宅に無断侵入する認知症の人を施設に入所させる手続きをする。"
            GoTo Katamari
        End If

        ' This is the first こころとからだのしくみ(障害の理解) block, and that label runs through 24096. Choice 2
        ' is marked, so the answer is "2".
        If mm = 24087 Then
            Siken_Kubun = "こころとからだのしくみ(障害の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 障害の理解 $mon 087n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->ICF（International&nbsp;Classification&nbsp;of&nbsp;Functioning,&nbsp;Disability&nbsp;and&nbsp;Health;国際生活機能分類）にしたがって次の状態を定義した場合、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->片足を切断しても義足を着けて歩くことができるのは「参加」である。"
            mm_t(1) = "<! $No 2 $On ->右片麻痺があるが福祉用具を使って食事を作ることができるのは「活動」である。"
            mm_t(2) = "<! $No 3 $Off ->尿失禁が思わぬときに起こるのでゲートボール大会への出場を控えるのは「活動制限」である。"
            mm_t(3) = "<! $No 4 $Off ->調理や掃除等の生活行為ができなくなるのは「参加制約」である。"
            mm_t(4) = "<! $No 5 $Off ->盲導犬利用者が結婚式への出席を断られるのは「活動制限」である。"
            GoTo Katamari
        End If

        ' The answer is "5". mm_t(4) carries "$On".
        If mm = 24088 Then
            Siken_Kubun = "こころとからだのしくみ(障害の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 障害の理解 $mon 088n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->ノーマライゼーションに関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->大規模入所施設を増加させた。"
            mm_t(1) = "<! $No 2 $Off ->スウェーデンで初めて提唱された。"
            mm_t(2) = "<! $No 3 $Off ->昭和４０年代の日本の障害者施策に強い影響を与えた。"
            mm_t(3) = "<! $No 4 $Off ->「統合教育」という意味である。"
            mm_t(4) = "<! $No 5 $On ->障害者基本計画を支える理念の一つである。"
            GoTo Katamari
        End If

        ' This case-style question has the answer "3". Two question paragraphs come before the
        ' list.
        If mm = 24089 Then
            Siken_Kubun = "こころとからだのしくみ(障害の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 障害の理解 $mon 089n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->自宅療養中のＥさん（76歳、男性）は、他人への意思伝達は筆談で行っている。また、歩行のときには、右手でT字杖を使用し、左足に短下肢装具を装着している。"
            mh_s(1) = "<! $r 2p ->Ｅさんの現在の障害の状況として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->失語"
            mm_t(1) = "<! $No 2 $Off ->記憶障害"
            mm_t(2) = "<! $No 3 $On ->片麻痺"
            mm_t(3) = "<! $No 4 $Off ->失調"
            mm_t(4) = "<! $No 5 $Off ->大腿の切断"
            GoTo Katamari
        End If

        ' The answer is "3". Every choice contains English terms joined by &nbsp;, and they are
        ' written unchanged.
        If mm = 24090 Then
            Siken_Kubun = "こころとからだのしくみ(障害の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 障害の理解 $mon 090n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->内部障害に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->慢性閉塞性肺疾患（chronic&nbsp;obstructive&nbsp;pulmonary&nbsp;disease)では、透析療法が必要となる場合がある。"
            mm_t(1) = "<! $No 2 $Off ->慢性腎不全（chronic&nbsp;renal&nbsp;failure)では、在宅酸素療法が必要となる場合がある。"
            mm_t(2) = "<! $No 3 $On ->大腸がん（colorectal&nbsp;cancer）では、消化管ストーマが必要となる場合がある。"
            mm_t(3) = "<! $No 4 $Off ->ヒト免疫不全ウィルス（HIV）病（human&nbsp;immunodeficiency&nbsp;virus〔HIV〕disease)では、尿路ストーマが必要となる場合がある。"
            mm_t(4) = "<! $No 5 $Off ->肝硬変（liver&nbsp;cirrhosis)では、埋（植）込式心臓ペースメーカーが必要となる場合がある。"
            GoTo Katamari
        End If

        ' The answer is "5". mm_t(4) is marked.
        If mm = 24091 Then
            Siken_Kubun = "こころとからだのしくみ(障害の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 障害の理解 $mon 091n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->失語症（aphasia）に関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->あいさつなどの定型化している言葉は障害されやすい。"
            mm_t(1) = "<! $No 2 $Off ->脳血管障害（cerebrovasucular&nbsp;disorder）による構音障害は失語症に含まれる。"
            mm_t(2) = "<! $No 3 $Off ->文や文章よりも単語の理解が困難になる。"
            mm_t(3) = "<! $No 4 $Off ->聴覚障害から生じる音声言語の不正確さは失語症に含まれる。"
            mm_t(4) = "<! $No 5 $On ->聴覚的理解を補うためには、はっきりした言葉でゆっくりと話しかける。"
            GoTo Katamari
        End If

        ' The answer is "3". It is a single-paragraph question.
        If mm = 24092 Then
            Siken_Kubun = "こころとからだのしくみ(障害の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 障害の理解 $mon 092n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->統合失調症（schizophrenia）の回復期の対応として、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->新しい事を数多く体験することで自信を持たせる。"
            mm_t(1) = "<! $No 2 $Off ->発症前の生活リズムにすぐに戻すよう支援する。"
            mm_t(2) = "<! $No 3 $On ->病の体験と現実との葛藤があることを理解して支援する。"
            mm_t(3) = "<! $No 4 $Off ->家族と相談しながら薬を減らすよう勧める。"
            mm_t(4) = "<! $No 5 $Off ->同世代の人と同じように仕事や余暇活動をするという目標を立てる。"
            GoTo Katamari
        End If

        ' The answer is "1". The first InStr call finds the marker.
        If mm = 24093 Then
            Siken_Kubun = "こころとからだのしくみ(障害の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 障害の理解 $mon 093n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->高次脳機能障害（higher&nbsp;brain&nbsp;dysfunction）の種類と症状に関する次の記述のうち、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->遂行機能障害のため、日常生活や仕事の内容を計画して実行できない。"
            mm_t(1) = "<! $No 2 $Off ->半側空間無視のため、歯ブラシの使い方が分からない。"
            mm_t(2) = "<! $No 3 $Off ->社会的行動障害のため、字の読み書きができない。"
            mm_t(3) = "<! $No 4 $Off ->失行のため、同時に二つ以上のことに気配りできない。"
            mm_t(4) = "<! $No 5 $Off ->注意障害のため、突然興奮したり、怒り出す。"

            GoTo Katamari
        End If

        ' The answer is "2". The question paragraph is stored with a leading digit and space
        ' inside the text, and it is written as stored.
        If mm = 24094 Then
            Siken_Kubun = "こころとからだのしくみ(障害の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 障害の理解 $mon 094n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->4　知的障害に関する次の記述のうち、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->一度、正常に発達した知的機能が、脳の器質的障害により低下した状態をいう。"
            mm_t(1) = "<! $No 2 $On ->知的機能の障害及び日常生活の支障によって特徴づけられる。"
            mm_t(2) = "<! $No 3 $Off ->その障害がおおむね10歳まにであらわれたものをいう。"
            mm_t(3) = "<! $No 4 $Off ->重症心身障害とは、重度の知的障害と重度の内部障害が重複した状態をいう。"
            mm_t(4) = "<! $No 5 $Off ->知的障害児・者の施設入所者数は在宅者数に比べて多い。"
            GoTo Katamari
        End If

        ' The answer is "4". The question paragraph begins with a digit inside the stored text,
        ' and it is written as stored.
        If mm = 24095 Then
            Siken_Kubun = "こころとからだのしくみ(障害の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 障害の理解 $mon 095n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->5　広汎性発達障害(pervasive&nbsp;developmental&nbsp;disorder)の特性として、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->親の育て方による障害"
            mm_t(1) = "<! $No 2 $Off ->本人の努力不足による障害"
            mm_t(2) = "<! $No 3 $Off ->その症状が通常成人期以降に発現する障害"
            mm_t(3) = "<! $No 4 $On ->コミュニケーションの障害"
            mm_t(4) = "<! $No 5 $Off ->廃用症候群(disuse&nbsp;syndrome)による障害"
            GoTo Katamari
        End If

        ' This case-style question has the answer "5". It is the last 障害の理解 block.
        If mm = 24096 Then
            Siken_Kubun = "こころとからだのしくみ(障害の理解)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ 障害の理解 $mon 096n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->知的障害があるＦさん(51歳,女性)は、入所施設で生活介護を受けながら生活していた。ＡＤＬ(Activities&nbsp;of&nbsp;Daily&nbsp;Living：日常生活動作)は自立しているが、家事や金銭管理について援助が必要な状況である。家族から経済的支援、精神的支援を得ることはできない。ある日、Ｆさんから「仕事はできないけれど、ここから出て暮らしてみたい」との希望があり、検討することになった。"
            mh_s(1) = "<! $r 2p ->入所施設がＦさんの地域生活を支援するためのアプローチとして、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->就労移行支援の利用を勧める。"
            mm_t(1) = "<! $No 2 $Off ->行動援護を受けるために、市町村に申請する。"
            mm_t(2) = "<! $No 3 $Off ->一人で外出できるように、入所施設内で手引き歩行の訓練を行う。"
            mm_t(3) = "<! $No 4 $Off ->発達障害者支援センターに連絡を取り、支援を依頼する。"
            mm_t(4) = "<! $No 5 $On ->地域自立支援協議会に個別支援計画の検討を依頼する。"
            GoTo Katamari
        End If

        ' This is the first block with the label こころとからだのしくみ(こころとからだのしくみ), which is used through
        ' 24108. Choice 5 is marked, so the answer is "5".
        If mm = 24097 Then
            Siken_Kubun = "こころとからだのしくみ(こころとからだのしくみ)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ こころとからだのしくみ $mon 097n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->マズロー(Maslow,A.H.)の欲求階層説に関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->承認欲求は生理的欲求である。"
            mm_t(1) = "<! $No 2 $Off ->最下層にあるものは自己実現の欲求である。"
            mm_t(2) = "<! $No 3 $Off ->欲求を4段階に分類している。"
            mm_t(3) = "<! $No 4 $Off ->所属・愛情の欲求は最上層の欲求である。"
            mm_t(4) = "<! $No 5 $On ->安全欲求は欠乏欲求である。"
            GoTo Katamari
        End If

        ' This case-style question has the answer "3". The scenario and the question are in
        ' mh_s(0) and mh_s(1).
        If mm = 24098 Then
            Siken_Kubun = "こころとからだのしくみ(こころとからだのしくみ)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ こころとからだのしくみ $mon 098n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->介護老人保健施設に入所しているＧさん(78歳,女性)は上品で化粧も上手で、入所している人から関心を持たれていた。訓練の際にも入所者から励まされ、どうにか伝い歩きができるようになっていた。そこへ車いすのＨさん(75歳,女性)が新しく入所してきた。Ｈさんは裕福な家庭で、家族の来訪の際には入所者へのプレゼントもあり、入所者の関心はＨさんに移ってしまった。するとＧさんは伝い歩きをしなくなり、失禁までするようになった。"
            mh_s(1) = "<! $r 2p ->Ｇさんの適応機制(防衛機制)として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->逃避"
            mm_t(1) = "<! $No 2 $Off ->同一化(同一視)"
            mm_t(2) = "<! $No 3 $On ->退行"
            mm_t(3) = "<! $No 4 $Off ->昇華"
            mm_t(4) = "<! $No 5 $Off ->抑圧"
            GoTo Katamari
        End If

        ' The answer is "3". mm_t(2) carries "$On".
        If mm = 24099 Then
            Siken_Kubun = "こころとからだのしくみ(こころとからだのしくみ)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ こころとからだのしくみ $mon 099n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->血液中において酸素の運搬を行っている成分として、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->血しょう"
            mm_t(1) = "<! $No 2 $Off ->血小板"
            mm_t(2) = "<! $No 3 $On ->赤血球"
            mm_t(3) = "<! $No 4 $Off ->白血球"
            mm_t(4) = "<! $No 5 $Off ->リンパ球"
            GoTo Katamari
        End If

        ' The answer is "5". The header's $mon value is 100n, the last three digits of mm.
        If mm = 24100 Then
            Siken_Kubun = "こころとからだのしくみ(こころとからだのしくみ)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ こころとからだのしくみ $mon 100n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->老化に伴う口腔・嚥下機能の変化として、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->唾液分泌量が増加する。"
            mm_t(1) = "<! $No 2 $Off ->味蕾の数は変わらない。"
            mm_t(2) = "<! $No 3 $Off ->嚥下反射が亢進する。"
            mm_t(3) = "<! $No 4 $Off ->咀嚼力は変わらない。"
            mm_t(4) = "<! $No 5 $On ->舌の動きが低下する。"
            GoTo Katamari
        End If

        ' The answer is "4". The question paragraph contains English words joined by &nbsp;.
        If mm = 24101 Then
            Siken_Kubun = "こころとからだのしくみ(こころとからだのしくみ)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ こころとからだのしくみ $mon 101n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->IADL(Instrumental&nbsp;Activities&nbsp;Of&nbsp;Daily&nbsp;Living;手段的日常生活動作)に含まれる項目として、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->洗面"
            mm_t(1) = "<! $No 2 $Off ->更衣"
            mm_t(2) = "<! $No 3 $Off ->移乗"
            mm_t(3) = "<! $No 4 $On ->洗濯"
            mm_t(4) = "<! $No 5 $Off ->友人との付き合い"
            GoTo Katamari
        End If

        ' The answer is "3". The choices are single terms.
        If mm = 24102 Then
            Siken_Kubun = "こころとからだのしくみ(こころとからだのしくみ)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ こころとからだのしくみ $mon 102n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->脊髄小脳変性症(spinocerebellar&nbsp;degeneration)に見られる歩行として、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->小刻み歩行"
            mm_t(1) = "<! $No 2 $Off ->間欠性跛行"
            mm_t(2) = "<! $No 3 $On ->失調性歩行"
            mm_t(3) = "<! $No 4 $Off ->すくみ足歩行"
            mm_t(4) = "<! $No 5 $Off ->加速歩行"
            GoTo Katamari
        End If

        ' The answer is "4". mm_t(3) is marked.
        If mm = 24103 Then
            Siken_Kubun = "こころとからだのしくみ(こころとからだのしくみ)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ こころとからだのしくみ $mon 103n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->長期臥床により生じやすい症状・疾患として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->無尿"
            mm_t(1) = "<! $No 2 $Off ->心機能亢進"
            mm_t(2) = "<! $No 3 $Off ->下痢"
            mm_t(3) = "<! $No 4 $On ->肺炎(pneumonia)"
            mm_t(4) = "<! $No 5 $Off ->貧血(anemia)"
            GoTo Katamari
        End If

        ' This case-style question has the answer "1". Both mh_s slots are filled.
        If mm = 24104 Then
            Siken_Kubun = "こころとからだのしくみ(こころとからだのしくみ)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ こころとからだのしくみ $mon 104n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->Ｊさん(80歳,女性)は腰椎圧迫骨折(lumbar&nbsp;compression&nbsp;fracture)のため２週間入院し、１０日前に退院した。症状は軽快し現在はコルセットを使用しており、腰痛もない。ほかに持病はなく日常生活は自立している。近所に住む娘から「昼間の様子を見に行くと、いつも横になっている」と相談を受けた。"
            mh_s(1) = "<! $r 2p ->Ｊさんに対して、特に廃用症候群(disuse&nbsp;syndrome)の予防のために行う介護職のアドバイスとして、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->日中の休養は座位でとるようにする。"
            mm_t(1) = "<! $No 2 $Off ->食事の量を制限して体重を減らす。"
            mm_t(2) = "<! $No 3 $Off ->鎮痛剤を多めに服用する。"
            mm_t(3) = "<! $No 4 $Off ->病院に再入院を依頼する。"
            mm_t(4) = "<! $No 5 $Off ->ポータブルトイレを利用する。"
            GoTo Katamari
        End If

        ' The answer is "1". The first InStr call finds the marker.
        If mm = 24105 Then
            Siken_Kubun = "こころとからだのしくみ(こころとからだのしくみ)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ こころとからだのしくみ $mon 105n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->摂食・嚥下に関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->先行期は認知機能の影響を受ける。"
            mm_t(1) = "<! $No 2 $Off ->準備期では食塊を咽頭に送り込む。"
            mm_t(2) = "<! $No 3 $Off ->口腔期の食塊の移送は口唇で行う。"
            mm_t(3) = "<! $No 4 $Off ->咽頭期は鼻腔が開放して始まる。"
            mm_t(4) = "<! $No 5 $Off ->食道期は随意的な運動で行われる。"
            GoTo Katamari
        End If

        ' The answer is "3". mm_t(2) carries "$On".
        If mm = 24106 Then
            Siken_Kubun = "こころとからだのしくみ(こころとからだのしくみ)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ こころとからだのしくみ $mon 106n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->４２度以上の高温による入浴が身体に与える影響として、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->心拍数が減少する。"
            mm_t(1) = "<! $No 2 $Off ->血圧が低下する。"
            mm_t(2) = "<! $No 3 $On ->筋肉が収縮する。"
            mm_t(3) = "<! $No 4 $Off ->腸の動きが活発になる。"
            mm_t(4) = "<! $No 5 $Off ->腎臓の働きが促進される。"
            GoTo Katamari
        End If

        ' The answer is "4". It is a single-paragraph question.
        If mm = 24107 Then
            Siken_Kubun = "こころとからだのしくみ(こころとからだのしくみ)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ こころとからだのしくみ $w_ こころとからだのしくみ $mon 107n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->睡眠に関する次の記述のうち、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->睡眠時間が長ければ長いほど健康的である。"
            mm_t(1) = "<! $No 2 $Off ->レム睡眠は30分ごとに繰り返し出現する。"
            mm_t(2) = "<! $No 3 $Off ->抗ヒスタミン薬は覚醒作用がある。"
            mm_t(3) = "<! $No 4 $On ->最も深い眠りの段階はノンレム睡眠である。"
            mm_t(4) = "<! $No 5 $Off ->ヒトは松果体に体内時計がある。"
            GoTo Katamari
        End If

        ' The answer is "2". This is the last block without case text in mh_kuge.
        If mm = 24108 Then
            Siken_Kubun = "こころとからだのしくみ(こころとからだのしくみ)"
            If com = 2 Then GoTo Katamari
            ' This header carries extra $p tags that the other headers lack. It is still written
            ' to the page verbatim.
            mhost_d(0) = "<! $Da24 $p9_死にゆく人のこころとからだのしくみ $p8_医学一般 $p7_介護概論 $q_ こころとからだのしくみ $w_ こころとからだのしくみ $mon 108n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_s(0) = "<! $r 1p ->キューブラー・ロス(Kubler-Ross,E.)が示した終末期にある人の心理の過程として、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->悲観"
            mm_t(1) = "<! $No 2 $On ->怒り"
            mm_t(2) = "<! $No 3 $Off ->卑屈"
            mm_t(3) = "<! $No 4 $Off ->悟り"
            mm_t(4) = "<! $No 5 $Off ->平安"
            GoTo Katamari
        End If


        ' Questions 24109–24120 are the comprehensive group. Each block here also fills mh_kuge
        ' with case text, which is printed before the question.
        If mm = 24109 Then
            Siken_Kubun = "総合問題(総合問題)"
            If com = 2 Then GoTo Katamari
            ' This is the header for 24109, with $Kot_ 2m and choice 2 marked, so com = 3 returns
            ' "2". The full page has two header lines, two mh_kuge paragraphs, one question
            ' paragraph and five list items, in that order.
            mhost_d(0) = "<! $Da24 $q_ 総合問題 $w_ 総合問題 $mon 109n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            ' The case paragraphs here are copied word for word into 24110 and 24111. A change to
            ' the shared case text must be repeated in all three blocks, or the questions will
            ' show different scenarios.
            mh_kuge(0) = "<! $z 0p ->次の事例を読んで、答えなさい。"
            mh_kuge(1) = "<! $z 1p ->Ｋさん（７８歳、女性）は、アルツハイマー型認知症（dementia&nbsp;of&nbsp;hte&nbsp;Alzheimer's&nbsp;type）（認知症高齢者の日常生活自立度ランクⅡa）と診断されていた。夫が亡くなった後、隣町で理容店を営む息子夫婦と同居するようになった。３ヶ月たった頃から夕方になると「夫が帰って来ない」と玄関先に座るようになり、夜中に夫を探して家中歩き回るようになった。診察の結果、認知症（dementia）の進行（認知症高齢者の日常生活自立度ランクⅢb）が認められた。Ｋさんが夜間に徘徊するため息子の妻は不眠が続き体調を崩してしまった。現在、Ｋさんは自宅に近いグループホームに入所している。"
            mh_s(0) = "<! $r 1p ->夕方になると「夫が帰ってくるので、家に帰ります」と言って足早に外に出ようとするＫさんに介護職がかける言葉として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->「暗くなるので外は危ないですよ」"
            mm_t(1) = "<! $No 2 $On ->「家に帰りたいのですね」"
            mm_t(2) = "<! $No 3 $Off ->「ここがＫさんの家ですよ」"
            mm_t(3) = "<! $No 4 $Off ->「明日息子さんに来てもらいましょう」"
            mm_t(4) = "<! $No 5 $Off ->「もうすぐ夕食の時間ですよ」"

            GoTo Katamari
        End If

        ' This question is worded negatively, and the answer is "4". mh_kuge(0) and mh_kuge(1)
        ' hold the same two paragraphs as in 24109.
        If mm = 24110 Then
            Siken_Kubun = "総合問題(総合問題)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 総合問題 $w_ 総合問題 $mon 110n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_kuge(0) = "<! $z 0p ->次の事例を読んで、答えなさい。"
            mh_kuge(1) = "<! $z 1p ->Ｋさん（７８歳、女性）は、アルツハイマー型認知症（dementia&nbsp;of&nbsp;hte&nbsp;Alzheimer's&nbsp;type）（認知症高齢者の日常生活自立度ランクⅡa）と診断されていた。夫が亡くなった後、隣町で理容店を営む息子夫婦と同居するようになった。３ヶ月たった頃から夕方になると「夫が帰って来ない」と玄関先に座るようになり、夜中に夫を探して家中歩き回るようになった。診察の結果、認知症（dementia）の進行（認知症高齢者の日常生活自立度ランクⅢb）が認められた。Ｋさんが夜間に徘徊するため息子の妻は不眠が続き体調を崩してしまった。現在、Ｋさんは自宅に近いグループホームに入所している。"
            mh_s(0) = "<! $r 1p ->息子夫婦は週一回面会に来るようになったが、Ｋさんの病状が進行していくことを心配している。息子夫婦に対する介護職の働きかけとして、適切でないものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->過去１週間のＫさんの生活状態を報告した。"
            mm_t(1) = "<! $No 2 $Off ->面会時にＫさんと一緒に近所を散歩することを勧めた。"
            mm_t(2) = "<! $No 3 $Off ->今後予測されるＫさんの状態を説明した。"
            mm_t(3) = "<! $No 4 $On ->他の利用者を考慮して月１回の面会にしてほしいと頼んだ。"
            mm_t(4) = "<! $No 5 $Off ->病状のことで問題があれば医療職と連携して対応することを伝えた。"
            GoTo Katamari
        End If

        ' The answer is "4". This is the third block that shares the first case text.
        If mm = 24111 Then
            Siken_Kubun = "総合問題(総合問題)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 総合問題 $w_ 総合問題 $mon 111n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_kuge(0) = "<! $z 0p ->次の事例を読んで、答えなさい。"
            mh_kuge(1) = "<! $z 1p ->Ｋさん（７８歳、女性）は、アルツハイマー型認知症（dementia&nbsp;of&nbsp;hte&nbsp;Alzheimer's&nbsp;type）（認知症高齢者の日常生活自立度ランクⅡa）と診断されていた。夫が亡くなった後、隣町で理容店を営む息子夫婦と同居するようになった。３ヶ月たった頃から夕方になると「夫が帰って来ない」と玄関先に座るようになり、夜中に夫を探して家中歩き回るようになった。診察の結果、認知症（dementia）の進行（認知症高齢者の日常生活自立度ランクⅢb）が認められた。Ｋさんが夜間に徘徊するため息子の妻は不眠が続き体調を崩してしまった。現在、Ｋさんは自宅に近いグループホームに入所している。"
            mh_s(0) = "<! $r 1p ->認知症高齢者の日常生活自立度ランクⅣまで認知症が進行したときに予測されるＫさんの状態として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->息子夫婦の商売を心配するようになる。"
            mm_t(1) = "<! $No 2 $Off ->自室の掃除など身の回りのことをするようになる。"
            mm_t(2) = "<! $No 3 $Off ->食事のたびに代金の事を心配するようになる。"
            mm_t(3) = "<! $No 4 $On ->夫のことを言わなくなる。"
            mm_t(4) = "<! $No 5 $Off ->妄想による問題行動が継続する。"
            GoTo Katamari
        End If

        ' The answer is "4". com = 2 returns 総合問題(総合問題), the label used by every block from 24109
        ' to 24120.
        If mm = 24112 Then
            Siken_Kubun = "総合問題(総合問題)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 総合問題 $w_ 総合問題 $mon 112n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            ' The same case text is repeated in 24113 and 24114, so edit all three together.
            mh_kuge(0) = "<! $z 0p ->次の事例を読んで、答えなさい。"
            mh_kuge(1) = "<! $z 1p ->Ｌさん（２４歳、男性）は、小さい頃からスポーツ好きだった。特に球技が得意で、学生時代はサッカー選手だった。２年前に大学を卒業後、就職して２カ月後に交通事故で胸髄損傷(thoracic&nbsp;spinal&nbsp;cord&nbsp;injury)を負い、両下肢が不全麻痺の状態になった。尿意はなかったが自己導尿が可能となっていた。障害手帳を取得したものの、家にひきこもって家族の介護を受けていた。１年前よりようやく生活介護事業所に通所できるようになった。通所当初から障害を受容できず、何事にも消極的で、他の利用者や職員とほとんどコミュニケーションをとらなかった。生活面も車いすへの移乗や移動は職員任せであった。時折、外を見ながら、涙ぐんでいるときがあった。ある日、送迎時の車の中で、Ｌさんは職員に「なぜこんなことになったのか、僕には仕事も、スポーツも、結婚も、もうない」とぽつりと言った。"
            mh_s(0) = "<! $r 1p ->送迎に付き添う介護職が、Ｌさんにかける言葉として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->「頑張ればきっとよくなりますよ」"
            mm_t(1) = "<! $No 2 $Off ->「リハビリをして仕事に復帰しましょう」"
            mm_t(2) = "<! $No 3 $Off ->「サッカーの試合を観戦しに行きませんか」"
            mm_t(3) = "<! $No 4 $On ->「今の思いをゆっくり話してみませんか」"
            mm_t(4) = "<! $No 5 $Off ->「学生時代の友人に会ってみませんか」"
            GoTo Katamari
        End If

        ' The answer is "1". This page holds two case paragraphs and then two question paragraphs,
        ' since both mh_s(0) and mh_s(1) are filled.
        If mm = 24113 Then
            Siken_Kubun = "総合問題(総合問題)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 総合問題 $w_ 総合問題 $mon 113n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_kuge(0) = "<! $z 0p ->次の事例を読んで、答えなさい。"
            mh_kuge(1) = "<! $z 1p ->Ｌさん（２４歳、男性）は、小さい頃からスポーツ好きだった。特に球技が得意で、学生時代はサッカー選手だった。２年前に大学を卒業後、就職して２カ月後に交通事故で胸髄損傷(thoracic&nbsp;spinal&nbsp;cord&nbsp;injury)を負い、両下肢が不全麻痺の状態になった。尿意はなかったが自己導尿が可能となっていた。障害手帳を取得したものの、家にひきこもって家族の介護を受けていた。１年前よりようやく生活介護事業所に通所できるようになった。通所当初から障害を受容できず、何事にも消極的で、他の利用者や職員とほとんどコミュニケーションをとらなかった。生活面も車いすへの移乗や移動は職員任せであった。時折、外を見ながら、涙ぐんでいるときがあった。ある日、送迎時の車の中で、Ｌさんは職員に「なぜこんなことになったのか、僕には仕事も、スポーツも、結婚も、もうない」とぽつりと言った。"
            mh_s(0) = "<! $r 1p ->職員はＬさんがサッカー選手だった事を知り、週末に地域にある障害者スポーツセンターに行くことを勧めた。それが良いきっかけとなったのか、その後、Ｌさんは車いすバスケットボールを始めることを考えるようになった。"
            mh_s(1) = "<! $r 2p ->Ｌさんが障害者スポーツに参加するための支援として、適切な物を一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->移動支援"
            mm_t(1) = "<! $No 2 $Off ->行動支援"
            mm_t(2) = "<! $No 3 $Off ->重度障害者等包括支援"
            mm_t(3) = "<! $No 4 $Off ->居宅介護"
            mm_t(4) = "<! $No 5 $Off ->コミュニケーション支援"
            GoTo Katamari
        End If

        ' The answer is "5". As in 24113, two case paragraphs are followed by two question
        ' paragraphs.
        If mm = 24114 Then
            Siken_Kubun = "総合問題(総合問題)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 総合問題 $w_ 総合問題 $mon 114n $Kot_ 5m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_kuge(0) = "<! $z 0p ->次の事例を読んで、答えなさい。"
            mh_kuge(1) = "<! $z 1p ->Ｌさん（２４歳、男性）は、小さい頃からスポーツ好きだった。特に球技が得意で、学生時代はサッカー選手だった。２年前に大学を卒業後、就職して２カ月後に交通事故で胸髄損傷(thoracic&nbsp;spinal&nbsp;cord&nbsp;injury)を負い、両下肢が不全麻痺の状態になった。尿意はなかったが自己導尿が可能となっていた。障害手帳を取得したものの、家にひきこもって家族の介護を受けていた。１年前よりようやく生活介護事業所に通所できるようになった。通所当初から障害を受容できず、何事にも消極的で、他の利用者や職員とほとんどコミュニケーションをとらなかった。生活面も車いすへの移乗や移動は職員任せであった。時折、外を見ながら、涙ぐんでいるときがあった。ある日、送迎時の車の中で、Ｌさんは職員に「なぜこんなことになったのか、僕には仕事も、スポーツも、結婚も、もうない」とぽつりと言った。"
            mh_s(0) = "<! $r 1p ->Ｌさんは、車いすバスケットボールをすることにより、様々な活動に積極的に参加するようになった。半年後週２回の自立訓練（機能訓練）を始めて、現在では右足で体重が支えられるまでになった。そこでＬさんは、両上肢を利用して車いすへの移乗が可能であったが、自分の足で車いすへの移乗ができることを希望し訓練を始めた。"
            mh_s(1) = "<! $r 2p ->この時点で、Ｌさんがベッドから車いすに自力で移乗する際に介助をするときの留意点として、適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->左側に車いすを置く。"
            mm_t(1) = "<! $No 2 $Off ->右足を前に出す。"
            mm_t(2) = "<! $No 3 $Off ->上体を垂直にする。"
            mm_t(3) = "<! $No 4 $Off ->勢いをつけて立ち上がる。"
            mm_t(4) = "<! $No 5 $On ->右足の膝折れに注意する。"
            GoTo Katamari
        End If

        ' The answer is "3". mh_kuge uses four slots here, 0 to 3, so the case loop writes four
        ' indented paragraphs before the question.
        If mm = 24115 Then
            Siken_Kubun = "総合問題(総合問題)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 総合問題 $w_ 総合問題 $mon 115n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            ' This case has three paragraphs, in mh_kuge(1) to mh_kuge(3). They are repeated in
            ' 24116 and 24117, and the paragraph order must stay the same in each block.
            mh_kuge(0) = "<! $z 0p ->次の事例を読んで、答えなさい。"
            mh_kuge(1) = "<! $z 1p ->Ｍさん（５５歳、男性、要介護５）は、妻（５４歳）と娘（２５歳、会社勤務）の三人暮らしである。５２歳のときに、筋萎縮性側索硬化症（amyotrophic&nbsp;lateral&nbsp;sclerosis：ＡＬＳ）を発症した。５４歳でほぼ全介助となった。現在、食事はミキサー食である。風呂好きであったが、発症後は妻が清拭と部分浴をしている。リフトを使用してリクライニング式車いすへ移乗し、午前と午後に１時間程度座っている。右手の親指のみ、少し動かすことができる状態である。"
            mh_kuge(2) = "<! $z 2p ->最近のＭさんは球麻痺症状が強くなり、呼吸もしずらくなってきている。医師から「今後１か月以内には、胃瘻の造設と人口呼吸器装着が必要になるだろう」と説明を受けている。主となる介護者は妻であるが、娘は夕方から就寝まで手伝っている。"
            mh_kuge(3) = "<! $z 3p ->娘は半年後に結婚を控えている。Ｍさんは結婚式に出席して、娘を祝福したいと思っている。"
            mh_s(0) = "<! $r 1p ->現在、Ｍさんに現れている症状として、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->認知障害"
            mm_t(1) = "<! $No 2 $Off ->感覚障害"
            mm_t(2) = "<! $No 3 $On ->嚥下障害"
            mm_t(3) = "<! $No 4 $Off ->膀胱直腸障害"
            mm_t(4) = "<! $No 5 $Off ->眼球運動障害"
            GoTo Katamari
        End If

        ' The answer is "1". It uses the same four case paragraphs as 24115.
        If mm = 24116 Then
            Siken_Kubun = "総合問題(総合問題)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 総合問題 $w_ 総合問題 $mon 116n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_kuge(0) = "<! $z 0p ->次の事例を読んで、答えなさい。"
            mh_kuge(1) = "<! $z 1p ->Ｍさん（５５歳、男性、要介護５）は、妻（５４歳）と娘（２５歳、会社勤務）の三人暮らしである。５２歳のときに、筋萎縮性側索硬化症（amyotrophic&nbsp;lateral&nbsp;sclerosis：ＡＬＳ）を発症した。５４歳でほぼ全介助となった。現在、食事はミキサー食である。風呂好きであったが、発症後は妻が清拭と部分浴をしている。リフトを使用してリクライニング式車いすへ移乗し、午前と午後に１時間程度座っている。右手の親指のみ、少し動かすことができる状態である。"
            mh_kuge(2) = "<! $z 2p ->最近のＭさんは球麻痺症状が強くなり、呼吸もしずらくなってきている。医師から「今後１か月以内には、胃瘻の造設と人口呼吸器装着が必要になるだろう」と説明を受けている。主となる介護者は妻であるが、娘は夕方から就寝まで手伝っている。"
            mh_kuge(3) = "<! $z 3p ->娘は半年後に結婚を控えている。Ｍさんは結婚式に出席して、娘を祝福したいと思っている。"
            mh_s(0) = "<! $r 1p ->自宅でＭさんの入浴介護を行うために簡易浴槽が必要になった。利用できるサービスとして、正しいものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->特定福祉用具販売"
            mm_t(1) = "<! $No 2 $Off ->生活支援事業"
            mm_t(2) = "<! $No 3 $Off ->日常生活用具給付等事業"
            mm_t(3) = "<! $No 4 $Off ->福祉用具貸与"
            mm_t(4) = "<! $No 5 $Off ->難病患者等居宅生活支援事業"
            GoTo Katamari
        End If

        ' The answer is "1". It has four case paragraphs followed by the two question paragraphs
        ' in mh_s(0) and mh_s(1).
        If mm = 24117 Then
            Siken_Kubun = "総合問題(総合問題)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 総合問題 $w_ 総合問題 $mon 117n $Kot_ 1m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_kuge(0) = "<! $z 0p ->次の事例を読んで、答えなさい。"
            mh_kuge(1) = "<! $z 1p ->Ｍさん（５５歳、男性、要介護５）は、妻（５４歳）と娘（２５歳、会社勤務）の三人暮らしである。５２歳のときに、筋萎縮性側索硬化症（amyotrophic&nbsp;lateral&nbsp;sclerosis：ＡＬＳ）を発症した。５４歳でほぼ全介助となった。現在、食事はミキサー食である。風呂好きであったが、発症後は妻が清拭と部分浴をしている。リフトを使用してリクライニング式車いすへ移乗し、午前と午後に１時間程度座っている。右手の親指のみ、少し動かすことができる状態である。"
            mh_kuge(2) = "<! $z 2p ->最近のＭさんは球麻痺症状が強くなり、呼吸もしずらくなってきている。医師から「今後１か月以内には、胃瘻の造設と人口呼吸器装着が必要になるだろう」と説明を受けている。主となる介護者は妻であるが、娘は夕方から就寝まで手伝っている。"
            mh_kuge(3) = "<! $z 3p ->娘は半年後に結婚を控えている。Ｍさんは結婚式に出席して、娘を祝福したいと思っている。"
            mh_s(0) = "<! $r 1p ->娘の結婚式を２週間後に控え、娘を祝福したいというＭさんの願いをかなえるために、Ｍさん、妻、介護支援専門員、医師、看護師、作業療法士及び訪問介護員によるカンファレンスが開かれた。"
            mh_s(1) = "<! $r 2p ->訪問介護員の役割として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $On ->医療職と連携し、体調管理をする。"
            mm_t(1) = "<! $No 2 $Off ->痰の吸引方法を指導する。"
            mm_t(2) = "<! $No 3 $Off ->結婚式場の環境を一緒に下見する。"
            mm_t(3) = "<! $No 4 $Off ->意思伝達装置のスイッチを工夫する。"
            mm_t(4) = "<! $No 5 $Off ->人工呼吸器の事故が発生したときの対応方法を指導する。"
            GoTo Katamari
        End If

        ' The answer is "2". mh_kuge slots 0 to 2 are filled, so the case loop stops at slot 3.
        If mm = 24118 Then
            Siken_Kubun = "総合問題(総合問題)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 総合問題 $w_ 総合問題 $mon 118n $Kot_ 2m ->"
            mhost_d(1) = "<! $u 000 ->"
            ' This two-paragraph case is repeated in 24119 and 24120, so keep all three copies
            ' identical.
            mh_kuge(0) = "<! $z 0p ->次の事例を読んで、答えなさい。"
            mh_kuge(1) = "<! $z 1p ->Ｎさん（７５歳、女性）は一人暮らしで、公営住宅の３階に住んでいる。公営住宅にはエレベーターはない。１０年前より高血圧の内服治療を受けている。軽度の知的障害があるが、通常の生活を送っている。近所に住んでいる甥は週に１回程度Ｎさん宅を訪問し、金銭管理面の世話をしている。"
            mh_kuge(2) = "<! $z 2p ->１か月くらい前から、いつものように動くと息切れがする、疲れやすい、足がむくんでだるい、お腹が張るなどの症状がＮさんに出現した。主治医から「心不全（heart&nbsp;failure）を起こしているから安静にするように」と告げられた。入院治療を勧められたが拒否し、自宅での生活を続けることになった。甥はＮさんのことを心配し、介護保険制度を利用することを提案した。"
            mh_s(0) = "<! $r 1p ->Ｎさんは、訪問介護サービス〔週3回（昼のみ）〕、訪問看護サービス〔週１回〕を利用することになった。訪問介護員がＮさんの状態について訪問看護師に報告する内容として、最も優先すべきものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->口臭の有無"
            mm_t(1) = "<! $No 2 $On ->体重の変化"
            mm_t(2) = "<! $No 3 $Off ->便の回数"
            mm_t(3) = "<! $No 4 $Off ->睡眠時間"
            mm_t(4) = "<! $No 5 $Off ->家事動作"
            GoTo Katamari
        End If

        ' The answer is "3". It uses the same three case lines as 24118.
        If mm = 24119 Then
            Siken_Kubun = "総合問題(総合問題)"
            If com = 2 Then GoTo Katamari
            mhost_d(0) = "<! $Da24 $q_ 総合問題 $w_ 総合問題 $mon 119n $Kot_ 3m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_kuge(0) = "<! $z 0p ->次の事例を読んで、答えなさい。"
            mh_kuge(1) = "<! $z 1p ->Ｎさん（７５歳、女性）は一人暮らしで、公営住宅の３階に住んでいる。公営住宅にはエレベーターはない。１０年前より高血圧の内服治療を受けている。軽度の知的障害があるが、通常の生活を送っている。近所に住んでいる甥は週に１回程度Ｎさん宅を訪問し、金銭管理面の世話をしている。"
            mh_kuge(2) = "<! $z 2p ->１か月くらい前から、いつものように動くと息切れがする、疲れやすい、足がむくんでだるい、お腹が張るなどの症状がＮさんに出現した。主治医から「心不全（heart&nbsp;failure）を起こしているから安静にするように」と告げられた。入院治療を勧められたが拒否し、自宅での生活を続けることになった。甥はＮさんのことを心配し、介護保険制度を利用することを提案した。"
            mh_s(0) = "<! $r 1p ->訪問介護サービス開始後1か月経過した。Ｎさんの症状は軽減し、医師から「少しずつ身体を動かしていくようにしましょう」と言われた。訪問介護員が行う日常生活の支援として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->１回の食事摂取量を増やすよう促す。"
            mm_t(1) = "<! $No 2 $Off ->買い物に出かけるよう促す。"
            mm_t(2) = "<! $No 3 $On ->食事を一緒につくるよう促す。"
            mm_t(3) = "<! $No 4 $Off ->布団を上げて掃除をするよう促す。"
            mm_t(4) = "<! $No 5 $Off ->長時間の入浴を促す。"
            GoTo Katamari
        End If

        ' This last block has no jump and simply reaches Katamari when its End If ends. A block
        ' added after it would only add one more failing comparison for this mm.
        If mm = 24120 Then
            Siken_Kubun = "総合問題(総合問題)"
            If com = 2 Then GoTo Katamari
            ' This is the header for 24120, with $Kot_ 4m. mm_t(3) is marked, so the answer is
            ' "4".
            mhost_d(0) = "<! $Da24 $q_ 総合問題 $w_ 総合問題 $mon 120n $Kot_ 4m ->"
            mhost_d(1) = "<! $u 000 ->"
            mh_kuge(0) = "<! $z 0p ->次の事例を読んで、答えなさい。"
            mh_kuge(1) = "<! $z 1p ->Ｎさん（７５歳、女性）は一人暮らしで、公営住宅の３階に住んでいる。公営住宅にはエレベーターはない。１０年前より高血圧の内服治療を受けている。軽度の知的障害があるが、通常の生活を送っている。近所に住んでいる甥は週に１回程度Ｎさん宅を訪問し、金銭管理面の世話をしている。"
            mh_kuge(2) = "<! $z 2p ->１か月くらい前から、いつものように動くと息切れがする、疲れやすい、足がむくんでだるい、お腹が張るなどの症状がＮさんに出現した。主治医から「心不全（heart&nbsp;failure）を起こしているから安静にするように」と告げられた。入院治療を勧められたが拒否し、自宅での生活を続けることになった。甥はＮさんのことを心配し、介護保険制度を利用することを提案した。"
            mh_s(0) = "<! $r 1p ->さらに２週間が経過して、Ｎさんの生活は病気になる前の状態に近くなり、訪問看護サービスは終了となった。一方、仕事の都合でＮさんの甥は遠方に引っ越した。"
            mh_s(1) = "<! $r 2p ->今後、Ｎさんが自立した生活をしていくための訪問介護員の対応として、最も適切なものを一つ選びなさい。"
            mm_t(0) = "<! $No 1 $Off ->訪問介護サービスを終了する。"
            mm_t(1) = "<! $No 2 $Off ->金銭の管理を甥から引き継ぐ。"
            mm_t(2) = "<! $No 3 $Off ->甥を一人で訪問するよう勧める。"
            mm_t(3) = "<! $No 4 $On ->１階への転居について相談するよう勧める。"
            mm_t(4) = "<! $No 5 $Off ->食事の味付けを濃くするよう勧める。"

        End If
' Every call ends up here, whichever way it came. An mm outside 24001–24120 matches no block, so
' Siken_Kubun stays "?" and every text slot stays empty.
Katamari:
        ' This shared field is overwritten on every call, in all three modes, so it always
        ' reflects the most recent question asked for.
        c_m_01_kaigo.Siken_Kubun = Siken_Kubun

        ' With com = 2 the blocks skipped all text filling, so only the subject label is returned.
        ' Siken_Kotae and Siken_naiyo are left untouched in this mode.
        If com = 2 Then
            ' For example, com = 2 with mm = 24035 returns 介護(コミュニケーション技術), and with mm = 30000 it
            ' returns "?". Nothing else is built, because every block jumped before filling any
            ' slot.
            c_24_kaigo = Siken_Kubun
        Else
            '答え
            msg = ""
            ' The correct answer is read only from the choice lines. Each of the five slots is
            ' searched for the substring "On", and the slot's number is appended when it is found.
            ' For 24001 only the fourth choice carries "$On", so the result is "4". The search
            ' matches "On" anywhere in the line, so choice text containing that substring would
            ' also count as correct. "$Off" never matches.
            i = InStr(mm_t(0), "On")
            ' InStr returns a 1-based position, or 0 when the text is absent, so i > 0 means
            ' found. For 24003, this first search finds "$On" in mm_t(0), and msg becomes "1".
            If i > 0 Then msg = msg + "1"
            ' Only slots 0 to 4 are checked. A sixth choice placed in mm_t(5) would still appear
            ' on the page, but it could never be part of the answer.
            i = InStr(mm_t(1), "On")
            ' For 24022, only this search succeeds, so msg ends as "2".
            If i > 0 Then msg = msg + "2"
            i = InStr(mm_t(2), "On")
            ' Slot index 2 maps to the digit "3". In each of these five lines, the digit is the
            ' slot index plus one, written out by hand.
            If i > 0 Then msg = msg + "3"
            i = InStr(mm_t(3), "On")
            ' For 24056, the first three searches return 0 and this one finds "$On", which gives
            ' "4".
            If i > 0 Then msg = msg + "4"
            i = InStr(mm_t(4), "On")
            ' Digits are appended in choice order, so a question with more than one "$On" would
            ' give an ascending string such as "25". One with none gives an empty string.
            If i > 0 Then msg = msg + "5"
            ' When mm is outside the table, every mm_t slot is empty and no search finds anything.
            ' The result is then an empty string, not "?".
            c_24_kaigo = msg
            ' The answer digits are stored in Siken_Kotae for both com = 3 and the full-page mode.
            Siken_Kotae = msg
            ' With com = 3 the function returns just the answer digits, such as "4". Siken_Kotae
            ' has been set by now, but Siken_naiyo keeps whatever an earlier call left in it.
            If com = 3 Then Exit Function
            '      問題文の出力の場合
            mrh = vbCrLf
            ' A line break comes before the opening html tag, so the returned page always begins
            ' with vbCrLf.
            mrh = mrh + "<html><head><title></title></head><body>" + vbCrLf
            ' The "@" characters in these tags become double quotes at the end, giving face="ＭＳ
            ' ゴシック" and type="text/css" in the final page.
            mrh = mrh + "<font face=@ＭＳ ゴシック@ size=4><B><p class=MsoNormal>" + vbCrLf
            mrh = mrh + "<style type=@text/css@> <!-- body {line-height : 150% ; } --></style>" + vbCrLf

            ' Each of the text loops below resets i to 0 and walks the same range, 0 to 9, so at
            ' most ten lines from one array reach the page.
            i = 0
            While (i <= 9)
                ' The header lines are written exactly as stored, before the case text. Each block
                ' here sets exactly two of them, so this loop writes two lines and stops at slot
                ' 2.
                If mhost_d(i) = "" Then Exit While
                ' + binds more tightly than &, so mhost_d(i) + vbCrLf is joined first. Because
                ' every operand is a String, both operators only concatenate, and the result is
                ' the same as with & alone.
                mrh = mrh & mhost_d(i) + vbCrLf
                i = i + 1
            End While
            '事例文章
            i = 0
            ' For the 108 questions from 24001 to 24108, mh_kuge(0) is empty, so this loop exits
            ' at once and writes neither case text nor <BR>.
            While (i <= 9)
                ' Each case paragraph is indented with a full-width space and followed by a line
                ' break, so paragraphs stay separate when the page is displayed.
                If mh_kuge(i) = "" Then Exit While
                mrh = mrh & "　" & mh_kuge(i) + vbCrLf
                ' The <BR> goes on its own line after each paragraph. For 24115, this loop writes
                ' four paragraph lines and four <BR> lines.
                mrh = mrh + "<BR>" + vbCrLf
                i = i + 1
            End While
            '問題文
            i = 0
            ' Question paragraphs get the same indent and line break as the case text. When a
            ' case-style question has mh_s(0) as its scenario and mh_s(1) as its question, both
            ' come out in that order.
            While (i <= 9)
                ' This loop stops at mh_s(1) for single-paragraph questions and at mh_s(2) for
                ' case-style ones.
                If mh_s(i) = "" Then Exit While
                mrh = mrh & "　" & mh_s(i) + vbCrLf
                ' For 24120, mh_s(0) and mh_s(1) each get a <BR> here, right after the two case
                ' paragraphs.
                mrh = mrh + "<BR>" + vbCrLf
                i = i + 1
            End While

            ' Only the first choice is checked for "$oi". If it has the marker, all choices are
            ' written with typed numbers instead of an HTML ordered list, so a marker placed in a
            ' later choice alone has no effect on the layout. No choice in this file contains
            ' "$oi", so the ordered-list branch is the one taken.
            i = InStr(mm_t(0), "$oi")
            ' InStr returns 0 when "$oi" is absent, and that sends control to the ordered-list
            ' branch.
            If i = 0 Then
                '短肢は自動番号設定
                mrh = mrh + "<ol>" + vbCrLf
                i = 0
                While (i <= 9)
                    ' The list also stops at the first empty slot, so the visible choices and the
                    ' answer digits both depend on choices being stored in order from index 0.
                    If mm_t(i) = "" Then Exit While
                    ' Each item holds the whole stored line, including its "<! $No n ... ->"
                    ' prefix. The number shown comes from the list position, not from the digit
                    ' after $No.
                    mrh = mrh + "<li>" & "　" & mm_t(i) + vbCrLf
                    i = i + 1
                End While
                ' With five choices, exactly five <li> lines sit between <ol> and </ol>. When mm
                ' is unmatched, the page still gets an empty <ol></ol> pair.
                mrh = mrh + "</ol>" + vbCrLf
            Else
                '<! $oi> ならば番号を付ける
                mrh = mrh + "<BR>" + vbCrLf
                ' This branch writes one <BR> first, and then for each choice a number line and
                ' the choice line. Slot 0 is numbered 1 whatever its $No value says.
                i = 0
                While (i <= 9)
                    If mm_t(i) = "" Then Exit While
                    ' The typed number comes from its position in "12345": i = 0 gives "1" and i =
                    ' 4 gives "5". From i = 5 on, Mid returns an empty string, so a sixth or later
                    ' choice would get no number.
                    mrh = mrh + Mid("12345", i + 1, 1) & ".　<BR>" + vbCrLf
                    ' clear=@all@ becomes clear="all" after the final "@" replacement. The
                    ' trailing <BR> separates one choice from the next.
                    mrh = mrh + mm_t(i) + " <BR clear=@all@><BR>" + vbCrLf
                    i = i + 1
                End While
            End If

            ' The closing tags are written the same way in both choice layouts, so the page is
            ' closed even when no choices were written.
            mrh = mrh + "<BR>　" + vbCrLf
            ' The closing tags close p, B and font in reverse of the order they opened, then body
            ' and html.
            mrh = mrh + "</p></B></font>" & "</body>" & "</html>" + vbCrLf
            ' This must run after the "$oi" test above, because the replacement removes the
            ' marker. Every "$oi" in the page becomes the working directory captured when the
            ' function started, so the page holds an absolute folder path. Its result depends on
            ' where the process was started.
            mrh = Replace(mrh, "$oi", path)

            ' The markup above writes "@" wherever a double quote is needed, which avoids doubling
            ' quotes inside VB string literals. This runs after the path substitution, so every
            ' "@" anywhere in the finished page turns into a quote, including one inside question
            ' text or the folder path.
            mrh = Replace(mrh, "@", Chr(34))
            ' The search string here and the string being replaced are not the same. The "<BS>"
            ' prefix is added only when "$RH $P" occurs somewhere in the page, and then only in
            ' front of "<! $RH 1 ". No text in this file contains either string, so for these
            ' questions this step changes nothing.
            M1 = InStr(mrh, "$RH $P")
            If M1 <> 0 Then mrh = Replace(mrh, "<! $RH 1 ", "<BS><! $RH 1 ")

            ' The same page text is both returned and kept in Siken_naiyo. A caller that only
            ' reads the shared variable still gets the page.
            c_24_kaigo = mrh
            Siken_naiyo = mrh
        End If

    End Function

End Module
