Partial Module c_m_00_kango_

    ''' <summary>
    ''' Looks up one question of this exam set by its number mm. With com = 2 it returns the
    ''' category. With com = 3 it returns the correct choice numbers and also stores them in
    ''' c_m_01_kaigo.Siken_Kotae. With any other com it returns a full HTML page and sets both
    ''' Siken_Kotae and Siken_naiyo. mm packs session, year and question as session × 1,000,000 +
    ''' 97,000 + question number. For example, 1097025 is session 1 ($am), question 25, and 2097045
    ''' is session 2 ($pm), question 45.
    ''' </summary>
    Function c_097_kango_kokusi(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String

        ' In VB.NET this one Dim gives both names the String type. St1 gathers the answer digits
        ' after the block scan. St2 first holds the category and is later reused to build the page
        ' text.
        Dim St1, St2 As String
        ' The current directory is read once per call. Every picture path in the page is built
        ' from it, so a change of working directory before the call changes where the pictures are
        ' looked for.
        Dim path As String = System.IO.Directory.GetCurrentDirectory()
        ' wari receives an InStr position twice. It is set once per choice during the answer scan,
        ' and once more when Da(0) is tested for "$oi" to pick the page layout. Only whether it is
        ' zero or above zero is ever used.
        Dim wari As Long
        ' w is the marker the answer scan looks for on the current pass. It is "On" on the first
        ' pass, and it becomes "oNOr" only if the first pass found nothing.
        Dim w As String
        ' St1 starts as "?" but is reset to "" before the scan, so "?" never reaches the caller as
        ' an answer.
        St1 = "?"
        ' St2 keeps "?" when mm matches no block. That "?" is what com = 2 returns for an unknown
        ' number.
        St2 = "?"
        ' Da holds the choice lines, with choices 1 to 4 in Da(0) to Da(3). There are six slots (0
        ' to 5); no block here fills Da(4) or Da(5).
        Dim Da(5) As String
        ' Kot(0) is the header line placed ahead of the page. Kot(1) to Kot(5) are the question
        ' lines, shown in order up to the first empty slot.
        Dim Kot(5) As String
        Dim I As Long
        ' Every slot starts as "". A block then only fills the slots it uses. An empty slot ends
        ' both rendering loops, and the answer scan treats it as not correct.
        For I = 0 To 5
            ' Arrays declared with bounds start with every element set to Nothing. Assigning ""
            ' here gives the later = "" tests and the InStr calls a real empty string in each
            ' unused slot.
            Da(I) = "" : Kot(I) = ""
        Next I


        ' Every block follows the same three steps, and their order matters. The category is set
        ' first, so com = 2 leaves before any text is built. The choices come next, so com = 3
        ' leaves with just enough to derive the answer. Only page mode goes on to fill Kot. Each
        ' block ends with GoTo L0, so once mm matches, no later If is tested.
        If mm = 1097001 Then
            ' For com = 2 this string is the whole result of the call. Session-1 questions 1 to 30
            ' all carry this same category text.
            St2 = "必修問題"
            ' A category-only call stops here, before any choice or question text is assigned.
            If com = 2 Then GoTo L0
            ' "<! n On ->" marks a correct choice and "<! n Off ->" a wrong one, where n is the
            ' choice number. The answer is taken only from these markers. "Off" contains no "On",
            ' so the scan can tell them apart. More than one "On" in a question returns each of
            ' those digits in ascending order.
            Da(0) = "<! 1 Off ->肺　炎" : Da(1) = "<! 2 Off ->脳血管疾患" : Da(2) = "<! 3 On ->悪性新生物" : Da(3) = "<! 4 Off ->不慮の事故"
            ' An answer-only call stops here. The answer scan reads only Da, so nothing in Kot is
            ' needed.
            If com = 3 Then GoTo L0
            ' Kot(0) repeats the question's data as text: $am or $pm for the session, $mon for the
            ' question number, $Kot for the answer number and $no for the mm value. The answer
            ' this function returns is read from the Da markers, not from $Kot. Changing an answer
            ' therefore means editing both the On marker and this header.
            Kot(0) = "<! $Da 97 $am $mon 1 $Kot 3 $no 1097001 ->" : Kot(1) = "<! 0 ->我が国の平成１７年（２００５年）の死因順位の第１位はどれか。"
            ' Every block tests a different mm value. Without this jump the later If tests would
            ' all be false, and control would still reach L0 with the same state. The jump only
            ' saves those tests.
            GoTo L0
        End If


        ' 1097002 is 1 × 1,000,000 + 97,000 + 2, which is session 1, question 2. Choice 3 holds
        ' the only On marker, so com = 3 returns "3" and Siken_Kotae becomes "3".
        If mm = 1097002 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->６５年" : Da(1) = "<! 2 Off ->７５年" : Da(2) = "<! 3 On ->８５年" : Da(3) = "<! 4 Off ->９５年"
            If com = 3 Then GoTo L0
            ' Only Kot(1) is filled. The page loop writes this single question line with its
            ' indent and <BR>, then stops at the empty Kot(2).
            Kot(0) = "<! $Da 97 $am $mon 2 $Kot 3 $no 1097002 ->" : Kot(1) = "<! 0 ->我が国の平成１７年（２００５年）の女性の平均寿命に最も近いのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 3 (1097003 − 1,097,000 = 3). Da(1) is the one On choice, so the
        ' scan's second test appends "2" and no other test adds a digit.
        If mm = 1097003 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->髄膜炎" : Da(1) = "<! 2 On ->虚血性心疾患" : Da(2) = "<! 3 Off ->関節リウマチ" : Da(3) = "<! 4 Off ->アルツハイマー病"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 3 $Kot 2 $no 1097003 ->" : Kot(1) = "<! 0 ->生活習慣病はどれか。"
            GoTo L0
        End If


        ' Session 1, question 4. The On marker sits in Da(1), so the answer string is "2".
        If mm = 1097004 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            ' The full-width space at the start of choice 4 belongs to the choice text. It is
            ' written into the list item after the "<li>" indent, so that choice shows a wider
            ' indent.
            Da(0) = "<! 1 Off ->骨　折" : Da(1) = "<! 2 On ->じん肺" : Da(2) = "<! 3 Off ->高血圧症" : Da(3) = "<! 4 Off ->　パーキンソン病"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 4 $Kot 2 $no 1097004 ->" : Kot(1) = "<! 0 ->職業性疾病はどれか。"
            GoTo L0
        End If


        ' Session 1, question 5. Only the fourth choice is marked On, so com = 3 returns "4" and
        ' Siken_Kotae is set to "4".
        If mm = 1097005 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->１４歳以下" : Da(1) = "<! 2 Off ->１５～４４歳" : Da(2) = "<! 3 Off ->４５～６４歳" : Da(3) = "<! 4 On ->６５歳以上"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 5 $Kot 4 $no 1097005 ->" : Kot(1) = "<! 0 ->我が国の平成１５年（２００３年）の１人当たり医療費が最も高い年齢階級はどれか。"
            GoTo L0
        End If


        ' Session 1, question 6. The answer is "4", from the On marker in Da(3).
        If mm = 1097006 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            ' As in question 4, the leading full-width space in choice 4 is kept and shows as
            ' extra indent in the list.
            Da(0) = "<! 1 Off ->安　全" : Da(1) = "<! 2 Off ->自　尊" : Da(2) = "<! 3 Off ->所　属" : Da(3) = "<! 4 On ->　自己実現"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 6 $Kot 4 $no 1097006 ->" : Kot(1) = "<! 0 ->マズローの基本的欲求階層で最上位の欲求はどれか。"
            GoTo L0
        End If


        ' Session 1, question 7. The first choice carries On, so the scan appends "1" on its first
        ' test and nothing after it.
        If mm = 1097007 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->う　歯" : Da(1) = "<! 2 Off ->肥満傾向" : Da(2) = "<! 3 Off ->心電図異常" : Da(3) = "<! 4 Off ->裸眼視力１.０未満"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 7 $Kot 1 $no 1097007 ->" : Kot(1) = "<! 0 ->我が国の平成１７年（２００５年）の児童の疾病・異常被患率で最も多いのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 8. Da(1) holds On, so the result is "2".
        If mm = 1097008 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->分離不安" : Da(1) = "<! 2 On ->第二次性徴" : Da(2) = "<! 3 Off ->第一次反抗期" : Da(3) = "<! 4 Off ->ギャングエイジ"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 8 $Kot 2 $no 1097008 ->" : Kot(1) = "<! 0 ->思春期の特徴はどれか。"
            GoTo L0
        End If


        ' Session 1, question 9. The answer is "1", taken from Da(0).
        If mm = 1097009 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->性ホルモン" : Da(1) = "<! 2 Off ->成長ホルモン" : Da(2) = "<! 3 Off ->甲状腺ホルモン" : Da(3) = "<! 4 Off ->副腎皮質ホルモン"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 9 $Kot 1 $no 1097009 ->" : Kot(1) = "<! 0 ->女性の更年期障害に最も関与するのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 10: 1,000,000 + 97,000 + 10 = 1097010. Da(2) has On, giving "3".
        If mm = 1097010 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->歩幅が広くなる。" : Da(1) = "<! 2 Off ->後傾姿勢になる。" : Da(2) = "<! 3 On ->すり足歩行になる。" : Da(3) = "<! 4 Off ->上肢の振りが大きくなる。"
            If com = 3 Then GoTo L0
            ' The header's $mon field is written as 10 here, matching the last three digits of mm,
            ' and $no repeats the full mm value.
            Kot(0) = "<! $Da 97 $am $mon 10 $Kot 3 $no 1097010 ->" : Kot(1) = "<! 0 ->高齢者に現れやすい歩行の特徴はどれか。"
            GoTo L0
        End If


        ' Session 1, question 11 (1,097,000 + 11). Da(0) is the On choice, so the first test of
        ' the scan appends "1" and the other tests add nothing.
        If mm = 1097011 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->生体防御" : Da(1) = "<! 2 Off ->血液凝固" : Da(2) = "<! 3 Off ->酵素の運搬" : Da(3) = "<! 4 Off ->ホルモンの運搬"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 11 $Kot 1 $no 1097011 ->" : Kot(1) = "<! 0 ->白血球の働きはどれか。"
            GoTo L0
        End If


        ' Session 1, question 12. The On marker in Da(2) gives "3".
        If mm = 1097012 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            ' These choices are short Latin tokens, and none of them holds a capital O followed by
            ' a lowercase n. Only the tag markers decide the answer here.
            Da(0) = "<! 1 Off ->IgA" : Da(1) = "<! 2 Off ->IgE" : Da(2) = "<! 3 On ->IgG" : Da(3) = "<! 4 Off ->IgM"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 12 $Kot 3 $no 1097012 ->" : Kot(1) = "<! 0 ->健康な成人の血液中に最も多い抗体はどれか。"
            GoTo L0
        End If


        ' Session 1, question 13. Da(0) is On, so the answer is "1".
        If mm = 1097013 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->酸素飽和度" : Da(1) = "<! 2 Off ->動脈血酸素分圧" : Da(2) = "<! 3 Off ->ヘマトクリット値" : Da(3) = "<! 4 Off ->ヘモグロビン濃度"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 13 $Kot 1 $no 1097013 ->" : Kot(1) = "<! 0 ->血液中の総ヘモグロビンに対する酸素化ヘモグロビンの割合を表すのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 14. The answer is "1".
        If mm = 1097014 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            ' Choice 3 is a single character. A short choice is handled like any other, because
            ' only an empty slot ends the choice list.
            Da(0) = "<! 1 On ->大　脳" : Da(1) = "<! 2 Off ->小　脳" : Da(2) = "<! 3 Off ->橋" : Da(3) = "<! 4 Off ->延　髄"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 14 $Kot 1 $no 1097014 ->" : Kot(1) = "<! 0 ->言語中枢があるのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 15. The On marker is on the fourth choice, so the answer is "4".
        If mm = 1097015 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->泡沫状" : Da(1) = "<! 2 Off ->アルカリ性" : Da(2) = "<! 3 Off ->アンモニア臭" : Da(3) = "<! 4 On ->コーヒー残渣様"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 15 $Kot 4 $no 1097015 ->" : Kot(1) = "<! 0 ->胃潰瘍の患者にみられる少量の吐血の特徴はどれか。"
            GoTo L0
        End If


        ' Session 1, question 16. Da(3) is On, giving "4".
        If mm = 1097016 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->虫垂炎" : Da(1) = "<! 2 Off ->胆石症" : Da(2) = "<! 3 Off ->イレウス" : Da(3) = "<! 4 On ->十二指腸潰瘍"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 16 $Kot 4 $no 1097016 ->" : Kot(1) = "<! 0 ->空腹時の腹痛を特徴とする疾患はどれか。"
            GoTo L0
        End If


        ' Session 1, question 17. The answer is "1".
        If mm = 1097017 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->適度な運動" : Da(1) = "<! 2 Off ->努責の禁止" : Da(2) = "<! 3 Off ->腹部の温罨法" : Da(3) = "<! 4 Off ->残留渣食品の摂取"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 17 $Kot 1 $no 1097017 ->" : Kot(1) = "<! 0 ->弛緩性便秘予防の指導で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 18. Da(0) is On, so the answer is "1".
        If mm = 1097018 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->動　悸" : Da(1) = "<! 2 Off ->発　熱" : Da(2) = "<! 3 Off ->黄　疸" : Da(3) = "<! 4 Off ->感覚過敏"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 18 $Kot 1 $no 1097018 ->" : Kot(1) = "<! 0 ->鉄欠乏性貧血でみられる症状はどれか。"
            GoTo L0
        End If


        ' Session 1, question 19. The answer is "4".
        If mm = 1097019 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->アスピリン" : Da(1) = "<! 2 Off ->テオフィリン" : Da(2) = "<! 3 Off ->リン酸コデイン" : Da(3) = "<! 4 On ->ニトログリセリン"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 19 $Kot 4 $no 1097019 ->" : Kot(1) = "<! 0 ->狭心症発作時に使用するのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 20. Da(2) is On, so the answer is "3".
        If mm = 1097020 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->結核" : Da(1) = "<! 2 Off ->A型肝炎" : Da(2) = "<! 3 On ->B型肝炎" : Da(3) = "<! 4 Off ->インフルエンザ"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 20 $Kot 3 $no 1097020 ->" : Kot(1) = "<! 0 ->血液感染するのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 21. The answer is "3".
        If mm = 1097021 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->脱　毛" : Da(1) = "<! 2 Off ->難　聴" : Da(2) = "<! 3 On ->不整脈" : Da(3) = "<! 4 Off ->呼吸抑制"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 21 $Kot 3 $no 1097021 ->" : Kot(1) = "<! 0 ->ジギタリス中毒の症状はどれか。"
            GoTo L0
        End If


        ' Session 1, question 22. Da(2) carries On, so the answer is "3".
        If mm = 1097022 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->ペニシリン" : Da(1) = "<! 2 Off ->インスリン" : Da(2) = "<! 3 On ->アルファリン" : Da(3) = "<! 4 Off ->プレドニゾロン"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 22 $Kot 3 $no 1097022 ->" : Kot(1) = "<! 0 ->出血傾向のある患者に禁忌なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 23. Da(1) holds On, so the answer is "2".
        If mm = 1097023 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->２０cm" : Da(1) = "<! 2 On ->１４cm" : Da(2) = "<! 3 Off ->９cm" : Da(3) = "<! 4 Off ->５cm"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 23 $Kot 2 $no 1097023 ->" : Kot(1) = "<! 0 ->成人の血圧測定に用いる上腕用マンシェットの幅はどれか。"
            GoTo L0
        End If


        ' Session 1, question 24. The answer is "3".
        If mm = 1097024 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->身体を揺さぶる。" : Da(1) = "<! 2 Off ->対光反射を見る。" : Da(2) = "<! 3 On ->患者に呼びかける。" : Da(3) = "<! 4 Off ->痛み刺激を与える。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 24 $Kot 3 $no 1097024 ->" : Kot(1) = "<! 0 ->意識レベルの観察で最初に行うのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 25. The picture files are named with the "am" tag, the three-digit
        ' question number and the 0-based choice index: am025_0 to am025_3 hold choices 1 to 4.
        If mm = 1097025 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            ' Here each choice is an image tag instead of text. Each "@" becomes a double quote
            ' and "$oi" becomes the current directory when the page is finished. Because Da(0)
            ' holds an image, the page uses the picture-block layout for all four choices.
            Da(0) = "<! 1 On $zu -><IMG SRC=@$oi\097\097am025_0.jpg@ align=@center@ >" : Da(1) = "<! 2 Off $zu -><IMG SRC=@$oi\097\097am025_1.jpg@ align=@center@ >" : Da(2) = "<! 3 Off $zu -><IMG SRC=@$oi\097\097am025_2.jpg@ align=@center@ >" : Da(3) = "<! 4 Off $zu -><IMG SRC=@$oi\097\097am025_3.jpg@ align=@center@ >"
            If com = 3 Then GoTo L0
            ' The question itself stays as text in Kot(1). The page therefore shows one indented
            ' text line, then the four numbered picture blocks.
            Kot(0) = "<! $Da 97 $am $mon 25 $Kot 1 $no 1097025 ->" : Kot(1) = "<! 0 ->感染性医療廃棄物の廃棄容器に表示するマークの形はどれか。"
            GoTo L0
        End If


        ' Session 1, question 26. Da(2) is On, so the answer is "3".
        If mm = 1097026 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->膝胸位" : Da(1) = "<! 2 Off ->腹臥位" : Da(2) = "<! 3 On ->半坐位" : Da(3) = "<! 4 Off ->シムス位"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 26 $Kot 3 $no 1097026 ->" : Kot(1) = "<! 0 ->成人の経鼻経管栄養法の体位で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 27. The answer is "4".
        If mm = 1097027 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->皮下注射" : Da(1) = "<! 2 Off ->経口与薬" : Da(2) = "<! 3 Off ->直腸内与薬" : Da(3) = "<! 4 On ->静脈内注射"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 27 $Kot 4 $no 1097027 ->" : Kot(1) = "<! 0 ->薬物の効果発現が最も速い与薬方法はどれか。"
            GoTo L0
        End If


        ' Session 1, question 28. Da(1) is On, so the answer is "2".
        If mm = 1097028 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->食堂での食事" : Da(1) = "<! 2 On ->ライターの使用" : Da(2) = "<! 3 Off ->携帯電話の使用" : Da(3) = "<! 4 Off ->エレベーターでの移動"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 28 $Kot 2 $no 1097028 ->" : Kot(1) = "<! 0 ->酸素吸入中に禁止するのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 29. The answer is "4".
        If mm = 1097029 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->気胸" : Da(1) = "<! 2 Off ->皮下気腫" : Da(2) = "<! 3 Off ->肺塞栓症" : Da(3) = "<! 4 On ->低酸素血症"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 29 $Kot 4 $no 1097029 ->" : Kot(1) = "<! 0 ->気管内吸引時に起こしやすい合併症はどれか。"
            GoTo L0
        End If


        ' Session 1, question 30, the last question with the first category. Da(1) is On, so the
        ' answer is "2".
        If mm = 1097030 Then
            St2 = "必修問題"
            If com = 2 Then GoTo L0
            ' The choices name numbered positions that are shown only in the picture stored in
            ' Kot(2).
            Da(0) = "<! 1 Off ->①" : Da(1) = "<! 2 On ->②" : Da(2) = "<! 3 Off ->③" : Da(3) = "<! 4 Off ->④"
            ' The circled digits contain no "$oi", so these choices stay in the text list even
            ' though the question carries a picture.
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 30 $Kot 2 $no 1097030 ->" : Kot(1) = "<! 0 ->胸骨圧迫心臓マッサージで手を置く位置はどれか。"
            ' The picture is a question line, not a choice. It sits in Kot(2), after the text, so
            ' it appears below the question.
            Kot(2) = "<! 0 2 $zu -><IMG SRC=@$oi\097\097am030_B.jpg@ align=@center@ >"
            GoTo L0
        End If


        ' Session 1, question 31. Da(0) is On, so the answer is "1".
        If mm = 1097031 Then
            ' From 1097031 on, the category changes. Session-1 questions 1 to 30 carry one
            ' category string, and questions 31 to 150 carry another.
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->血糖値上昇" : Da(1) = "<! 2 Off ->腎機能障害" : Da(2) = "<! 3 Off ->白血球減少" : Da(3) = "<! 4 Off ->菌交代現象"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 31 $Kot 1 $no 1097031 ->" : Kot(1) = "<! 0 ->副腎皮質ステロイド薬の副作用はどれか。"
            GoTo L0
        End If


        ' Session 1, question 32. The answer is "2".
        If mm = 1097032 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->麻酔の覚醒直後から始まる。" : Da(1) = "<! 2 On ->症状は一過性・変動性である。" : Da(2) = "<! 3 Off ->発症頻度は年齢と無関係である。" : Da(3) = "<! 4 Off ->手術後の経過不良が主な原因である。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 32 $Kot 2 $no 1097032 ->" : Kot(1) = "<! 0 ->術後せん妄で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 33. Da(2) is On, so the answer is "3".
        If mm = 1097033 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            ' The runs of long dashes inside each choice are plain text. The scan and the list
            ' treat them like any other characters.
            Da(0) = "<! 1 Off ->頸静脈の怒張───中心静脈圧の低下" : Da(1) = "<! 2 Off ->心尖拍動部の左方移動───右心室肥大" : Da(2) = "<! 3 On ->拡張期心雑音───弁の障害" : Da(3) = "<! 4 Off ->大腿動脈拍動の減弱───レイノー現象"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 33 $Kot 3 $no 1097033 ->" : Kot(1) = "<! 0 ->心血管系の症状とアセスメントの組合せで正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 34. The answer is "2".
        If mm = 1097034 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->つつが虫病──真　菌" : Da(1) = "<! 2 On ->帯状疱疹───ウイルス" : Da(2) = "<! 3 Off ->伝染性腸炎──リケッチア" : Da(3) = "<! 4 Off ->オウム病───スピロヘータ"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 34 $Kot 2 $no 1097034 ->" : Kot(1) = "<! 0 ->感染症と病原体の組合せで正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 35. Da(2) is On, so the answer is "3".
        If mm = 1097035 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->中年女性に多い。" : Da(1) = "<! 2 Off ->痛風結節は痛みを伴う。" : Da(2) = "<! 3 On ->発作は飲酒で誘発される。" : Da(3) = "<! 4 Off ->高カルシウム血症が要因である。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 35 $Kot 3 $no 1097035 ->" : Kot(1) = "<! 0 ->痛風で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 36. The answer is "2".
        If mm = 1097036 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->モルヒネ" : Da(1) = "<! 2 On ->アトロピン" : Da(2) = "<! 3 Off ->ジアゼパム" : Da(3) = "<! 4 Off ->ペンタゾシン"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 36 $Kot 2 $no 1097036 ->" : Kot(1) = "<! 0 ->麻酔前投薬で気管支粘膜からの分泌抑制を目的に使用するのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 37. Da(0) is On, so the answer is "1".
        If mm = 1097037 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->抗ヒスタミン薬──眠　気" : Da(1) = "<! 2 Off ->スルホニル尿素薬──咳　嗽" : Da(2) = "<! 3 Off ->非ステロイド抗炎症薬──骨粗鬆症" : Da(3) = "<! 4 Off ->アンジオテンシン変換酵素阻害薬──尿　閉"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 37 $Kot 1 $no 1097037 ->" : Kot(1) = "<! 0 ->薬とその副作用の組合せで正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 38. This block uses the second marker kind, so its answer comes from
        ' the second scan pass, not the first.
        If mm = 1097038 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            ' Question 38 uses "$oNOr" and "$oFFOr" instead of On and Off. The first scan finds no
            ' "On" here, because the case differs ("oN", not "On"). The second scan for "oNOr"
            ' therefore runs and returns "14Or": choices 1 and 4, followed by "Or". If one
            ' question mixed both marker kinds, only its "On" choices would be returned, because
            ' the second scan runs only when the first finds nothing.
            Da(0) = "<! 1 $oNOr ->白内障" : Da(1) = "<! 2 $oFFOr ->ドライアイ" : Da(2) = "<! 3 $oFFOr ->ぶどう膜炎" : Da(3) = "<! 4 $oNOr ->アメーバ性角膜炎"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 38 $Kot 4or2 $no 1097038 ->" : Kot(1) = "<! 0 ->コンタクトレンズの使用に関連して起こり得るのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 39. Da(2) is On, so the answer is "3".
        If mm = 1097039 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            ' These four text choices go into the numbered list. The picture belongs to the
            ' question lines, so it does not change the choice layout.
            Da(0) = "<! 1 Off ->めまい" : Da(1) = "<! 2 Off ->意識消失" : Da(2) = "<! 3 On ->脈拍欠損" : Da(3) = "<! 4 Off ->血圧低下"
            If com = 3 Then GoTo L0
            ' This question has three question lines: two text lines, then a picture in Kot(3).
            ' The slots are filled without a gap, because rendering stops at the first empty one.
            Kot(0) = "<! $Da 97 $am $mon 39 $Kot 3 $no 1097039 ->" : Kot(1) = "<! 0 ->モニター心電図は規則正しかったが、１分前から図のような波形がみられた。" : Kot(2) = "<! 0 ->自覚・他覚症状で考えられるのはどれか。" : Kot(3) = "<! 0 2 $zu -><IMG SRC=@$oi\097\097am039_B.jpg@ align=@center@ >"
            GoTo L0
        End If


        ' Session 1, question 40. The answer is "4".
        If mm = 1097040 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->男性の悪性新生物死亡数で第１位である。" : Da(1) = "<! 2 Off ->発生部位では直腸癌の割合が増加している。" : Da(2) = "<! 3 Off ->食物繊維摂取量を減らすことが予防に有効である。" : Da(3) = "<! 4 On ->便潜血反応２日法を一次スクリーニングに用いる。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 40 $Kot 4 $no 1097040 ->" : Kot(1) = "<! 0 ->大腸癌で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 41. Da(2) is On, so the answer is "3".
        If mm = 1097041 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->閉　経" : Da(1) = "<! 2 Off ->クッシング病" : Da(2) = "<! 3 On ->甲状腺機能亢進症" : Da(3) = "<! 4 Off ->ネフローゼ症候群"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 41 $Kot 3 $no 1097041 ->" : Kot(1) = "<! 0 ->血清総コレステロール値が低下するのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 42. The answer is "4".
        If mm = 1097042 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->骨量は増加する。" : Da(1) = "<! 2 Off ->血中リン値は上昇する。" : Da(2) = "<! 3 Off ->血中カルシウム値は低下する。" : Da(3) = "<! 4 On ->尿中カルシウム排泄量は増加する。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 42 $Kot 4 $no 1097042 ->" : Kot(1) = "<! 0 ->原発性上皮小体（副甲状腺）機能亢進症で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 43. Da(3) is On, so the answer is "4".
        If mm = 1097043 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->蝶形紅斑──強皮症" : Da(1) = "<! 2 Off ->口腔粘膜色素沈着──肝硬変" : Da(2) = "<! 3 Off ->手掌紅斑──アジソン病" : Da(3) = "<! 4 On ->紫　斑──血小板減少症"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 43 $Kot 4 $no 1097043 ->" : Kot(1) = "<! 0 ->皮膚病変とその原因となる疾患の組合せで正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 44. The answer is "4".
        If mm = 1097044 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->カンジダ腟炎───水様性" : Da(1) = "<! 2 Off ->老人性腟炎───チーズ状" : Da(2) = "<! 3 Off ->非特異性腟炎──白色無臭性" : Da(3) = "<! 4 On ->トリコモナス腟炎──泡沫状漿液性"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 44 $Kot 4 $no 1097044 ->" : Kot(1) = "<! 0 ->腟炎と分泌物の性状との組合せで正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 45 (1097045). Da(2) is On, so the answer is "3". This mm differs
        ' from 2097045 only in its leading session digit.
        If mm = 1097045 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->平均世帯員数が増加している。" : Da(1) = "<! 2 Off ->高齢者世帯は１人暮らし世帯が最も多い。" : Da(2) = "<! 3 On ->母子世帯になった理由の半数以上が離婚である。" : Da(3) = "<! 4 Off ->養護施設への入所理由の多くは父母の死である。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 45 $Kot 3 $no 1097045 ->" : Kot(1) = "<! 0 ->現在の家族に関する統計で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 46. Da(1) is On, so the answer is "2".
        If mm = 1097046 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->休憩時間" : Da(1) = "<! 2 On ->健康診断" : Da(2) = "<! 3 Off ->生理休暇" : Da(3) = "<! 4 Off ->１５歳未満者の労働"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 46 $Kot 2 $no 1097046 ->" : Kot(1) = "<! 0 ->労働安全衛生法に規定されているのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 47. The answer is "4".
        If mm = 1097047 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->自己負担費用は３割である。" : Da(1) = "<! 2 Off ->要介護認定は都道府県が行う。" : Da(2) = "<! 3 Off ->施設サービスとして食費が支給される。" : Da(3) = "<! 4 On ->被保険者は４０歳以上の医療保険加入者である。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 47 $Kot 4 $no 1097047 ->" : Kot(1) = "<! 0 ->介護保険法で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 48. Da(0) is On, so the answer is "1".
        If mm = 1097048 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->世帯主の傷病" : Da(1) = "<! 2 Off ->世帯員の傷病" : Da(2) = "<! 3 Off ->働きによる収入減" : Da(3) = "<! 4 Off ->働いていた者の死亡、離別等"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 48 $Kot 1 $no 1097048 ->" : Kot(1) = "<! 0 ->社会福祉行政業務報告における生活保護開始の理由で最も多いのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 49. The answer is "4".
        If mm = 1097049 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->不妊治療相談" : Da(1) = "<! 2 Off ->子宮がん検診" : Da(2) = "<! 3 Off ->母子健康手帳の交付" : Da(3) = "<! 4 On ->暴力被害女性の保護"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 49 $Kot 4 $no 1097049 ->" : Kot(1) = "<! 0 ->婦人相談所の機能はどれか。"
            GoTo L0
        End If


        ' Session 1, question 50. Da(3) is On, so the answer is "4".
        If mm = 1097050 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->がん検診" : Da(1) = "<! 2 Off ->精神障害者の作業療法" : Da(2) = "<! 3 Off ->拘縮予防のための理学療法" : Da(3) = "<! 4 On ->性感染症予防のためのコンドームの使用"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 50 $Kot 4 $no 1097050 ->" : Kot(1) = "<! 0 ->一次予防はどれか。"
            GoTo L0
        End If


        ' Session 1, question 51. The answer is "2".
        If mm = 1097051 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->偽陽性率は高くなる。" : Da(1) = "<! 2 On ->偽陽性率は低くなる。" : Da(2) = "<! 3 Off ->偽陰性率は高くなる。" : Da(3) = "<! 4 Off ->偽陰性率は低くなる。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 51 $Kot 2 $no 1097051 ->" : Kot(1) = "<! 0 ->スクリーニング検査で特異度を高くした場合に正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 52. Da(2) is On, so the answer is "3".
        If mm = 1097052 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->３歳から接種できる。" : Da(1) = "<! 2 Off ->不活化ワクチンである。" : Da(2) = "<! 3 On ->法律による定期予防接種である。" : Da(3) = "<! 4 Off ->一度接種すると一生罹患しない。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 52 $Kot 3 $no 1097052 ->" : Kot(1) = "<! 0 ->麻疹の予防接種で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 53. The answer is "3".
        If mm = 1097053 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->酸性雨" : Da(1) = "<! 2 Off ->海洋汚染" : Da(2) = "<! 3 On ->地球温暖化" : Da(3) = "<! 4 Off ->オゾン層破壊"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 53 $Kot 3 $no 1097053 ->" : Kot(1) = "<! 0 ->京都議定書が解決を目指す環境問題はどれか。"
            GoTo L0
        End If


        ' Session 1, question 54. Da(3) is On, so the answer is "4".
        If mm = 1097054 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            ' The commas inside these figures are part of the text. Nothing here splits choices on
            ' commas, so they pass into the page unchanged.
            Da(0) = "<! 1 Off ->１０３,７２０（千人）" : Da(1) = "<! 2 Off ->１１７,０５０（千人）" : Da(2) = "<! 3 Off ->１１７,５８０（千人）" : Da(3) = "<! 4 On ->１２７,７６０（千人）"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 54 $Kot 4 $no 1097054 ->" : Kot(1) = "<! 0 ->我が国の平成１７年（２００５年）１０月１日現在の全国総人口はどれか。"
            GoTo L0
        End If


        ' Session 1, question 55. Da(0) is On, so the answer is "1".
        If mm = 1097055 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->業務停止" : Da(1) = "<! 2 Off ->債務不履行" : Da(2) = "<! 3 Off ->損害賠償責任" : Da(3) = "<! 4 Off ->業務上過失致死傷罪"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 55 $Kot 1 $no 1097055 ->" : Kot(1) = "<! 0 ->保健師助産師看護師法に基づくのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 56. The answer is "3".
        If mm = 1097056 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->点滴静脈内注射の輸液量" : Da(1) = "<! 2 Off ->糖尿病食のエネルギー量" : Da(2) = "<! 3 On ->体位変換の回数と時間帯" : Da(3) = "<! 4 Off ->他動運動装置での運動回数"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 56 $Kot 3 $no 1097056 ->" : Kot(1) = "<! 0 ->看護師の判断で決定できるのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 57. Da(2) is On, so the answer is "3".
        If mm = 1097057 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->プライマリーヘルスケアとは相反する。" : Da(1) = "<! 2 Off ->専門職による健康教育が主軸になる。" : Da(2) = "<! 3 On ->人々が自らの健康をコントロールする。" : Da(3) = "<! 4 Off ->三次医療体制の強化を目指し整備する。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 57 $Kot 3 $no 1097057 ->" : Kot(1) = "<! 0 ->世界保健機関（ＷＨＯ）のヘルスプロモーションの考え方で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 58. The answer is "2".
        If mm = 1097058 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            ' Japanese quotation brackets in a choice are written into the page as they are. Only
            ' "@" and "$oi" are rewritten at the end, so these brackets need no escaping.
            Da(0) = "<! 1 Off ->「状態が良くない」と看護師が感じたこと" : Da(1) = "<! 2 On ->患者が額に発汗しているという事実" : Da(2) = "<! 3 Off ->「頭痛がする」と患者が書いた経過記録" : Da(3) = "<! 4 Off ->「昨日はいつもと違う気がした」という家族の話"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 58 $Kot 2 $no 1097058 ->" : Kot(1) = "<! 0 ->看護過程における客観的情報はどれか。"
            GoTo L0
        End If


        ' Session 1, question 59. Da(0) is On, so the answer is "1".
        If mm = 1097059 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            ' These are picture choices again. Da(0) holds an image, so all four choices use the
            ' picture-block layout.
            Da(0) = "<! 1 On $zu -><IMG SRC=@$oi\097\097am059_0.jpg@ align=@center@ >" : Da(1) = "<! 2 Off $zu -><IMG SRC=@$oi\097\097am059_1.jpg@ align=@center@ >" : Da(2) = "<! 3 Off $zu -><IMG SRC=@$oi\097\097am059_2.jpg@ align=@center@ >" : Da(3) = "<! 4 Off $zu -><IMG SRC=@$oi\097\097am059_3.jpg@ align=@center@ >"
            If com = 3 Then GoTo L0
            ' A single text line comes before the picture choices. The page holds that line and
            ' its <BR>, then four numbered picture blocks.
            Kot(0) = "<! $Da 97 $am $mon 59 $Kot 1 $no 1097059 ->" : Kot(1) = "<! 0 ->集団指導時の座席で、参加者のグループダイナミックスを活用しにくいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 60. The answer is "4".
        If mm = 1097060 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->擦式手指消毒薬は擦り込み後ペーパータオルで拭く。" : Da(1) = "<! 2 Off ->手の表面に見える汚れはアルコール綿で拭き取る。" : Da(2) = "<! 3 Off ->手袋を取り外した直後は手洗いをしない。" : Da(3) = "<! 4 On ->石けんと逆性石けんは併用しない。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 60 $Kot 4 $no 1097060 ->" : Kot(1) = "<! 0 ->看護師の手指の清潔で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 61. Da(1) is On, so the answer is "2".
        If mm = 1097061 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->注射針は２３Ｇを用いる。" : Da(1) = "<! 2 On ->刺入角度は０度に近くして刺す。" : Da(2) = "<! 3 Off ->針を約１０mm刺入する。" : Da(3) = "<! 4 Off ->抜針後その部位をマッサージする。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 61 $Kot 2 $no 1097061 ->" : Kot(1) = "<! 0 ->皮内注射の実施方法で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 62. The answer is "3".
        If mm = 1097062 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->脈が触知されなくなったら５０mmHg加圧する。" : Da(1) = "<! 2 Off ->１秒に２０mmHgの速さで減圧を開始する。" : Da(2) = "<! 3 On ->減圧開始後初めて脈を触知したときの値が収縮期圧である。" : Da(3) = "<! 4 Off ->脈が触知しなくなったときの値が拡張期圧である。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 62 $Kot 3 $no 1097062 ->" : Kot(1) = "<! 0 ->水銀式血圧計を用いた触診法による血圧測定で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 63. Da(1) is On, so the answer is "2".
        If mm = 1097063 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->ベッド上でシーツに付着した塵埃を掃き取る。" : Da(1) = "<! 2 On ->シーツの表側を内に巻き込みながらまとめる。" : Da(2) = "<! 3 Off ->患者の下肢から頭の方向にシーツを取り除く。" : Da(3) = "<! 4 Off ->取り除いたシーツは床の上に置く。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 63 $Kot 2 $no 1097063 ->" : Kot(1) = "<! 0 ->臥床患者のシーツ交換の際、汚れたシーツの取り扱いで適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 64. The answer is "4".
        If mm = 1097064 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->仙骨部の温湿布をする。" : Da(1) = "<! 2 Off ->リラックスできる状態にする。" : Da(2) = "<! 3 Off ->腹圧をかけられる体位にする。" : Da(3) = "<! 4 On ->膀胱に充満するまで我慢するよう促す。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 64 $Kot 4 $no 1097064 ->" : Kot(1) = "<! 0 ->器質的な異常はなく、尿意はあるが排尿できない患者に自然排尿を促す援助で適切でないのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 65. Da(2) is On, so the answer is "3".
        If mm = 1097065 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            ' These are plain text choices, so the list layout is used even though the question
            ' lines include a picture.
            Da(0) = "<! 1 Off ->０度" : Da(1) = "<! 2 Off ->４５度" : Da(2) = "<! 3 On ->９０度" : Da(3) = "<! 4 Off ->１２０度"
            If com = 3 Then GoTo L0
            ' A text line is followed by a picture in Kot(2). The picture follows the question, so
            ' it appears below it.
            Kot(0) = "<! $Da 97 $am $mon 65 $Kot 3 $no 1097065 ->" : Kot(1) = "<! 0 ->男性の導尿で、カテーテル挿入開始時の陰茎の下肢側からの角度はどれか。" : Kot(2) = "<! 0 2 $zu -><IMG SRC=@$oi\097\097am065_B.jpg@ align=@center@ >"
            GoTo L0
        End If


        ' Session 1, question 66. Da(1) is On, so the answer is "2".
        If mm = 1097066 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->アルカリ性石けん" : Da(1) = "<! 2 On ->弱酸性石けん" : Da(2) = "<! 3 Off ->中性合成洗剤" : Da(3) = "<! 4 Off ->オリーブ油"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 66 $Kot 2 $no 1097066 ->" : Kot(1) = "<! 0 ->皮膚の抗菌作用を保持するために効果的なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 67. The answer is "4".
        If mm = 1097067 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->咀嚼運動の減少は口腔内の自浄作用を促進する。" : Da(1) = "<! 2 Off ->食事をしていない口腔内は清潔に保たれる。" : Da(2) = "<! 3 Off ->唾液分泌量が増加すると舌苔が厚くなる。" : Da(3) = "<! 4 On ->歯垢は口腔内の細菌数を増加させる。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 67 $Kot 4 $no 1097067 ->" : Kot(1) = "<! 0 ->口腔内の状態で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 68. Da(3) is On, so the answer is "4".
        If mm = 1097068 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->褥瘡の深さ" : Da(1) = "<! 2 Off ->褥瘡の広がり" : Da(2) = "<! 3 Off ->褥瘡の好発部位" : Da(3) = "<! 4 On ->褥瘡発生の危険性"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 68 $Kot 4 $no 1097068 ->" : Kot(1) = "<! 0 ->ブレーデンスケールで評価するのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 69. The answer is "2".
        If mm = 1097069 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->脱衣時はボトルを袖の肩側から入れる。" : Da(1) = "<! 2 On ->着衣時はボトルを腕よりも先に袖に入れる。" : Da(2) = "<! 3 Off ->滴下筒は横向きにして袖に通す。" : Da(3) = "<! 4 Off ->ボトルを袖から出すときは心臓部より低くする。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 69 $Kot 2 $no 1097069 ->" : Kot(1) = "<! 0 ->前腕から点滴静脈内注射中の患者の寝衣交換をする際、輸液ボトル・セットの袖の通し方で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 70. Da(3) is On, so the answer is "4".
        If mm = 1097070 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->入眠障害" : Da(1) = "<! 2 Off ->中途覚醒" : Da(2) = "<! 3 Off ->早朝覚醒" : Da(3) = "<! 4 On ->熟眠障害"
            If com = 3 Then GoTo L0
            ' The situation and the question are two separate lines, Kot(1) and Kot(2), so the
            ' page puts a break between them.
            Kot(0) = "<! $Da 97 $am $mon 70 $Kot 4 $no 1097070 ->" : Kot(1) = "<! 0 ->入院中の患者が「最近、消灯後に寝つくまで３０分ぐらいかかり、朝の検温で目が覚める。ずっと夢を見ていたような感じで、ぐっすり眠れたと思えない日が続いている」と言う。" : Kot(2) = "<! 0 ->睡眠状態のアセスメントで適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 71. The answer is "2".
        If mm = 1097071 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->１４０kcal" : Da(1) = "<! 2 On ->１８０kcal" : Da(2) = "<! 3 Off ->２５０kcal" : Da(3) = "<! 4 Off ->３３０kcal"
            If com = 3 Then GoTo L0
            ' There are two question lines, Kot(1) and Kot(2). The page loop writes both, each
            ' with a <BR>, and stops at the empty Kot(3).
            Kot(0) = "<! $Da 97 $am $mon 71 $Kot 2 $no 1097071 ->" : Kot(1) = "<! 0 ->Ａさんは、朝食と昼食は食べられず、夕食に梅干し１個でご飯を茶碗１/２杯食べた。日中に５％ブドウ糖５００mlの点滴静脈内注射を受けた。" : Kot(2) = "<! 0 ->Ａさんのおおよその摂取エネルギーはどれか。"
            GoTo L0
        End If


        ' Session 1, question 72. Da(0) is On, so the answer is "1".
        If mm = 1097072 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->無尿の改善" : Da(1) = "<! 2 Off ->局所血流の改善" : Da(2) = "<! 3 Off ->精神的苦痛の緩和" : Da(3) = "<! 4 Off ->気道分泌物の喀出促進"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 72 $Kot 1 $no 1097072 ->" : Kot(1) = "<! 0 ->体位変換が有効でないのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 73. The answer is "1".
        If mm = 1097073 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            ' These are picture choices; the layout is chosen from Da(0), which holds an image.
            Da(0) = "<! 1 On $zu -><IMG SRC=@$oi\097\097am073_0.jpg@ align=@center@ >" : Da(1) = "<! 2 Off $zu -><IMG SRC=@$oi\097\097am073_1.jpg@ align=@center@ >" : Da(2) = "<! 3 Off $zu -><IMG SRC=@$oi\097\097am073_2.jpg@ align=@center@ >" : Da(3) = "<! 4 Off $zu -><IMG SRC=@$oi\097\097am073_3.jpg@ align=@center@ >"
            If com = 3 Then GoTo L0
            ' Kot(1) is the only question line. Rendering stops at the empty Kot(2) and moves on
            ' to the picture choices.
            Kot(0) = "<! $Da 97 $am $mon 73 $Kot 1 $no 1097073 ->" : Kot(1) = "<! 0 ->左不全片麻痺患者の入浴にバスボードを用いる位置で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 74. Da(2) is On, so the answer is "3".
        If mm = 1097074 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->診察室に患者が入室したら姓で確認する。" : Da(1) = "<! 2 Off ->身体診査時は脱衣介助後に診察室を退室する。" : Da(2) = "<! 3 On ->患者が問題を医師に伝えられるよう援助する。" : Da(3) = "<! 4 Off ->診療時間中は１時間ごとを目安に手洗いをする。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 74 $Kot 3 $no 1097074 ->" : Kot(1) = "<! 0 ->外来診察における看護師の対応で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 75. The answer is "1".
        If mm = 1097075 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->カテーテルの内径は１２～１４Frにする。" : Da(1) = "<! 2 Off ->カテーテルは陰圧をかけながら挿入する。" : Da(2) = "<! 3 Off ->カテーテルの挿入の長さは２cm以内にする。" : Da(3) = "<! 4 Off ->吸引圧は３００mmHgを上限にする。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 75 $Kot 1 $no 1097075 ->" : Kot(1) = "<! 0 ->成人の鼻腔からの一時的気道吸引で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 76. Da(1) is On, so the answer is "2".
        If mm = 1097076 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->ジェットネブライザー" : Da(1) = "<! 2 On ->超音波ネブライザー" : Da(2) = "<! 3 Off ->定量式携帯吸入器" : Da(3) = "<! 4 Off ->蒸気吸入器"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 76 $Kot 2 $no 1097076 ->" : Kot(1) = "<! 0 ->発生する粒子が最も小さいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 77. The answer is "3".
        If mm = 1097077 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->平滑筋が緊張する。" : Da(1) = "<! 2 Off ->局所の血管が収縮する。" : Da(2) = "<! 3 On ->知覚神経の興奮を鎮静する。" : Da(3) = "<! 4 Off ->細胞の新陳代謝を抑制する。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 77 $Kot 3 $no 1097077 ->" : Kot(1) = "<! 0 ->温罨法の作用で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 78. Da(1) is On, so the answer is "2".
        If mm = 1097078 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->遺体安置所に移送する。" : Da(1) = "<! 2 On ->直ちに医療処置を行う。" : Da(2) = "<! 3 Off ->帰宅後の注意事項を説明する。" : Da(3) = "<! 4 Off ->医療機関に後日受診することを勧める。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 78 $Kot 2 $no 1097078 ->" : Kot(1) = "<! 0 ->災害時に病院に搬送されたトリアージタッグ識別色が赤の傷病者への対処はどれか。"
            GoTo L0
        End If


        ' Session 1, question 79. The answer is "3".
        If mm = 1097079 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->保健師助産師看護師法に規定されている。" : Da(1) = "<! 2 Off ->都道府県の看護協会が法的責任をもつ。" : Da(2) = "<! 3 On ->都道府県ごとにナースセンターを置く。" : Da(3) = "<! 4 Off ->公共職業安定所が一切の業務を担う。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 79 $Kot 3 $no 1097079 ->" : Kot(1) = "<! 0 ->我が国の看護職員の確保対策で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 80. Da(2) is On, so the answer is "3".
        If mm = 1097080 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->ホスピス病棟を紹介する。" : Da(1) = "<! 2 Off ->家族が疼痛管理するよう説明する。" : Da(2) = "<! 3 On ->訪問看護のサービス内容を説明する。" : Da(3) = "<! 4 Off ->介護保険は利用できないことを説明する。"
            If com = 3 Then GoTo L0
            ' The case line and the question line fill Kot(1) and Kot(2). A further line would
            ' have to go in Kot(3), with no empty slot before it.
            Kot(0) = "<! $Da 97 $am $mon 80 $Kot 3 $no 1097080 ->" : Kot(1) = "<! 0 ->５０歳の女性。末期がんで疼痛管理のため入院しているが在宅療養を希望している。" : Kot(2) = "<! 0 ->看護師の家族への退院指導で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 81. The answer is "1".
        If mm = 1097081 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->歩行器の貸与" : Da(1) = "<! 2 Off ->外来での機能訓練" : Da(2) = "<! 3 Off ->主治医による往診" : Da(3) = "<! 4 Off ->緊急通報システムの設置"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 81 $Kot 1 $no 1097081 ->" : Kot(1) = "<! 0 ->要介護２の在宅療養者が介護保険で利用できるのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 82. Da(1) is On, so the answer is "2".
        If mm = 1097082 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->指示的な対応をする。" : Da(1) = "<! 2 On ->必要な情報や代替案を提供する。" : Da(2) = "<! 3 Off ->利用するサービスの選定を行う。" : Da(3) = "<! 4 Off ->看護師と家族で介護方針を決める。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 82 $Kot 2 $no 1097082 ->" : Kot(1) = "<! 0 ->在宅療養者と家族とに関わる訪問看護師の基本的な対応で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 83. The answer is "4".
        If mm = 1097083 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->トイレの改造を勧める。" : Da(1) = "<! 2 Off ->飲水を控えるように勧める。" : Da(2) = "<! 3 Off ->膀胱留置カテーテルを勧める。" : Da(3) = "<! 4 On ->尿とりパッドの使用を勧める。"
            If com = 3 Then GoTo L0
            ' Two lines are rendered: the case in Kot(1), then the question in Kot(2).
            Kot(0) = "<! $Da 97 $am $mon 83 $Kot 4 $no 1097083 ->" : Kot(1) = "<! 0 ->８０歳の女性。自宅で療養中。ＡＤＬはほぼ自立しているが、動作に時間がかかり、時々尿を漏らしてしまう。「トイレに行きたいが、廊下を汚してしまう」と言う。" : Kot(2) = "<! 0 ->指導で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 84. Da(3) is On, so the answer is "4".
        If mm = 1097084 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->液体酸素子容器" : Da(1) = "<! 2 Off ->膜型酸素濃縮器" : Da(2) = "<! 3 Off ->吸着型酸素濃縮器" : Da(3) = "<! 4 On ->携帯型酸素ボンベ"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 84 $Kot 4 $no 1097084 ->" : Kot(1) = "<! 0 ->在宅酸素療法中（１L/分２４時間）の１人暮らしの高齢者が散歩を希望している。" : Kot(2) = "<! 0 ->選択する機器で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 85. The answer is "2".
        If mm = 1097085 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->フィルターの交換は業者が行う。" : Da(1) = "<! 2 On ->アンビューバッグの使用方法を練習する。" : Da(2) = "<! 3 Off ->アラームが鳴ったら直ちに業者に連絡する。" : Da(3) = "<! 4 Off ->加温加湿器内の滅菌蒸留水は週１回交換する。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 85 $Kot 2 $no 1097085 ->" : Kot(1) = "<! 0 ->在宅人工呼吸療法の日常の管理で、療養者および家族への指導で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 86. Da(2) is On, so the answer is "3".
        If mm = 1097086 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->刺入部周囲の皮膚の観察は訪問看護師に限定する。" : Da(1) = "<! 2 Off ->使用済の針は市町村の分別ゴミに出す。" : Da(2) = "<! 3 On ->輸液バッグ交換時は手洗いをする。" : Da(3) = "<! 4 Off ->体温測定は隔日に行う。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 86 $Kot 3 $no 1097086 ->" : Kot(1) = "<! 0 ->在宅中心静脈栄養法（ＨＰＮ）が必要な療養者とその家族。" : Kot(2) = "<! 0 ->看護師の退院指導で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 87. The answer is "3".
        If mm = 1097087 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->混乱している時は積極的に励ます。" : Da(1) = "<! 2 Off ->予想される身体的変化は説明しない。" : Da(2) = "<! 3 On ->感情を表出することがよいと伝える。" : Da(3) = "<! 4 Off ->最後の別れには触れないようにする。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 87 $Kot 3 $no 1097087 ->" : Kot(1) = "<! 0 ->ターミナル期にある療養者の家族に対する予期的悲嘆への援助で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 88. Da(2) is On, so the answer is "3".
        If mm = 1097088 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->腰痛症" : Da(1) = "<! 2 Off ->高脂血症" : Da(2) = "<! 3 On ->高血圧症" : Da(3) = "<! 4 Off ->胃・十二指腸潰瘍"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 88 $Kot 3 $no 1097088 ->" : Kot(1) = "<! 0 ->我が国の平成１６年（２００４年）の４５～５４歳の通院者率が最も高いのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 89. The answer is "4".
        If mm = 1097089 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->喫　煙" : Da(1) = "<! 2 Off ->糖尿病" : Da(2) = "<! 3 Off ->高脂血症" : Da(3) = "<! 4 On ->骨粗鬆症"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 89 $Kot 4 $no 1097089 ->" : Kot(1) = "<! 0 ->心筋梗塞の危険因子となりにくいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 90. Da(2) is On, so the answer is "3".
        If mm = 1097090 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->一連続作業時間は２時間を超えないようにする。" : Da(1) = "<! 2 Off ->作業と作業の間には５分間の作業休止を設ける。" : Da(2) = "<! 3 On ->ディスプレイとは４０cm以上の視距離が必要である。" : Da(3) = "<! 4 Off ->背もたれのない作業用椅子で背筋を伸ばす姿勢がよい。"
            If com = 3 Then GoTo L0
            ' Latin text in a question line is never searched for markers, because the answer scan
            ' reads only the Da slots.
            Kot(0) = "<! $Da 97 $am $mon 90 $Kot 3 $no 1097090 ->" : Kot(1) = "<! 0 ->ＶＤＴ（VisualDisplayTerminals）機器の作業で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 91. The answer is "2".
        If mm = 1097091 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->就　職" : Da(1) = "<! 2 On ->交通事故" : Da(2) = "<! 3 Off ->定年退職" : Da(3) = "<! 4 Off ->子どもの結婚"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 91 $Kot 2 $no 1097091 ->" : Kot(1) = "<! 0 ->状況的危機はどれか。"
            GoTo L0
        End If


        ' Session 1, question 92. Da(1) is On, so the answer is "2".
        If mm = 1097092 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->疼痛の緩和" : Da(1) = "<! 2 On ->気道の確保" : Da(2) = "<! 3 Off ->熱傷部位の局所療法" : Da(3) = "<! 4 Off ->精神的ショックの緩和"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 92 $Kot 2 $no 1097092 ->" : Kot(1) = "<! 0 ->顔面に広範囲のIII度熱傷を負った患者が搬送された。" : Kot(2) = "<! 0 ->最も優先する処置はどれか。"
            GoTo L0
        End If


        ' Session 1, question 93. The answer is "1".
        If mm = 1097093 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->離床数日後の発症が多い。" : Da(1) = "<! 2 Off ->発症しても死亡はまれである。" : Da(2) = "<! 3 Off ->高熱を伴って発症する。" : Da(3) = "<! 4 Off ->予防のための弾性ストッキングは手術直後から着用する。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 93 $Kot 1 $no 1097093 ->" : Kot(1) = "<! 0 ->手術後に発症する肺血栓塞栓症で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 94. Da(0) is On, so the answer is "1".
        If mm = 1097094 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->シスプラチン" : Da(1) = "<! 2 Off ->ブスルファン" : Da(2) = "<! 3 Off ->ブレオマイシン" : Da(3) = "<! 4 Off ->ビンクリスチン"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 94 $Kot 1 $no 1097094 ->" : Kot(1) = "<! 0 ->嘔気・嘔吐が強く出現する抗悪性腫瘍薬はどれか。"
            GoTo L0
        End If


        ' Session 1, question 95. The answer is "4".
        If mm = 1097095 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->障害の有無を比較しない社会にする。" : Da(1) = "<! 2 Off ->障害のある人が優遇された社会にする。" : Da(2) = "<! 3 Off ->障害のある人は障害のない人に頼らずに生活する。" : Da(3) = "<! 4 On ->障害の有無にかかわらず地域の中で共に生活する。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 95 $Kot 4 $no 1097095 ->" : Kot(1) = "<! 0 ->ノーマライゼーションの考え方で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 96. Da(0) is On, so the answer is "1".
        If mm = 1097096 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->潰瘍性大腸炎" : Da(1) = "<! 2 Off ->慢性骨髄性白血病" : Da(2) = "<! 3 Off ->ヒルシュスプルング病" : Da(3) = "<! 4 Off ->重症急性呼吸器症候群（SARS）"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 96 $Kot 1 $no 1097096 ->" : Kot(1) = "<! 0 ->特定疾患治療研究事業の対象疾患はどれか。"
            GoTo L0
        End If


        ' Session 1, question 97 (1097097). Here the question number and the fixed 97 part of mm
        ' happen to show the same digits. The answer is "2".
        If mm = 1097097 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->冷蔵保存する。" : Da(1) = "<! 2 On ->毎回貼付部位を変える。" : Da(2) = "<! 3 Off ->用量調節が容易である。" : Da(3) = "<! 4 Off ->頓用でも使用が可能である。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 97 $Kot 2 $no 1097097 ->" : Kot(1) = "<! 0 ->がん（性）疼痛に対するフェンタニルパッチについて適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 98. Da(2) is On, so the answer is "3".
        If mm = 1097098 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->喘　息" : Da(1) = "<! 2 Off ->肺気腫" : Da(2) = "<! 3 On ->肺線維症" : Da(3) = "<! 4 Off ->慢性気管支炎"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 98 $Kot 3 $no 1097098 ->" : Kot(1) = "<! 0 ->拘束性換気障害を起こす疾患はどれか。"
            GoTo L0
        End If


        ' Session 1, question 99. The answer is "2".
        If mm = 1097099 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->「普段どおり入浴できます」" : Da(1) = "<! 2 On ->「性生活の制限はありません」" : Da(2) = "<! 3 Off ->「胸部に１２個電極を貼ります」" : Da(3) = "<! 4 Off ->「皮膚に違和感があれば電極を貼り替えてください」"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 99 $Kot 2 $no 1097099 ->" : Kot(1) = "<! 0 ->ホルター心電図検査の説明で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 100. $mon reaches three digits here, while mm stays at seven digits:
        ' 1,097,000 + 100 = 1097100. The answer is "2".
        If mm = 1097100 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->総頸動脈" : Da(1) = "<! 2 On ->橈骨動脈" : Da(2) = "<! 3 Off ->尺骨動脈" : Da(3) = "<! 4 Off ->鎖骨下動脈"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 100 $Kot 2 $no 1097100 ->" : Kot(1) = "<! 0 ->冠状動脈造影検査で穿刺に最も多く用いるのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 101. Da(2) is On, so the answer is "3".
        If mm = 1097101 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->心電図" : Da(1) = "<! 2 Off ->胸部ＣＴ" : Da(2) = "<! 3 On ->胸部エックス線撮影" : Da(3) = "<! 4 Off ->上部消化管内視鏡検査"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 101 $Kot 3 $no 1097101 ->" : Kot(1) = "<! 0 ->胃全摘術を予定している患者に、中心静脈カテーテルを挿入した直後から呼吸困難が出現した。" : Kot(2) = "<! 0 ->最も優先される検査はどれか。"
            GoTo L0
        End If


        ' Session 1, question 102. The answer is "3".
        If mm = 1097102 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->検査２日前から食物残渣の少ない食事を摂取する。" : Da(1) = "<! 2 Off ->検査前日の夕食後から絶飲食とする。" : Da(2) = "<! 3 On ->検査当日に経口腸管洗浄薬を服用する。" : Da(3) = "<! 4 Off ->検査直前に肛門周囲の局所麻酔をする。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 102 $Kot 3 $no 1097102 ->" : Kot(1) = "<! 0 ->大腸内視鏡検査で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 103. Da(3) is On, so the answer is "4".
        If mm = 1097103 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->蛋白質の摂取量に制限はない。" : Da(1) = "<! 2 Off ->糖質によるエネルギー量は全体の４０％以下とする。" : Da(2) = "<! 3 Off ->脂質によるエネルギー量は全体の１５％未満とする。" : Da(3) = "<! 4 On ->摂取エネルギー量（kcal）＝標準体重（kg）×２５（kcal）である。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 103 $Kot 4 $no 1097103 ->" : Kot(1) = "<! 0 ->成人の２型糖尿病患者。身長１６０cm、体重６７.０kg。BMI２６.２。事務職をしている。" : Kot(2) = "<! 0 ->１日の栄養摂取で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 104. The answer is "4".
        If mm = 1097104 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->胃　管──栄養補給" : Da(1) = "<! 2 Off ->硬膜外チューブ──髄圧測定" : Da(2) = "<! 3 Off ->腹腔内ドレーン──腹腔内洗浄" : Da(3) = "<! 4 On ->中心静脈カテーテル──中心静脈圧測定"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 104 $Kot 4 $no 1097104 ->" : Kot(1) = "<! 0 ->膵臓癌で膵頭十二指腸切除術後１日に挿入されているチューブとその目的の組合せで正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 105. Da(3) is On, so the answer is "4".
        If mm = 1097105 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->「手指は数日しびれます」" : Da(1) = "<! 2 Off ->「今日は声を出さないでください」" : Da(2) = "<! 3 Off ->「ネックカラーで首を固定して歩きます」" : Da(3) = "<! 4 On ->「むせないようにゆっくり食べてください」"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 105 $Kot 4 $no 1097105 ->" : Kot(1) = "<! 0 ->甲状腺右葉切除術後１日目の患者への説明で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 106. The answer is "3".
        If mm = 1097106 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->入浴はできない。" : Da(1) = "<! 2 Off ->スポーツは制限なく行える。" : Da(2) = "<! 3 On ->低エネルギー食にする必要がある。" : Da(3) = "<! 4 Off ->バッグ交換は通気のよい場所で行う。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 106 $Kot 3 $no 1097106 ->" : Kot(1) = "<! 0 ->連続携行式腹膜透析法（ＣＡＰＤ）で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 107. Da(3) is On, so the answer is "4".
        If mm = 1097107 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->真珠腫" : Da(1) = "<! 2 Off ->粘液水腫" : Da(2) = "<! 3 Off ->はばたき振戦" : Da(3) = "<! 4 On ->口腔内アフタ性潰瘍"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 107 $Kot 4 $no 1097107 ->" : Kot(1) = "<! 0 ->ベーチェット病にみられる症状はどれか。"
            GoTo L0
        End If


        ' Session 1, question 108. The answer is "4".
        If mm = 1097108 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->痛　覚" : Da(1) = "<! 2 Off ->振動感覚" : Da(2) = "<! 3 Off ->温度感覚" : Da(3) = "<! 4 On ->平衡感覚"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 108 $Kot 4 $no 1097108 ->" : Kot(1) = "<! 0 ->小脳機能のフィジカルアセスメントで把握するのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 109. Da(3) is On, so the answer is "4".
        If mm = 1097109 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->頭部ＣＴで多数の梗塞巣を認める。" : Da(1) = "<! 2 Off ->発症年齢が遅いほど知的機能低下が著しい。" : Da(2) = "<! 3 Off ->長期記憶よりも短期記憶の方が長く保たれる。" : Da(3) = "<! 4 On ->４０歳未満の発症を若年性アルツハイマー病という。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 109 $Kot 4 $no 1097109 ->" : Kot(1) = "<! 0 ->アルツハイマー病で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 110. The picture choices load am110_0 to am110_3 from the same
        ' folder under the current directory as the other picture questions.
        If mm = 1097110 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            ' These are picture choices, with the third one marked On. The answer returned for com
            ' = 3 is "3".
            Da(0) = "<! 1 Off $zu -><IMG SRC=@$oi\097\097am110_0.jpg@ align=@center@ >" : Da(1) = "<! 2 Off $zu -><IMG SRC=@$oi\097\097am110_1.jpg@ align=@center@ >" : Da(2) = "<! 3 On $zu -><IMG SRC=@$oi\097\097am110_2.jpg@ align=@center@ >" : Da(3) = "<! 4 Off $zu -><IMG SRC=@$oi\097\097am110_3.jpg@ align=@center@ >"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 110 $Kot 3 $no 1097110 ->" : Kot(1) = "<! 0 ->ミエログラフィ終了後の体位で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 111. Da(1) is On, so the answer is "2".
        If mm = 1097111 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->悪性貧血" : Da(1) = "<! 2 On ->排尿障害" : Da(2) = "<! 3 Off ->アカラシア" : Da(3) = "<! 4 Off ->ダンピング症候群"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 111 $Kot 2 $no 1097111 ->" : Kot(1) = "<! 0 ->Ｓ状結腸切除術後に最も起こりやすいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 112. The answer is "3".
        If mm = 1097112 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->あらかじめ外陰部を剃毛する。" : Da(1) = "<! 2 Off ->膀胱に尿をためて検査する。" : Da(2) = "<! 3 On ->砕石位で行う。" : Da(3) = "<! 4 Off ->腰椎麻酔下で行う。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 112 $Kot 3 $no 1097112 ->" : Kot(1) = "<! 0 ->ダグラス窩穿刺で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 113. Da(0) is On, so the answer is "1".
        If mm = 1097113 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->浮　腫" : Da(1) = "<! 2 Off ->瘢痕化" : Da(2) = "<! 3 Off ->縫合不全" : Da(3) = "<! 4 Off ->逆流性食道炎"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 113 $Kot 1 $no 1097113 ->" : Kot(1) = "<! 0 ->食道癌術後１０日の患者。三分粥食が開始されたが、嚥下時のつかえ感を訴え、未消化の食物を嘔吐した。" : Kot(2) = "<! 0 ->手術部位に生じている状態で最も考えられるのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 114. The answer is "3".
        If mm = 1097114 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->吸入前に最後まで息を吐き出してから吸い込む。" : Da(1) = "<! 2 Off ->吸入した実感があるまで数回噴霧する。" : Da(2) = "<! 3 On ->吸入後はうがいをする。" : Da(3) = "<! 4 Off ->発作が起こりそうな時に使用する。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 114 $Kot 3 $no 1097114 ->" : Kot(1) = "<! 0 ->喘息のため吸入用ステロイド薬を使用する患者への説明で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 115. Da(2) is On, so the answer is "3".
        If mm = 1097115 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->膝の屈伸運動を促す。" : Da(1) = "<! 2 Off ->穿刺部位の圧迫を除去する。" : Da(2) = "<! 3 On ->腰部にバスタオルを入れる。" : Da(3) = "<! 4 Off ->ゆっくり側臥位になるよう促す。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 115 $Kot 3 $no 1097115 ->" : Kot(1) = "<! 0 ->急性心筋梗塞で、緊急に左大腿動脈から経皮的冠状動脈内血栓溶解療法（ＰＴＣＲ）を受けた患者が、２時間後に「あおむけに寝ているから腰が痛い」と訴えた。穿刺部位からの出血はなく、バイタルサインは安定している。" : Kot(2) = "<! 0 ->この時の対応で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 116. The answer is "4".
        If mm = 1097116 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->投与量は体表面積によって算出される。" : Da(1) = "<! 2 Off ->ＩＣＧ静脈内注射前と２時間後の２回採血する。" : Da(2) = "<! 3 Off ->採血と採血の間に５００ml飲水する。" : Da(3) = "<! 4 On ->ＩＣＧを静脈内注射した反対側の静脈から採血する。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 116 $Kot 4 $no 1097116 ->" : Kot(1) = "<! 0 ->ＩＣＧ検査（indocyaninegreentest）の方法で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 117. Da(0) is On, so the answer is "1".
        If mm = 1097117 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->鎮痛薬を使用する。" : Da(1) = "<! 2 Off ->持続膀胱洗浄の速度を速める。" : Da(2) = "<! 3 Off ->膀胱留置カテーテルを抜去する。" : Da(3) = "<! 4 Off ->細い膀胱留置カテーテルに入れ替える。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 117 $Kot 1 $no 1097117 ->" : Kot(1) = "<! 0 ->経尿道的前立腺切除術後１日の患者。尿流出は順調であるにも関わらず「尿が出ない」と膀胱留置カテーテルの違和感を強く訴えた。" : Kot(2) = "<! 0 ->対応で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 118. The answer is "2".
        If mm = 1097118 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->落陽現象" : Da(1) = "<! 2 On ->体重３,２００ｇ" : Da(2) = "<! 3 Off ->大泉門の閉鎖" : Da(3) = "<! 4 Off ->シーソー呼吸"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 118 $Kot 2 $no 1097118 ->" : Kot(1) = "<! 0 ->出生体重３,５００ｇの正期産児。" : Kot(2) = "<! 0 ->生後４日目の状態で正常なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 119. Da(1) is On, so the answer is "2".
        If mm = 1097119 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->面会の制限" : Da(1) = "<! 2 On ->手洗いの徹底" : Da(2) = "<! 3 Off ->ガウンの着用" : Da(3) = "<! 4 Off ->リネンの滅菌"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 119 $Kot 2 $no 1097119 ->" : Kot(1) = "<! 0 ->新生児病棟における感染予防で最も重要なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 120. The answer is "2".
        If mm = 1097120 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->液　状" : Da(1) = "<! 2 On ->ドロドロ状" : Da(2) = "<! 3 Off ->舌でつぶせる硬さ" : Da(3) = "<! 4 Off ->歯ぐきでつぶせる硬さ"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 120 $Kot 2 $no 1097120 ->" : Kot(1) = "<! 0 ->離乳開始時の調理形態で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 121. Da(1) is On, so the answer is "2".
        If mm = 1097121 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->新生児のレム睡眠は全睡眠の２５％を占める。" : Da(1) = "<! 2 On ->乳児の睡眠は多相性である。" : Da(2) = "<! 3 Off ->成長に伴いノンレム睡眠が減少する。" : Da(3) = "<! 4 Off ->３歳ころには成人と同じ睡眠型になる。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 121 $Kot 2 $no 1097121 ->" : Kot(1) = "<! 0 ->小児の睡眠で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 122. The answer is "1".
        If mm = 1097122 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->肥　満" : Da(1) = "<! 2 Off ->肥満傾向" : Da(2) = "<! 3 Off ->標　準" : Da(3) = "<! 4 Off ->やせすぎ"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 122 $Kot 1 $no 1097122 ->" : Kot(1) = "<! 0 ->身長１００cm、体重２８kgの幼児。" : Kot(2) = "<! 0 ->身体発育の評価はどれか。"
            GoTo L0
        End If


        ' Session 1, question 123. Da(2) is On, so the answer is "3".
        If mm = 1097123 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->他者の視点から物事をとらえる。" : Da(1) = "<! 2 Off ->感覚運動機能を介して病気をとらえる。" : Da(2) = "<! 3 On ->病気を自分の行為の罰であるととらえる。" : Da(3) = "<! 4 Off ->病気と治療との関連性や意義を了解できる。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 123 $Kot 3 $no 1097123 ->" : Kot(1) = "<! 0 ->幼児期後期における病気の理解や受容で最も特徴的なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 124. The answer is "2".
        If mm = 1097124 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->罨　法" : Da(1) = "<! 2 On ->自律訓練" : Da(2) = "<! 3 Off ->スキンシップ" : Da(3) = "<! 4 Off ->絵本の読み聞かせ"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 124 $Kot 2 $no 1097124 ->" : Kot(1) = "<! 0 ->痛みのある幼児への援助で適切でないのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 125. Da(0) is On, so the answer is "1".
        If mm = 1097125 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->主体的に検査に臨める。" : Da(1) = "<! 2 Off ->１回で採血が終了する。" : Da(2) = "<! 3 Off ->泣かないで検査を受ける。" : Da(3) = "<! 4 Off ->医療者を嫌いにならない。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 125 $Kot 1 $no 1097125 ->" : Kot(1) = "<! 0 ->初めて採血を体験する４歳児。" : Kot(2) = "<! 0 ->看護師が児に検査の説明をする効果で最も期待できるのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 126. The answer is "2".
        If mm = 1097126 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->他の公的扶助は受けられない。" : Da(1) = "<! 2 On ->入院通院とも公費で負担される。" : Da(2) = "<! 3 Off ->保護者家族から一律の費用が徴収される。" : Da(3) = "<! 4 Off ->継続申請は１８歳未満が公費負担の対象である。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 126 $Kot 2 $no 1097126 ->" : Kot(1) = "<! 0 ->小児慢性特定疾患治療研究事業で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 127. Da(2) is On, so the answer is "3".
        If mm = 1097127 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->母親の支えになるよう伝える。" : Da(1) = "<! 2 Off ->患児に会わせないよう配慮する。" : Da(2) = "<! 3 On ->姉が気持ちを表現することを助ける。" : Da(3) = "<! 4 Off ->両親に姉の前で動揺しないよう伝える。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 127 $Kot 3 $no 1097127 ->" : Kot(1) = "<! 0 ->病院で患児の死を看取る１０歳の姉への対応で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 128. The answer is "4".
        If mm = 1097128 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->卵円孔開存症" : Da(1) = "<! 2 Off ->心房中隔欠損症" : Da(2) = "<! 3 Off ->心室中隔欠損症" : Da(3) = "<! 4 On ->ファロー四徴症"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 128 $Kot 4 $no 1097128 ->" : Kot(1) = "<! 0 ->出生時体重３,０５０ｇの正期産児。" : Kot(2) = "<! 0 ->新生児期に最もチアノーゼを生じやすい先天性心疾患はどれか。"
            GoTo L0
        End If


        ' Session 1, question 129. Da(0) is On, so the answer is "1".
        If mm = 1097129 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->仕事と家庭の両立支援と働き方の見直し" : Da(1) = "<! 2 Off ->妊娠出産に関する安全性と快適さの確保" : Da(2) = "<! 3 Off ->思春期の保健対策の強化と健康教育の推進" : Da(3) = "<! 4 Off ->小児医療水準を維持向上させるための環境整備"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 129 $Kot 1 $no 1097129 ->" : Kot(1) = "<! 0 ->平成１６年（２００４年）に策定された「子ども子育て応援プラン」の重点課題はどれか。"
            GoTo L0
        End If


        ' Session 1, question 130. The answer is "1".
        If mm = 1097130 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->労働基準法" : Da(1) = "<! 2 Off ->母子保健法" : Da(2) = "<! 3 Off ->母体保護法" : Da(3) = "<! 4 Off ->男女共同参画社会基本法"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 130 $Kot 1 $no 1097130 ->" : Kot(1) = "<! 0 ->産前産後の休業を保障しているのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 131. Da(1) is On, so the answer is "2".
        If mm = 1097131 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->オキシトシン" : Da(1) = "<! 2 On ->エストロゲン" : Da(2) = "<! 3 Off ->アンドロゲン" : Da(3) = "<! 4 Off ->成長ホルモン"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 131 $Kot 2 $no 1097131 ->" : Kot(1) = "<! 0 ->女性の第二次性徴に最も関与するホルモンはどれか。"
            GoTo L0
        End If


        ' Session 1, question 132. The answer is "4".
        If mm = 1097132 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->プロゲステロン" : Da(1) = "<! 2 Off ->エストリオール（Ｅ３）" : Da(2) = "<! 3 Off ->ｈＰＬ（ヒト胎盤性ラクトーゲン）" : Da(3) = "<! 4 On ->ｈＣＧ（ヒト絨毛性ゴナドトロピン）"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 132 $Kot 4 $no 1097132 ->" : Kot(1) = "<! 0 ->妊娠中の内分泌系の変化で妊娠初期に急増し、以降漸減するのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 133. Da(0) is On, so the answer is "1".
        If mm = 1097133 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->殿　部" : Da(1) = "<! 2 Off ->頭　部" : Da(2) = "<! 3 Off ->児　背" : Da(3) = "<! 4 Off ->四　肢"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 133 $Kot 1 $no 1097133 ->" : Kot(1) = "<! 0 ->レオポルド触診法で第１頭位である。" : Kot(2) = "<! 0 ->第１段法で触診できる胎児部位はどれか。"
            GoTo L0
        End If


        ' Session 1, question 134. The answer is "3".
        If mm = 1097134 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->腹部温罨法を勧める。" : Da(1) = "<! 2 Off ->腹部のマッサージを勧める。" : Da(2) = "<! 3 On ->食物繊維の多い食品の摂取を勧める。" : Da(3) = "<! 4 Off ->脂肪を多く含む食品の摂取を勧める。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 134 $Kot 3 $no 1097134 ->" : Kot(1) = "<! 0 ->妊娠３２週の妊婦。「最近便秘がひどくなってきました」と言う。" : Kot(2) = "<! 0 ->保健指導で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 135. Da(3) is On, so the answer is "4".
        If mm = 1097135 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->飲食を控える。" : Da(1) = "<! 2 Off ->努責を勧める。" : Da(2) = "<! 3 Off ->分娩室に移送する。" : Da(3) = "<! 4 On ->シャワー浴を勧める。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 135 $Kot 4 $no 1097135 ->" : Kot(1) = "<! 0 ->２５歳の初産婦。分娩第１期、未破水。子宮口４cm開大。陣痛の発作３０秒、間欠５分で産痛を訴えている。" : Kot(2) = "<! 0 ->この産婦への援助で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 136. The answer is "3".
        If mm = 1097136 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->後陣痛がある。" : Da(1) = "<! 2 Off ->赤色悪露がみられる。" : Da(2) = "<! 3 On ->子宮底の高さが臍と恥骨の中央である。" : Da(3) = "<! 4 Off ->子宮の硬さがゴムまり状である。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 136 $Kot 3 $no 1097136 ->" : Kot(1) = "<! 0 ->正常分娩をした初産婦。産褥５日の子宮復古状態で正常なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 137. Da(1) is On, so the answer is "2".
        If mm = 1097137 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->母児同室を中止することを提案する。" : Da(1) = "<! 2 On ->睡眠休息が十分とれているかを確認する。" : Da(2) = "<! 3 Off ->児の世話について再指導を受けることを勧める。" : Da(3) = "<! 4 Off ->児のおむつ交換は看護師が行うことを提案する。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 137 $Kot 2 $no 1097137 ->" : Kot(1) = "<! 0 ->産褥３日の初産婦。分娩直後から母児同室を行っている。「おむつの交換など赤ちゃんの世話にかかりきりで、ゆっくりできる時間がありません」と言う。" : Kot(2) = "<! 0 ->対応で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 138. The answer is "1".
        If mm = 1097138 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->検体は血液である。" : Da(1) = "<! 2 Off ->日齢２日に検査する。" : Da(2) = "<! 3 Off ->検体は毛細管で提出する。" : Da(3) = "<! 4 Off ->生理的黄疸が著明な時期を避ける。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 138 $Kot 1 $no 1097138 ->" : Kot(1) = "<! 0 ->新生児の先天性代謝異常マススクリーニングで適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 139. Da(0) is On, so the answer is "1".
        If mm = 1097139 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->低血糖" : Da(1) = "<! 2 Off ->脳室内出血" : Da(2) = "<! 3 Off ->高カルシウム血症" : Da(3) = "<! 4 Off ->代謝性アシドーシス"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 139 $Kot 1 $no 1097139 ->" : Kot(1) = "<! 0 ->妊娠３７週で出生した新生児。身長４８cm、体重２,１００ｇ。アプガースコアは１分後８点、５分後９点であった。" : Kot(2) = "<! 0 ->出生後３時間ころに出現しやすいのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 140. The answer is "4".
        If mm = 1097140 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->自己実現" : Da(1) = "<! 2 Off ->意欲減退" : Da(2) = "<! 3 Off ->適応行動" : Da(3) = "<! 4 On ->衝動行為"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 140 $Kot 4 $no 1097140 ->" : Kot(1) = "<! 0 ->境界型人格障害の患者が、病棟の他患者に過剰に干渉してトラブルを起こし、主治医からその傾向を指摘された。診察後、患者は感情的に不安定になっている。" : Kot(2) = "<! 0 ->今後の患者の行動で注意するのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 141. Da(1) is On, so the answer is "2".
        If mm = 1097141 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->退　行" : Da(1) = "<! 2 On ->陰性感情" : Da(2) = "<! 3 Off ->合理化" : Da(3) = "<! 4 Off ->反動形成"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 141 $Kot 2 $no 1097141 ->" : Kot(1) = "<! 0 ->医療者に対して強い怒りを頻回にぶつける患者に対して、医療者が感じることがあるのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 142. The answer is "3".
        If mm = 1097142 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->運動能力" : Da(1) = "<! 2 Off ->言語機能" : Da(2) = "<! 3 On ->社会参加" : Da(3) = "<! 4 Off ->余暇活動"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 142 $Kot 3 $no 1097142 ->" : Kot(1) = "<! 0 ->精神障害を伴わない思春期のひきこもりで最も障害されるのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 143. Da(2) is On, so the answer is "3".
        If mm = 1097143 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->便　秘" : Da(1) = "<! 2 Off ->強い怒り" : Da(2) = "<! 3 On ->強い予期不安" : Da(3) = "<! 4 Off ->間代性けいれん"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 143 $Kot 3 $no 1097143 ->" : Kot(1) = "<! 0 ->パニック発作でみられるのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 144. The answer is "2".
        If mm = 1097144 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->作為体験" : Da(1) = "<! 2 On ->感情鈍麻" : Da(2) = "<! 3 Off ->滅裂思考" : Da(3) = "<! 4 Off ->被害妄想"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 144 $Kot 2 $no 1097144 ->" : Kot(1) = "<! 0 ->統合失調症の陰性症状はどれか。"
            GoTo L0
        End If


        ' Session 1, question 145. Da(0) is On, so the answer is "1".
        If mm = 1097145 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->「眠れなくてつらいですね」" : Da(1) = "<! 2 Off ->「さっきまで寝ていましたよ」" : Da(2) = "<! 3 Off ->「追加の睡眠薬を飲んで寝ましょう」" : Da(3) = "<! 4 Off ->「部屋に戻って横になってください」"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 145 $Kot 1 $no 1097145 ->" : Kot(1) = "<! 0 ->就寝前の睡眠薬を服用しても「何度も目が覚めて寝つけない」と、夜間訴える患者への最初の対応で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 146. The answer is "4".
        If mm = 1097146 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->確認行為を減らすよう促す。" : Da(1) = "<! 2 Off ->入口のドアから離れるよう病室へ誘導する。" : Da(2) = "<! 3 Off ->閉鎖病棟では、いつも鍵はかかっていると説明する。" : Da(3) = "<! 4 On ->趣味やゲームを楽しめる時間を作りリラックスできるようにする。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 146 $Kot 4 $no 1097146 ->" : Kot(1) = "<! 0 ->病棟入口の鍵がかかっているかを１０分ごとに確認する行為を繰り返している患者への対応で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 147. Da(0) is On, so the answer is "1".
        If mm = 1097147 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->「そんなに怒らないでください」" : Da(1) = "<! 2 Off ->「何を食べることになっていましたか」" : Da(2) = "<! 3 Off ->「おやつの時間には、いらしてましたよ」" : Da(3) = "<! 4 Off ->「言いにきてくださってありがとうございます」"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 147 $Kot 1 $no 1097147 ->" : Kot(1) = "<! 0 ->６５歳の男性。脳炎後に些細なことで興奮するようになって入院した。翌日、午後のおやつを食べた直後に、患者は「おやつはどうしたんだ。俺のだけ隠しているだろう」と強い口調で言った。" : Kot(2) = "<! 0 ->対応で誤っているのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 148. The answer is "1".
        If mm = 1097148 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->精神障害者の福祉" : Da(1) = "<! 2 Off ->通院医療費の公費負担" : Da(2) = "<! 3 Off ->社会復帰施設の法制化" : Da(3) = "<! 4 Off ->患者の意思に基づいた入院形態"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 148 $Kot 1 $no 1097148 ->" : Kot(1) = "<! 0 ->「精神保健及び精神障害者福祉に関する法律」の平成７年（１９９５年）改正で充実が図られたのはどれか。"
            GoTo L0
        End If


        ' Session 1, question 149. Da(2) is On, so the answer is "3".
        If mm = 1097149 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->恐　喝" : Da(1) = "<! 2 Off ->窃　盗" : Da(2) = "<! 3 On ->殺　人" : Da(3) = "<! 4 Off ->失　火"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 149 $Kot 3 $no 1097149 ->" : Kot(1) = "<! 0 ->「心神喪失等の状態で重大な他害行為を行った者の医療及び観察等に関する法律」に定められている重大な他害行為はどれか。"
            GoTo L0
        End If


        ' Session 1, question 150, the last session-1 block. Da(2) is On, so the answer is "3".
        ' Numbering then continues at 2097001.
        If mm = 1097150 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->自炊しているかを患者に確認する。" : Da(1) = "<! 2 Off ->緊急に入院治療が必要であることを説明する。" : Da(2) = "<! 3 On ->起床から就寝までの飲料の摂取内容と量とを確認する。" : Da(3) = "<! 4 Off ->飲料がコントロールできなければ単身生活の継続は困難だと伝える。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $am $mon 150 $Kot 3 $no 1097150 ->" : Kot(1) = "<! 0 ->４０歳の男性。統合失調症。身長１６５cm。単身のアパート生活で訪問看護を受けている。この１か月、体重が次第に増加して７２kgから７８kgになった。炭酸飲料を多く摂取していると言う。" : Kot(2) = "<! 0 ->訪問時の対応で最も適切なのはどれか。"
            GoTo L0
        End If


        ' This is the first session-2 block. 2097001 means session 2, question 1, and the header
        ' switches to "$pm". The category string is the same one used by session-1 questions 31 to
        ' 150, and it stays that way up to 2097030.
        If mm = 2097001 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            ' The On marker in Da(3) gives the answer "4" for 2097001.
            Da(0) = "<! 1 Off ->血圧の低下" : Da(1) = "<! 2 Off ->血糖値の低下" : Da(2) = "<! 3 Off ->腎機能の低下" : Da(3) = "<! 4 On ->動脈血酸素分圧の低下"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 1 $Kot 4 $no 2097001 ->" : Kot(1) = "<! 0 ->エリスロポエチンの産生が高まるのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 2: 2,000,000 + 97,000 + 2 = 2097002. Da(1) is On, so the answer is
        ' "2".
        If mm = 2097002 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->皮膚表面──アルカリ性の皮脂" : Da(1) = "<! 2 On ->気　道──線毛上皮細胞" : Da(2) = "<! 3 Off ->腸管内──デーデルライン桿菌" : Da(3) = "<! 4 Off ->尿　路──リゾチーム"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 2 $Kot 2 $no 2097002 ->" : Kot(1) = "<! 0 ->皮膚・粘膜と防御機構の組合せで正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 3. The answer is "4".
        If mm = 2097003 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->好中球" : Da(1) = "<! 2 Off ->好酸球" : Da(2) = "<! 3 Off ->肥満細胞" : Da(3) = "<! 4 On ->メモリー（記憶）Ｔ細胞"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 3 $Kot 4 $no 2097003 ->" : Kot(1) = "<! 0 ->ウイルス感染後の長期の獲得免疫に関わるのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 4. Da(2) is On, so the answer is "3".
        If mm = 2097004 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->ヒス束" : Da(1) = "<! 2 Off ->房室結節" : Da(2) = "<! 3 On ->洞房結節" : Da(3) = "<! 4 Off ->プルキンエ線維"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 4 $Kot 3 $no 2097004 ->" : Kot(1) = "<! 0 ->正常心拍の歩調とり（ペースメーカー）はどれか。"
            GoTo L0
        End If


        ' Session 2, question 5. The answer is "2".
        If mm = 2097005 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->骨格筋の収縮は動脈の血流を助けている。" : Da(1) = "<! 2 On ->内膜、中膜および外膜のうち中膜が最も厚い。" : Da(2) = "<! 3 Off ->逆流を防ぐ弁が備わっている。" : Da(3) = "<! 4 Off ->大動脈は弾性線維が乏しい。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 5 $Kot 2 $no 2097005 ->" : Kot(1) = "<! 0 ->動脈で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 6. Da(1) is On, so the answer is "2".
        If mm = 2097006 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->小脳に連なる。" : Da(1) = "<! 2 On ->脊柱管内にある。" : Da(2) = "<! 3 Off ->２層の膜で保護されている。" : Da(3) = "<! 4 Off ->第１０胸椎の高さで終わる。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 6 $Kot 2 $no 2097006 ->" : Kot(1) = "<! 0 ->脊髄で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 7. The answer is "4".
        If mm = 2097007 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->橈骨神経──母指の屈曲" : Da(1) = "<! 2 Off ->尺骨神経──手関節の背屈" : Da(2) = "<! 3 Off ->坐骨神経──大腿の伸展" : Da(3) = "<! 4 On ->腓骨神経──足の背屈"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 7 $Kot 4 $no 2097007 ->" : Kot(1) = "<! 0 ->末梢神経とその作用の組合せで正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 8. Da(1) is On, so the answer is "2".
        If mm = 2097008 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->両眼球の外転" : Da(1) = "<! 2 On ->瞳孔の収縮" : Da(2) = "<! 3 Off ->水晶体の厚さの減少" : Da(3) = "<! 4 Off ->眼圧の上昇"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 8 $Kot 2 $no 2097008 ->" : Kot(1) = "<! 0 ->近くの物を見るときの反応で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 9. The answer is "3".
        If mm = 2097009 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->血圧低下" : Da(1) = "<! 2 Off ->循環血漿量減少" : Da(2) = "<! 3 On ->血漿浸透圧低下" : Da(3) = "<! 4 Off ->血中カルシウム値低下"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 9 $Kot 3 $no 2097009 ->" : Kot(1) = "<! 0 ->抗利尿ホルモン（ＡＤＨ）の分泌を抑制するのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 10. Da(1) is On, so the answer is "2".
        If mm = 2097010 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->抗炎症作用がある。" : Da(1) = "<! 2 On ->気管支を拡張する。" : Da(2) = "<! 3 Off ->血糖値を低下させる。" : Da(3) = "<! 4 Off ->血中カリウム値を低下させる。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 10 $Kot 2 $no 2097010 ->" : Kot(1) = "<! 0 ->副腎髄質ホルモンの作用で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 11. The answer is "1".
        If mm = 2097011 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->横隔膜は吸気時に収縮する。" : Da(1) = "<! 2 Off ->睡眠時の呼吸は随意運動である。" : Da(2) = "<! 3 Off ->最大呼気時の機能的残気量は０になる。" : Da(3) = "<! 4 Off ->動脈血酸素分圧は肺胞内酸素分圧に等しい。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 11 $Kot 1 $no 2097011 ->" : Kot(1) = "<! 0 ->呼吸で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 12. Da(0) is On, so the answer is "1".
        If mm = 2097012 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->唾液にはムチンが含まれている。" : Da(1) = "<! 2 Off ->咀嚼筋の不随意的収縮で行われる。" : Da(2) = "<! 3 Off ->舌の運動は三叉神経によって支配される。" : Da(3) = "<! 4 Off ->顎関節を形成するのは下顎骨と頬骨である。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 12 $Kot 1 $no 2097012 ->" : Kot(1) = "<! 0 ->咀嚼で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 13. The answer is "3".
        If mm = 2097013 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->横隔膜の挙上" : Da(1) = "<! 2 Off ->直腸内圧の低下" : Da(2) = "<! 3 On ->内肛門括約筋の弛緩" : Da(3) = "<! 4 Off ->外肛門括約筋の収縮"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 13 $Kot 3 $no 2097013 ->" : Kot(1) = "<! 0 ->排便のメカニズムで正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 14. Da(2) is On, so the answer is "3".
        If mm = 2097014 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->プロラクチン" : Da(1) = "<! 2 Off ->プロゲステロン" : Da(2) = "<! 3 On ->卵胞刺激ホルモン" : Da(3) = "<! 4 Off ->ヒト絨毛性ゴナドトロピン"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 14 $Kot 3 $no 2097014 ->" : Kot(1) = "<! 0 ->精子形成を促進するのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 15. The answer is "3".
        If mm = 2097015 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->財産所得" : Da(1) = "<! 2 Off ->稼動所得" : Da(2) = "<! 3 On ->公的年金・恩給" : Da(3) = "<! 4 Off ->仕送り・個人年金"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 15 $Kot 3 $no 2097015 ->" : Kot(1) = "<! 0 ->平成１７年（２００５年）国民生活基礎調査における高齢者世帯の所得構造で最も多いのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 16. Da(3) is On, so the answer is "4".
        If mm = 2097016 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->外来受療率は前期高齢者よりも低い。" : Da(1) = "<! 2 Off ->高齢者のうち８０歳以上をいう。" : Da(2) = "<! 3 Off ->通院者の傷病で最も多いのは骨粗鬆症である。" : Da(3) = "<! 4 On ->老年人口に占める割合は前期高齢者よりも少ない。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 16 $Kot 4 $no 2097016 ->" : Kot(1) = "<! 0 ->後期高齢者で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 17. The answer is "2".
        If mm = 2097017 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->視力低下によって触覚が敏感になりやすい。" : Da(1) = "<! 2 On ->筋肉量の低下によって脱水症を起こしやすい。" : Da(2) = "<! 3 Off ->大腸の吸収能力の低下によって下痢を起こしやすい。" : Da(3) = "<! 4 Off ->聴覚中枢の機能低下によって伝音性難聴を起こしやすい。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 17 $Kot 2 $no 2097017 ->" : Kot(1) = "<! 0 ->高齢者の身体機能の変化で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 18. Da(3) is On, so the answer is "4".
        If mm = 2097018 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->理解力" : Da(1) = "<! 2 Off ->判断力" : Da(2) = "<! 3 Off ->洞察力" : Da(3) = "<! 4 On ->記銘力"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 18 $Kot 4 $no 2097018 ->" : Kot(1) = "<! 0 ->老年期の精神機能で低下しやすいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 19. The answer is "2".
        If mm = 2097019 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->症状が定型的に出現する。" : Da(1) = "<! 2 On ->薬物副作用が発生しやすい。" : Da(2) = "<! 3 Off ->慢性化すると急激な変化は起こりにくい。" : Da(3) = "<! 4 Off ->環境の変化があっても症状の変化は起こりにくい。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 19 $Kot 2 $no 2097019 ->" : Kot(1) = "<! 0 ->高齢者の健康障害の特徴で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 20. Da(1) is On, so the answer is "2".
        If mm = 2097020 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->虐待が顕在化しやすい。" : Da(1) = "<! 2 On ->被虐待者には認知症高齢者が多い。" : Da(2) = "<! 3 Off ->介護者による介護拒否は虐待に含まれない。" : Da(3) = "<! 4 Off ->虐待する家族の７割が経済的に困窮している。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 20 $Kot 2 $no 2097020 ->" : Kot(1) = "<! 0 ->高齢者が受ける家庭内虐待で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 21. The answer is "4".
        If mm = 2097021 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->口　渇" : Da(1) = "<! 2 Off ->排尿困難" : Da(2) = "<! 3 Off ->食欲不振" : Da(3) = "<! 4 On ->転倒・転落"
            If com = 3 Then GoTo L0
            ' Two question lines are filled here, the case and then the question, so the page
            ' shows two indented lines before the list.
            Kot(0) = "<! $Da 97 $pm $mon 21 $Kot 4 $no 2097021 ->" : Kot(1) = "<! 0 ->７６歳の男性。検査入院したが不眠のため睡眠薬の内服を開始した。" : Kot(2) = "<! 0 ->最も注意すべき状態はどれか。"
            GoTo L0
        End If


        ' Session 2, question 22. Da(2) is On, so the answer is "3".
        If mm = 2097022 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->「膝に温湿布をしましょう」" : Da(1) = "<! 2 Off ->「積極的に膝を動かしましょう」" : Da(2) = "<! 3 On ->「痛みを我慢しないで早めに薬を飲みましょう」" : Da(3) = "<! 4 Off ->「痛みがとれるまで横になっていましょう」"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 22 $Kot 3 $no 2097022 ->" : Kot(1) = "<! 0 ->７０歳の女性。歩行時に膝関節の疼痛と熱感とが出現したため受診し、膝関節症と診断された。" : Kot(2) = "<! 0 ->疼痛緩和に対する外来看護師の指導で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 23. The answer is "1".
        If mm = 2097023 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->脱　水" : Da(1) = "<! 2 Off ->虫垂炎" : Da(2) = "<! 3 Off ->転換性障害" : Da(3) = "<! 4 Off ->頭蓋内圧亢進"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 23 $Kot 1 $no 2097023 ->" : Kot(1) = "<! 0 ->７２歳の女性。数日前から猛暑日が続き、蒸し暑い部屋で１日中扇風機をかけて過ごしていた。活気がなくなり、倦怠感が強く食欲が低下、会話も少なくなってきた。" : Kot(2) = "<! 0 ->最も考えられるのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 24. Da(3) is On, so the answer is "4".
        If mm = 2097024 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->排便反射の低下" : Da(1) = "<! 2 Off ->唾液分泌量の低下" : Da(2) = "<! 3 Off ->腸蠕動運動の低下" : Da(3) = "<! 4 On ->肛門括約筋の収縮力低下"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 24 $Kot 4 $no 2097024 ->" : Kot(1) = "<! 0 ->高齢者の便失禁の原因で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 25. The answer is "3".
        If mm = 2097025 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->「ベッドに浅く腰掛けてください」" : Da(1) = "<! 2 Off ->「顎を上げて座ってください」" : Da(2) = "<! 3 On ->「両足の裏をしっかり床につけてください」" : Da(3) = "<! 4 Off ->「３０分は座っていてください」"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 25 $Kot 3 $no 2097025 ->" : Kot(1) = "<! 0 ->長期臥床していた高齢者が端坐位訓練を病棟で開始することになった。" : Kot(2) = "<! 0 ->初回の訓練の説明で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 26. Da(3) is On, so the answer is "4".
        If mm = 2097026 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->「ここは病院ですよ」" : Da(1) = "<! 2 Off ->「部屋に戻って寝ましょう」" : Da(2) = "<! 3 Off ->「今日はここに泊まるのですよ」" : Da(3) = "<! 4 On ->「行きたいところがあるのですね」"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 26 $Kot 4 $no 2097026 ->" : Kot(1) = "<! 0 ->腹痛を訴えて入院した認知症高齢者。消灯後に自分の荷物を持ってナースステーションに来た。看護師に「出口はどこ」と聞いてくる。" : Kot(2) = "<! 0 ->対応で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 27. The answer is "1".
        If mm = 2097027 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->「他の病院からお薬をもらう時は医師に相談しましょう」" : Da(1) = "<! 2 Off ->「お薬を飲む方法と時間の管理は家族に任せましょう」" : Da(2) = "<! 3 Off ->「お薬は大切なので引き出しの奥にしまっておきましょう」" : Da(3) = "<! 4 Off ->「お薬を飲んだかどうかわからない時は気付いた時に飲みましょう」"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 27 $Kot 1 $no 2097027 ->" : Kot(1) = "<! 0 ->家族と同居し日常生活は自立している高齢者への服薬指導で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 28. Da(0) is On, so the answer is "1".
        If mm = 2097028 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->病棟内をともに歩き場所の確認をする。" : Da(1) = "<! 2 Off ->活動は必要最小限とし行動を制限する。" : Da(2) = "<! 3 Off ->寝衣や着替えは看護師が整理し収納する。" : Da(3) = "<! 4 Off ->預金通帳は患者と看護師で確認し病棟で預かる。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 28 $Kot 1 $no 2097028 ->" : Kot(1) = "<! 0 ->日常生活動作が自立している後期高齢者への入院当日の対応で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 29. The answer is "4".
        If mm = 2097029 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->施設を終生利用する者を入所対象とする。" : Da(1) = "<! 2 Off ->介護職員よりも看護職員の配置人数の割合が高い。" : Da(2) = "<! 3 Off ->理学療法士や作業療法士の配置は義務付けられていない。" : Da(3) = "<! 4 On ->生活援助とリハビリテーションを中心に行う。"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 29 $Kot 4 $no 2097029 ->" : Kot(1) = "<! 0 ->介護老人保健施設で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 30, the last block with this category. Da(1) is On, so the answer is
        ' "2".
        If mm = 2097030 Then
            St2 = "一般問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->近隣住民への活動状況の情報提供" : Da(1) = "<! 2 On ->職種間での目標の統一" : Da(2) = "<! 3 Off ->各職種の独自の行動" : Da(3) = "<! 4 Off ->年１回の活動評価"
            If com = 3 Then GoTo L0
            Kot(0) = "<! $Da 97 $pm $mon 30 $Kot 2 $no 2097030 ->" : Kot(1) = "<! 0 ->在宅療養中の高齢者支援として専門職チームが活動する時に最も重要なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 31 (2,097,000 + 31). Da(1) is On, so the answer is "2".
        If mm = 2097031 Then
            ' From here to 2097090, com = 2 returns this third category string.
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->食物は細かく刻む。" : Da(1) = "<! 2 On ->液体はとろみをつける。" : Da(2) = "<! 3 Off ->香辛料を用いる。" : Da(3) = "<! 4 Off ->一口量は多くする。"
            If com = 3 Then GoTo L0
            ' From 2097031 the category changes again, and the questions come in sets of three
            ' that share a case. Kot(1) is a fixed lead-in line and Kot(2) the case text. The case
            ' text is copied into each of 2097031, 2097032 and 2097033, so an edit to it must be
            ' made in all three.
            Kot(0) = "<! $Da 97 $pm $mon 31 $Kot 2 $no 2097031 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->７４歳の男性。７０歳の妻と２人暮らし。１か月前に脳梗塞を発症し入院した。右不全麻痺があるが病状が安定したため３日前に在宅療養となった。療養者は麻痺が受け入れられず、１人で食事を摂取する意欲が乏しく、退院後の食事はベッド上で坐位になり妻の介助で軟らかい物を経口摂取している。初回訪問時に妻から「食事に時間がかかって困ります」と訪問看護師に相談があった。食事の様子を観察すると、麻痺側の口腔内の食べ物は残りがちで、お茶はスプーンで摂取しているがむせることがある。" : Kot(3) = "<! 0 ->妻への食事介助の指導で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 32. Da(0) is On, so the answer is "1".
        If mm = 2097032 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->食前にアイスマッサージをする。" : Da(1) = "<! 2 Off ->食事時の体位は頸部を後屈する。" : Da(2) = "<! 3 Off ->食後に肩の運動を促す。" : Da(3) = "<! 4 Off ->食後に深呼吸を促す。"
            If com = 3 Then GoTo L0
            ' The second question of a set adds a follow-on line in Kot(3) and moves the question
            ' to Kot(4).
            Kot(0) = "<! $Da 97 $pm $mon 32 $Kot 1 $no 2097032 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->７４歳の男性。７０歳の妻と２人暮らし。１か月前に脳梗塞を発症し入院した。右不全麻痺があるが病状が安定したため３日前に在宅療養となった。療養者は麻痺が受け入れられず、１人で食事を摂取する意欲が乏しく、退院後の食事はベッド上で坐位になり妻の介助で軟らかい物を経口摂取している。初回訪問時に妻から「食事に時間がかかって困ります」と訪問看護師に相談があった。食事の様子を観察すると、麻痺側の口腔内の食べ物は残りがちで、お茶はスプーンで摂取しているがむせることがある。" : Kot(3) = "<! 0 ->嚥下障害の悪化を予防するために嚥下訓練を勧めた。" : Kot(4) = "<! 0 ->妻への指導で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 33, the last of the set that starts at 2097031. Da(1) is On, so the
        ' answer is "2".
        If mm = 2097033 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->従来使用していた箸を使う。" : Da(1) = "<! 2 On ->スプーンの握りを太くする。" : Da(2) = "<! 3 Off ->体の左側を枕などで固定する。" : Da(3) = "<! 4 Off ->オーバーベッドテーブルの高さは胸の位置にする。"
            If com = 3 Then GoTo L0
            ' Kot(1) to Kot(4) are filled, so the page gets four indented lines, each with a <BR>,
            ' ahead of the list.
            Kot(0) = "<! $Da 97 $pm $mon 33 $Kot 2 $no 2097033 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->７４歳の男性。７０歳の妻と２人暮らし。１か月前に脳梗塞を発症し入院した。右不全麻痺があるが病状が安定したため３日前に在宅療養となった。療養者は麻痺が受け入れられず、１人で食事を摂取する意欲が乏しく、退院後の食事はベッド上で坐位になり妻の介助で軟らかい物を経口摂取している。初回訪問時に妻から「食事に時間がかかって困ります」と訪問看護師に相談があった。食事の様子を観察すると、麻痺側の口腔内の食べ物は残りがちで、お茶はスプーンで摂取しているがむせることがある。" : Kot(3) = "<! 0 ->嚥下訓練を継続したことでむせることがなくなり、１人で食事を摂取することに意欲がみられ始めた。療養者は右利きであり「右手で自分で食べたい」と言う。妻も「少しでも自分で食事ができるようにしたい」と言う。" : Kot(4) = "<! 0 ->指導で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 34. Da(1) is On, so the answer is "2".
        If mm = 2097034 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->粘稠度の低い栄養剤の選択" : Da(1) = "<! 2 On ->注入時の体位の保持" : Da(2) = "<! 3 Off ->無菌的な注入操作" : Da(3) = "<! 4 Off ->注入前の排便"
            If com = 3 Then GoTo L0
            ' This starts the set 2097034 to 2097036. The case text in Kot(2) is repeated word for
            ' word in all three blocks.
            Kot(0) = "<! $Da 97 $pm $mon 34 $Kot 2 $no 2097034 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->３歳の男児。脳性麻痺で四肢と体幹の著しい運動障害があり身体障害者障害程度１級の認定を受けている。姿勢保持および移動・移乗は全介助である。食事は母親が介助し経口摂取しているが、誤嚥性肺炎で入退院を繰り返している。今回は経鼻からの経管栄養法となり昨日退院した。父親は海外に単身赴任しており介護は母親に任されている。週１回の訪問看護サービスを利用している。" : Kot(3) = "<! 0 ->訪問看護師が実施する母親への経管栄養法の指導で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 35. Da(3) is On, so the answer is "4".
        If mm = 2097035 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->含嗽の練習" : Da(1) = "<! 2 Off ->腹部の熱布清拭" : Da(2) = "<! 3 Off ->上肢の他動運動" : Da(3) = "<! 4 On ->歯のブラッシング"
            If com = 3 Then GoTo L0
            ' This block has no follow-on line. Its question sits in Kot(3), so three lines are
            ' rendered and the loop stops at the empty Kot(4).
            Kot(0) = "<! $Da 97 $pm $mon 35 $Kot 4 $no 2097035 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->３歳の男児。脳性麻痺で四肢と体幹の著しい運動障害があり身体障害者障害程度１級の認定を受けている。姿勢保持および移動・移乗は全介助である。食事は母親が介助し経口摂取しているが、誤嚥性肺炎で入退院を繰り返している。今回は経鼻からの経管栄養法となり昨日退院した。父親は海外に単身赴任しており介護は母親に任されている。週１回の訪問看護サービスを利用している。" : Kot(3) = "<! 0 ->肺炎予防のための援助で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 36. Da(2) is On, so the answer is "3".
        If mm = 2097036 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->児の入所施設を探す。" : Da(1) = "<! 2 Off ->父親の帰国を勧める。" : Da(2) = "<! 3 On ->訪問介護の導入を提案する。" : Da(3) = "<! 4 Off ->児童相談所への相談を勧める。"
            If com = 3 Then GoTo L0
            ' This third question adds a follow-on in Kot(3) before the question line in Kot(4).
            Kot(0) = "<! $Da 97 $pm $mon 36 $Kot 3 $no 2097036 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->３歳の男児。脳性麻痺で四肢と体幹の著しい運動障害があり身体障害者障害程度１級の認定を受けている。姿勢保持および移動・移乗は全介助である。食事は母親が介助し経口摂取しているが、誤嚥性肺炎で入退院を繰り返している。今回は経鼻からの経管栄養法となり昨日退院した。父親は海外に単身赴任しており介護は母親に任されている。週１回の訪問看護サービスを利用している。" : Kot(3) = "<! 0 ->母親は「最近腰痛がひどくなり、歩くのがつらくなりました」と訪問看護師に相談した。" : Kot(4) = "<! 0 ->母親への援助で最も優先するのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 37. Da(0) is On, so the answer is "1".
        If mm = 2097037 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->摩擦とずれ" : Da(1) = "<! 2 Off ->皮膚の湿潤" : Da(2) = "<! 3 Off ->栄養の不足" : Da(3) = "<! 4 Off ->知覚の低下"
            If com = 3 Then GoTo L0
            ' This starts the set 2097037 to 2097039. Each of the three blocks carries its own
            ' copy of the case in Kot(2).
            Kot(0) = "<! $Da 97 $pm $mon 37 $Kot 1 $no 2097037 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->８０歳の男性。身長１６５cm、体重５８kg。要介護２で在宅療養中である。介護者は７２歳の妻。療養者はベッド上坐位で食事を８割摂取している。お茶は好んでよく飲んでいる。排泄時は妻の介助でトイレまで歩行している。トイレ以外はほとんどベッドの頭側拳上４５度でテレビを見て過ごしている。妻とのコミュニケーションは良好である。介護保険サービスは週１回の通所リハビリテーションを利用している。仙骨部に褥瘡ができ訪問看護が開始された。" : Kot(3) = "<! 0 ->仙骨部の褥瘡の要因として最も考えられるのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 38. Da(3) is On, so the answer is "4".
        If mm = 2097038 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->お茶を飲む量を控える。" : Da(1) = "<! 2 Off ->おむつカバーを使用する。" : Da(2) = "<! 3 Off ->シーツにバスタオルを敷く。" : Da(3) = "<! 4 On ->おむつ交換時に清拭する。"
            If com = 3 Then GoTo L0
            ' There are four question lines: the lead-in, the shared case, the follow-on and the
            ' question.
            Kot(0) = "<! $Da 97 $pm $mon 38 $Kot 4 $no 2097038 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->８０歳の男性。身長１６５cm、体重５８kg。要介護２で在宅療養中である。介護者は７２歳の妻。療養者はベッド上坐位で食事を８割摂取している。お茶は好んでよく飲んでいる。排泄時は妻の介助でトイレまで歩行している。トイレ以外はほとんどベッドの頭側拳上４５度でテレビを見て過ごしている。妻とのコミュニケーションは良好である。介護保険サービスは週１回の通所リハビリテーションを利用している。仙骨部に褥瘡ができ訪問看護が開始された。" : Kot(3) = "<! 0 ->療養者に尿失禁がみられたため紙おむつを使用するようになった。排便時は自室の隣にあるトイレまで妻の介助でゆっくり歩行している。" : Kot(4) = "<! 0 ->褥瘡を悪化させないための家族への指導で最も優先するのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 39. Da(0) is On, so the answer is "1".
        If mm = 2097039 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->通所リハビリテーションの利用回数を増やす。" : Da(1) = "<! 2 Off ->介護老人福祉施設への入所を勧める。" : Da(2) = "<! 3 Off ->配食サービスを利用する。" : Da(3) = "<! 4 Off ->妻に受診を勧める。"
            If com = 3 Then GoTo L0
            ' The follow-on line in Kot(3) is longer than most, but it is still one slot and
            ' renders as one paragraph.
            Kot(0) = "<! $Da 97 $pm $mon 39 $Kot 1 $no 2097039 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->８０歳の男性。身長１６５cm、体重５８kg。要介護２で在宅療養中である。介護者は７２歳の妻。療養者はベッド上坐位で食事を８割摂取している。お茶は好んでよく飲んでいる。排泄時は妻の介助でトイレまで歩行している。トイレ以外はほとんどベッドの頭側拳上４５度でテレビを見て過ごしている。妻とのコミュニケーションは良好である。介護保険サービスは週１回の通所リハビリテーションを利用している。仙骨部に褥瘡ができ訪問看護が開始された。" : Kot(3) = "<! 0 ->２か月後、仙骨部の状態は軽快した。妻は１人で熱心に介護しており、訪問看護師に「またおしりが赤くならないか心配です。夜も気になって３度は起きているので昼間に眠くなります」と疲れた様子で話す。訪問看護師は妻の話を聞き介護をねぎらう言葉かけを行ったが、介護支援専門員（ケアマネジャー）と連携し調整する必要性を感じた。" : Kot(4) = "<! 0 ->調整内容で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 40. Da(1) is On, so the answer is "2".
        If mm = 2097040 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->車の運転は問題ない。" : Da(1) = "<! 2 On ->転倒しないよう階段はゆっくり昇降する。" : Da(2) = "<! 3 Off ->仕事は通常どおり行ってよい。" : Da(3) = "<! 4 Off ->右側は見えにくいので注意する。"
            If com = 3 Then GoTo L0
            ' This starts the set 2097040 to 2097042. The same case text is stored in Kot(2) of
            ' each block.
            Kot(0) = "<! $Da 97 $pm $mon 40 $Kot 2 $no 2097040 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->５５歳の男性。会社員。自家用車で通勤し、仕事ではパーソナルコンピュータを常時使用している。突然、左眼の視野欠損を生じ、眼科を受診した。診察の結果、左眼裂孔原性網膜剥離のため手術が必要であり、３日後に入院するよう説明された。" : Kot(3) = "<! 0 ->入院までの生活指導で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 41. Da(3) is On, so the answer is "4".
        If mm = 2097041 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->鎮痛薬を使用する。" : Da(1) = "<! 2 Off ->２時間ごとに体位を変換する。" : Da(2) = "<! 3 Off ->頸部をネックカラーで固定する。" : Da(3) = "<! 4 On ->安楽枕で腰部と頸部の負担を軽減する。"
            If com = 3 Then GoTo L0
            ' The follow-on in Kot(3) pushes the question to Kot(4), so four lines are rendered.
            Kot(0) = "<! $Da 97 $pm $mon 41 $Kot 4 $no 2097041 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->５５歳の男性。会社員。自家用車で通勤し、仕事ではパーソナルコンピュータを常時使用している。突然、左眼の視野欠損を生じ、眼科を受診した。診察の結果、左眼裂孔原性網膜剥離のため手術が必要であり、３日後に入院するよう説明された。" : Kot(3) = "<! 0 ->予定どおり入院し、翌日に手術が行われた。手術後は患部の安静のため、うつむき体位がとられた。患者は「頸部に痛みがあり、どうしたらよいか」と苦痛を訴えた。" : Kot(4) = "<! 0 ->対応で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 42. Da(3) is On, so the answer is "4".
        If mm = 2097042 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->「再発の危険はありません」" : Da(1) = "<! 2 Off ->「夜はうつぶせで休みましょう」" : Da(2) = "<! 3 Off ->「日中はサングラスが必要です」" : Da(3) = "<! 4 On ->「眼帯を装着する必要はありません」"
            If com = 3 Then GoTo L0
            ' This set's last block also uses four question lines, Kot(1) to Kot(4).
            Kot(0) = "<! $Da 97 $pm $mon 42 $Kot 4 $no 2097042 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->５５歳の男性。会社員。自家用車で通勤し、仕事ではパーソナルコンピュータを常時使用している。突然、左眼の視野欠損を生じ、眼科を受診した。診察の結果、左眼裂孔原性網膜剥離のため手術が必要であり、３日後に入院するよう説明された。" : Kot(3) = "<! 0 ->手術後１０日に軽快退院することになった。" : Kot(4) = "<! 0 ->退院前の説明で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 43. Da(2) is On, so the answer is "3".
        If mm = 2097043 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->「検査前日の夜９時以降は飲水できません」" : Da(1) = "<! 2 Off ->「気管支鏡を入れるときには息を止めてください」" : Da(2) = "<! 3 On ->「苦しいときは手を挙げて合図してください」" : Da(3) = "<! 4 Off ->「検査後には積極的に咳をして痰を出してください」"
            If com = 3 Then GoTo L0
            ' This starts the set 2097043 to 2097045. The case text in Kot(2) is copied into all
            ' three, and 2097045 also fills Kot(5).
            Kot(0) = "<! $Da 97 $pm $mon 43 $Kot 3 $no 2097043 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->４５歳の女性。２か月前から咳嗽と喀痰とが出現した。最近、倦怠感も強くなったため受診した。胸部エックス線写真で左肺上葉に異常陰影を認め、精査と治療とを目的に入院した。" : Kot(3) = "<! 0 ->経気管支肺生検（ＴＢＬＢ）が予定された。" : Kot(4) = "<! 0 ->肺生検前の説明で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 44. Da(3) is On, so the answer is "4".
        If mm = 2097044 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->短速呼吸" : Da(1) = "<! 2 Off ->胸式呼吸" : Da(2) = "<! 3 Off ->口すぼめ呼吸" : Da(3) = "<! 4 On ->間欠的陽圧呼吸（ＩＰＰＢ）"
            If com = 3 Then GoTo L0
            ' Four question lines: the lead-in, the case, the follow-on and the question.
            Kot(0) = "<! $Da 97 $pm $mon 44 $Kot 4 $no 2097044 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->４５歳の女性。２か月前から咳嗽と喀痰とが出現した。最近、倦怠感も強くなったため受診した。胸部エックス線写真で左肺上葉に異常陰影を認め、精査と治療とを目的に入院した。" : Kot(3) = "<! 0 ->検査の結果、左肺上葉の腺癌と診断され、開胸左肺上葉切除術が予定された。術前肺機能検査結果は％肺活量７０％、１秒率８５％であった。" : Kot(4) = "<! 0 ->手術前の呼吸練習で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 45 (2,097,000 + 45). Da(2) is On, so the answer is "3".
        If mm = 2097045 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->酸素投与量を増やす。" : Da(1) = "<! 2 Off ->去痰薬の吸入を行う。" : Da(2) = "<! 3 On ->気管支鏡による気管内吸引の準備をする。" : Da(3) = "<! 4 Off ->胸腔ドレーン吸引圧を上げる。"
            If com = 3 Then GoTo L0
            ' This question uses all five question slots, Kot(1) to Kot(5). The page loop reads no
            ' further than Kot(5), so a sixth line would have no slot. The blood-pressure reading
            ' that starts at the end of Kot(3) finishes at the start of Kot(4). Each Kot line is
            ' followed by a <BR>, so the page breaks between those two lines.
            Kot(0) = "<! $Da 97 $pm $mon 45 $Kot 3 $no 2097045 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->４５歳の女性。２か月前から咳嗽と喀痰とが出現した。最近、倦怠感も強くなったため受診した。胸部エックス線写真で左肺上葉に異常陰影を認め、精査と治療とを目的に入院した。" : Kot(3) = "<! 0 ->左肺上葉切除術後２日目、右肺下葉で呼吸音が聴取されない。体温３７.４℃。呼吸は浅表性で２５/分、血圧１６４/９６" : Kot(4) = "<! 0 ->mmHg。鼻カニューレで３L/分の酸素吸入を行い、経皮的動脈血酸素飽和度８６％。胸腔ドレーンは－１０cmH２Oで低圧持続吸引している。痰がからんでいるため喀出を促したが「痛くてそれどころではない」と顔をしかめた。" : Kot(5) = "<! 0 ->対応で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 46. Da(0) is On, so the answer is "1".
        If mm = 2097046 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->アスピリンの内服を中止する。" : Da(1) = "<! 2 Off ->検査当日の朝は流動食を摂取する。" : Da(2) = "<! 3 Off ->気管挿菅し全身麻酔下で行う。" : Da(3) = "<! 4 Off ->穿刺針から生理食塩水を注入して腹部を膨らませる。"
            If com = 3 Then GoTo L0
            ' This starts the set 2097046 to 2097048. The case in Kot(2) appears identically in
            ' each block.
            Kot(0) = "<! $Da 97 $pm $mon 46 $Kot 1 $no 2097046 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->６３歳の男性。妻と２人暮らし。肝機能異常を指摘されていたが、自覚症状がなく積極的な治療を受けていなかった。最近、倦怠感があり受診したところ肝機能データが悪化しており、腹腔鏡検査と肝生検のため入院することになった。慢性心房細動のためにβ遮断薬、血栓予防のために低用量アスピリンを内服している。" : Kot(3) = "<! 0 ->腹腔鏡検査についての説明で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 47. Da(2) is On, so the answer is "3".
        If mm = 2097047 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->腹水貯留の予防" : Da(1) = "<! 2 Off ->食道狭窄部の拡張" : Da(2) = "<! 3 On ->食道静脈瘤の出血予防" : Da(3) = "<! 4 Off ->肝硬変部への薬剤の注入"
            If com = 3 Then GoTo L0
            ' Kot(1) to Kot(4) are filled, so the page loop writes four lines and stops at the
            ' empty Kot(5).
            Kot(0) = "<! $Da 97 $pm $mon 47 $Kot 3 $no 2097047 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->６３歳の男性。妻と２人暮らし。肝機能異常を指摘されていたが、自覚症状がなく積極的な治療を受けていなかった。最近、倦怠感があり受診したところ肝機能データが悪化しており、腹腔鏡検査と肝生検のため入院することになった。慢性心房細動のためにβ遮断薬、血栓予防のために低用量アスピリンを内服している。" : Kot(3) = "<! 0 ->精査の結果、肝硬変と食道静脈瘤が認められ、内視鏡的硬化塞栓療法が必要となった。医師から説明を受けた患者は「病気が悪くなっているようだ。これから必要な治療についてたくさん話されてもついていけない。何のためにこの治療が必要なのかもう一度教えてください」と看護師に尋ねた。" : Kot(4) = "<! 0 ->内視鏡的硬化塞栓療法の目的で正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 48. Da(0) is On, so the answer is "1".
        If mm = 2097048 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->終了直後から粘膜保護薬を内服する。" : Da(1) = "<! 2 Off ->安静度の制限はない。" : Da(2) = "<! 3 Off ->経鼻胃管から処置部に抗菌薬を注入する。" : Da(3) = "<! 4 Off ->翌朝から常食を開始する。"
            If com = 3 Then GoTo L0
            ' The same four-line layout is used here, with this block's own follow-on in Kot(3).
            Kot(0) = "<! $Da 97 $pm $mon 48 $Kot 1 $no 2097048 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->６３歳の男性。妻と２人暮らし。肝機能異常を指摘されていたが、自覚症状がなく積極的な治療を受けていなかった。最近、倦怠感があり受診したところ肝機能データが悪化しており、腹腔鏡検査と肝生検のため入院することになった。慢性心房細動のためにβ遮断薬、血栓予防のために低用量アスピリンを内服している。" : Kot(3) = "<! 0 ->内視鏡的硬化塞栓療法が実施され帰室した。悪心と前胸部痛はなくバイタルサインは安定している。" : Kot(4) = "<! 0 ->帰室後２４時間の対応で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 49. Da(3) is On, so the answer is "4".
        If mm = 2097049 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->「左右交互に横向きになって両方の腎臓に針を刺します」" : Da(1) = "<! 2 Off ->「針を刺すときは深呼吸を繰り返してください」" : Da(2) = "<! 3 Off ->「検査２時間後に止血が確認できたら歩いてかまいません」" : Da(3) = "<! 4 On ->「検査後２週間は重い物を運ぶ仕事は控えてください」"
            If com = 3 Then GoTo L0
            ' This starts the set 2097049 to 2097051. Any correction to the shared case must be
            ' repeated in all three Kot(2) lines.
            Kot(0) = "<! $Da 97 $pm $mon 49 $Kot 4 $no 2097049 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->３４歳の男性。運送会社で配達を担当している。６か月前の職場の健康診断で、血圧１４２/９０mmHg、尿蛋白（２＋）、尿潜血（２＋）を指摘されたが放置していた。１週前、風邪症状の後に紅茶色の尿がみられたため内科を受診した。血清IgAが高値のため精査が必要となり入院した。" : Kot(3) = "<! 0 ->経皮的腎生検を行うことになった。" : Kot(4) = "<! 0 ->説明で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 50. Da(0) is On, so the answer is "1".
        If mm = 2097050 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->「酸味や香味を利用するとよいでしょう」" : Da(1) = "<! 2 Off ->「各食事で均等に食塩を摂取しましょう」" : Da(2) = "<! 3 Off ->「市販のレトルト食品は塩分が少ないので活用するとよいです」" : Da(3) = "<! 4 Off ->「料理は人肌程度の温度にすると塩味をよく感じることができます」"
            If com = 3 Then GoTo L0
            ' Four question lines are rendered, Kot(1) to Kot(4).
            Kot(0) = "<! $Da 97 $pm $mon 50 $Kot 1 $no 2097050 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->３４歳の男性。運送会社で配達を担当している。６か月前の職場の健康診断で、血圧１４２/９０mmHg、尿蛋白（２＋）、尿潜血（２＋）を指摘されたが放置していた。１週前、風邪症状の後に紅茶色の尿がみられたため内科を受診した。血清IgAが高値のため精査が必要となり入院した。" : Kot(3) = "<! 0 ->検査の結果、IgA腎症と診断され昼間だけの勤務に変更した。塩分１日７ｇ以下の食事制限と３か月ごとの定期受診が指示された。塩辛いものが好物で外食の多い患者は「塩気がなくて食べた気がしない」と減塩食に物足りなさを感じている。" : Kot(4) = "<! 0 ->対応で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 51. Da(1) is On, so the answer is "2".
        If mm = 2097051 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->輸　血" : Da(1) = "<! 2 On ->血液透析" : Da(2) = "<! 3 Off ->利尿薬の内服" : Da(3) = "<! 4 Off ->胸腔ドレナージ"
            If com = 3 Then GoTo L0
            ' The long follow-on in Kot(3) is still one slot, so it renders as one indented line
            ' before the question in Kot(4).
            Kot(0) = "<! $Da 97 $pm $mon 51 $Kot 2 $no 2097051 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->３４歳の男性。運送会社で配達を担当している。６か月前の職場の健康診断で、血圧１４２/９０mmHg、尿蛋白（２＋）、尿潜血（２＋）を指摘されたが放置していた。１週前、風邪症状の後に紅茶色の尿がみられたため内科を受診した。血清IgAが高値のため精査が必要となり入院した。" : Kot(3) = "<! 0 ->仕事が忙しくなり、退院後は一度も受診をせずに２年が経過した。２か月前から疲れやすくなったが、仕事のせいだと思い放置していた。１週前から息切れ、食欲不振および浮腫が出現し、昨日から眠気と嘔気および嘔吐とがあり外来を受診した。体温３６.５℃。脈拍数９８/分。血圧２３８/１１２mmHg。血液検査で尿素窒素１００mg/dl、クレアチニン１２.０mg/dl、Hb７.１g/dl。胸部エックス線写真で心拡大と肺うっ血とが認められ入院した。" : Kot(4) = "<! 0 ->直ちに行われるのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 52. Da(0) is On, so the answer is "1".
        If mm = 2097052 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->徐　脈" : Da(1) = "<! 2 Off ->体温低下" : Da(2) = "<! 3 Off ->血圧低下" : Da(3) = "<! 4 Off ->呼吸数増加"
            If com = 3 Then GoTo L0
            ' This starts the set 2097052 to 2097054. Each block holds its own copy of the case
            ' text.
            Kot(0) = "<! $Da 97 $pm $mon 52 $Kot 1 $no 2097052 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->５８歳の男性。会社役員。妻と子どもとの３人暮らし。出勤途中の電車内で意識消失し、けいれん発作を起こして搬送された。検査の結果、脳腫瘍の疑いで入院した。" : Kot(3) = "<! 0 ->入院後、頭痛と嘔吐があり、頭蓋内圧亢進症状が認められた。" : Kot(4) = "<! 0 ->起こりやすいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 53. Da(1) is On, so the answer is "2".
        If mm = 2097053 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->冷湿布剤を貼用する。" : Da(1) = "<! 2 On ->ぬるま湯で洗い流す。" : Da(2) = "<! 3 Off ->アルコール清拭をする。" : Da(3) = "<! 4 Off ->ガーゼで保護してテープ固定する。"
            If com = 3 Then GoTo L0
            ' Four question lines: the lead-in, the shared case, the follow-on and the question.
            Kot(0) = "<! $Da 97 $pm $mon 53 $Kot 2 $no 2097053 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->５８歳の男性。会社役員。妻と子どもとの３人暮らし。出勤途中の電車内で意識消失し、けいれん発作を起こして搬送された。検査の結果、脳腫瘍の疑いで入院した。" : Kot(3) = "<! 0 ->精査の結果、神経膠腫と診断された。腫瘍摘出術後、放射線療法が開始された。照射部位周辺の発赤がみられ「頭が痛痒い」と訴えている。" : Kot(4) = "<! 0 ->頭部の皮膚のケアで適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 54. Da(1) is On, so the answer is "2".
        If mm = 2097054 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->「面会は毎日でなくてもいいですよ」" : Da(1) = "<! 2 On ->「そばにいてあげるだけでもいいんですよ」" : Da(2) = "<! 3 Off ->「お世話はすべて看護師がさせていただきますよ」" : Da(3) = "<! 4 Off ->「今の状態ではあまり声をかけないほうがいいですね」"
            If com = 3 Then GoTo L0
            ' The set's third block follows the same four-slot layout as the second.
            Kot(0) = "<! $Da 97 $pm $mon 54 $Kot 2 $no 2097054 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->５８歳の男性。会社役員。妻と子どもとの３人暮らし。出勤途中の電車内で意識消失し、けいれん発作を起こして搬送された。検査の結果、脳腫瘍の疑いで入院した。" : Kot(3) = "<! 0 ->半年後、残存腫瘍の増大により意識レベルが低下し、うとうとしていることが多くなった。医師から妻に、余命２、３週と説明された。妻は毎日面会に来ている。看護師に「話しかけても答えないし、何もしてあげられないのがつらい」と涙ぐんで話した。" : Kot(4) = "<! 0 ->看護師の対応で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 55. Da(3) is On, so the answer is "4".
        If mm = 2097055 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->難　聴" : Da(1) = "<! 2 Off ->躁状態" : Da(2) = "<! 3 Off ->構音障害" : Da(3) = "<! 4 On ->見当識障害"
            If com = 3 Then GoTo L0
            ' This starts the set 2097055 to 2097057. The case text in Kot(2) is repeated in all
            ' three.
            Kot(0) = "<! $Da 97 $pm $mon 55 $Kot 4 $no 2097055 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->７６歳の男性。１人暮らし。妻とは死別し１人娘は結婚して遠方に住んでいる。高血圧症と糖尿病の既往がある。３週前から全身倦怠感と咳嗽とが出現し、受診の結果、肺炎と診断されて２週前に入院した。抗菌薬の投与によって症状は改善したが、血糖値が安定しないため退院が延期となった。そのころから看護師に繰り返し何度も同じことを言ったり、会話中に突然怒り出したりする言動がみられた。" : Kot(3) = "<! 0 ->最近は、入院していることがわからず院内をうろうろしたり、毎日カレンダーを見ているが月日や曜日がわからない。" : Kot(4) = "<! 0 ->この状況から最も考えられるのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 56. Da(3) is On, so the answer is "4".
        If mm = 2097056 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->入浴を中止する。" : Da(1) = "<! 2 Off ->入浴準備を始める。" : Da(2) = "<! 3 Off ->手を引いて浴室に誘導する。" : Da(3) = "<! 4 On ->時間をおいて再度声をかける。"
            If com = 3 Then GoTo L0
            ' Kot(1) to Kot(4) are filled, so four lines are rendered before the list.
            Kot(0) = "<! $Da 97 $pm $mon 56 $Kot 4 $no 2097056 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->７６歳の男性。１人暮らし。妻とは死別し１人娘は結婚して遠方に住んでいる。高血圧症と糖尿病の既往がある。３週前から全身倦怠感と咳嗽とが出現し、受診の結果、肺炎と診断されて２週前に入院した。抗菌薬の投与によって症状は改善したが、血糖値が安定しないため退院が延期となった。そのころから看護師に繰り返し何度も同じことを言ったり、会話中に突然怒り出したりする言動がみられた。" : Kot(3) = "<! 0 ->入院後、初めて入浴することになり、看護師がその旨を伝えると「やっと風呂に入れる。うれしい」と話していた。しかし、実際入る時になると「そんなのは聞いていない。自分にも都合があるので入らない」と拒否する。" : Kot(4) = "<! 0 ->この時の対応で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 57. Da(2) is On, so the answer is "3".
        If mm = 2097057 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->娘に連絡し同居を勧める。" : Da(1) = "<! 2 Off ->本人への食事指導を計画する。" : Da(2) = "<! 3 On ->娘が行える支援の内容を確認する。" : Da(3) = "<! 4 Off ->ソーシャルワーカーに入所施設の紹介を依頼する。"
            If com = 3 Then GoTo L0
            ' This block also uses four question lines, with its follow-on in Kot(3).
            Kot(0) = "<! $Da 97 $pm $mon 57 $Kot 3 $no 2097057 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->７６歳の男性。１人暮らし。妻とは死別し１人娘は結婚して遠方に住んでいる。高血圧症と糖尿病の既往がある。３週前から全身倦怠感と咳嗽とが出現し、受診の結果、肺炎と診断されて２週前に入院した。抗菌薬の投与によって症状は改善したが、血糖値が安定しないため退院が延期となった。そのころから看護師に繰り返し何度も同じことを言ったり、会話中に突然怒り出したりする言動がみられた。" : Kot(3) = "<! 0 ->空腹時血糖は１３０mg/dl前後で推移したため退院が可能となった。本人は自宅に帰りたいと話している。病棟での生活は看護師の見守りや促しによって１人で行えているが、食事制限が守れず売店で購入したお菓子を食べている。看護師が声をかけると「間食はしていない。誰か別な人と間違えている」と怒ってしまう。" : Kot(4) = "<! 0 ->退院に向けた初期の対応で最も優先されるのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 58. Da(2) is On, so the answer is "3".
        If mm = 2097058 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->水分摂取を促す。" : Da(1) = "<! 2 Off ->トイレに誘導する。" : Da(2) = "<! 3 On ->手術への理解を確認する。" : Da(3) = "<! 4 Off ->シャワー浴を介助する。"
            If com = 3 Then GoTo L0
            ' This starts the set 2097058 to 2097060. The shared case in Kot(2) is copied into
            ' each block.
            Kot(0) = "<! $Da 97 $pm $mon 58 $Kot 3 $no 2097058 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->８０歳の男性。７８歳の妻と２人暮らし。共働きの長男夫婦が隣町に在住している。妻は軽度の認知症であるが日常生活は自立している。男性は１日３０分程度の妻との散歩を日課にしている。商店街で買い物の途中、急いで帰宅しようとして急に胸が締めつけられるような痛みと冷汗とが出現し失神した。病院に搬送され急性心筋梗塞と診断された。" : Kot(3) = "<! 0 ->搬送時の意識は清明。緊急に経皮的冠状動脈形成術（ＰＴＣＡ）を受けることになり、駆けつけた長男とともに医師から治療の説明を受けた。" : Kot(4) = "<! 0 ->緊急手術に向けた援助で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 59. Da(2) is On, so the answer is "3".
        If mm = 2097059 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->家族の面会を制限する。" : Da(1) = "<! 2 Off ->医療機器のアラームを切る。" : Da(2) = "<! 3 On ->手を握りながらそばに寄り添う。" : Da(3) = "<! 4 Off ->カーテンを閉めて部屋を暗くする。"
            If com = 3 Then GoTo L0
            ' Four question lines are rendered, ending with the question in Kot(4).
            Kot(0) = "<! $Da 97 $pm $mon 59 $Kot 3 $no 2097059 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->８０歳の男性。７８歳の妻と２人暮らし。共働きの長男夫婦が隣町に在住している。妻は軽度の認知症であるが日常生活は自立している。男性は１日３０分程度の妻との散歩を日課にしている。商店街で買い物の途中、急いで帰宅しようとして急に胸が締めつけられるような痛みと冷汗とが出現し失神した。病院に搬送され急性心筋梗塞と診断された。" : Kot(3) = "<! 0 ->手術後ＣＣＵに入室した。穿刺部の固定部位や点滴静脈内注射の輸液チューブを見ながら触っている。「ここはうるさいから家に帰る」と興奮し起きあがろうとしている。長男が面会に来ても誰なのか理解できない様子である。" : Kot(4) = "<! 0 ->対応で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 60. Da(1) is On, so the answer is "2".
        If mm = 2097060 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->「水分を控えましょう」" : Da(1) = "<! 2 On ->「散歩する時はゆっくり歩きましょう」" : Da(2) = "<! 3 Off ->「階段の上り下りの訓練をしましょう」" : Da(3) = "<! 4 Off ->「血圧の薬は体調によって調整しましょう」"
            If com = 3 Then GoTo L0
            ' The same four-line layout is used, with this block's own follow-on in Kot(3).
            Kot(0) = "<! $Da 97 $pm $mon 60 $Kot 2 $no 2097060 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->８０歳の男性。７８歳の妻と２人暮らし。共働きの長男夫婦が隣町に在住している。妻は軽度の認知症であるが日常生活は自立している。男性は１日３０分程度の妻との散歩を日課にしている。商店街で買い物の途中、急いで帰宅しようとして急に胸が締めつけられるような痛みと冷汗とが出現し失神した。病院に搬送され急性心筋梗塞と診断された。" : Kot(3) = "<! 0 ->手術翌日、一般病棟へ転棟した。高血圧を指摘されたが経過は良好なため、手術後２週で退院が決定した。「病気の母さんが待っているから早く元気になりたい」と病室内を歩いている。" : Kot(4) = "<! 0 ->退院指導で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 61. Da(3) is On, so the answer is "4".
        If mm = 2097061 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->夫婦の関係性" : Da(1) = "<! 2 Off ->義母の健康状態" : Da(2) = "<! 3 Off ->長男の介護意欲" : Da(3) = "<! 4 On ->夫と長男の妻の健康状態"
            If com = 3 Then GoTo L0
            ' This starts the set 2097061 to 2097063. Here the follow-on and the question share
            ' Kot(3), so this block has one Kot line fewer than its two siblings.
            Kot(0) = "<! $Da 97 $pm $mon 61 $Kot 4 $no 2097061 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->Ａさん、６８歳の女性。７１歳の夫と長男夫婦、９５歳の寝たきりの義母の５人暮らし。３か月前に脳出血を発症し、入院治療を経て自宅に退院した。嚥下障害のため胃瘻を造設し、頻回に口腔内吸引が必要である。排泄はおむつを使用している。Ａさんの介護認定は申請中で、介護は主に夫が行う予定である。要介護５の義母の介護は長男の妻が行い、週１回の訪問看護と入浴サービスを利用している。" : Kot(3) = "<! 0 ->義母への訪問の際、夫から「介護する家族が増えてしまったのでどうしたらよいのだろうか」と看護師に相談があった。家族の介護力を評価するための情報で最も重要なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 62. Da(1) is On, so the answer is "2".
        If mm = 2097062 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->「息子さんに注意してもらいましょう」" : Da(1) = "<! 2 On ->「介護を頑張りすぎていないか心配です」" : Da(2) = "<! 3 Off ->「お嫁さんは忙しいのでいろいろ聞くのはやめましょう」" : Da(3) = "<! 4 Off ->「介護記録は大変でしょうから書かなくてよいですよ」"
            If com = 3 Then GoTo L0
            ' Unlike 2097061, this block keeps the follow-on and the question apart, in Kot(3) and
            ' Kot(4).
            Kot(0) = "<! $Da 97 $pm $mon 62 $Kot 2 $no 2097062 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->Ａさん、６８歳の女性。７１歳の夫と長男夫婦、９５歳の寝たきりの義母の５人暮らし。３か月前に脳出血を発症し、入院治療を経て自宅に退院した。嚥下障害のため胃瘻を造設し、頻回に口腔内吸引が必要である。排泄はおむつを使用している。Ａさんの介護認定は申請中で、介護は主に夫が行う予定である。要介護５の義母の介護は長男の妻が行い、週１回の訪問看護と入浴サービスを利用している。" : Kot(3) = "<! 0 ->几帳面な夫は介護状況を細かく記録し、疑問点を長男の妻に繰り返し尋ねている。看護師が訪問すると長男の妻は「お義父さんが張り切りすぎて心配」と話し、夫は「嫁は大雑把な性格で取り合ってくれない」と言う。" : Kot(4) = "<! 0 ->夫に対する対応で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 63. Da(2) is On, so the answer is "3".
        If mm = 2097063 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->住宅改修" : Da(1) = "<! 2 Off ->配食サービス" : Da(2) = "<! 3 On ->義母のショートステイ利用" : Da(3) = "<! 4 Off ->Ａさんへの電動車椅子の貸与"
            If com = 3 Then GoTo L0
            ' Four question lines are rendered, Kot(1) to Kot(4).
            Kot(0) = "<! $Da 97 $pm $mon 63 $Kot 3 $no 2097063 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->Ａさん、６８歳の女性。７１歳の夫と長男夫婦、９５歳の寝たきりの義母の５人暮らし。３か月前に脳出血を発症し、入院治療を経て自宅に退院した。嚥下障害のため胃瘻を造設し、頻回に口腔内吸引が必要である。排泄はおむつを使用している。Ａさんの介護認定は申請中で、介護は主に夫が行う予定である。要介護５の義母の介護は長男の妻が行い、週１回の訪問看護と入浴サービスを利用している。" : Kot(3) = "<! 0 ->その後、夫は介護に慣れてきたが、疲労を感じ始めている。長男の妻も家事と義母の介護で疲労が目立つようになった。訪問看護師は夫から「妻の介護で自分も疲れてきたが、嫁も体調が良くないようで心配だ。うちは二人も介護しているので大変だ。他に利用できるサービスはないか」と相談を受けた。" : Kot(4) = "<! 0 ->利用を勧めるサービスで優先度が高いのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 64. Da(3) is On, so the answer is "4".
        If mm = 2097064 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->面会は解熱するまで制限する。" : Da(1) = "<! 2 Off ->発疹が消失するまで清拭は控える。" : Da(2) = "<! 3 Off ->含嗽して口腔粘膜を保清する。" : Da(3) = "<! 4 On ->個室に入室する。"
            If com = 3 Then GoTo L0
            ' This starts the set 2097064 to 2097066. The case text in Kot(2) is duplicated in
            ' each block.
            Kot(0) = "<! $Da 97 $pm $mon 64 $Kot 4 $no 2097064 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->１歳の男児。４日前から鼻汁、咳および発熱が続いている。本日、コプリック斑が認められ発疹も出現したため麻疹と診断された。児は細気管支炎を併発しており、付き添い入院した。１歳６か月のいとこが近所に住んでおり１週前に児と遊んだが、現在は無症状である。" : Kot(3) = "<! 0 ->入院時、母親への説明で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 65. Da(3) is On, so the answer is "4".
        If mm = 2097065 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->「自宅で体を休めてください」" : Da(1) = "<! 2 Off ->「お父さんと話してください」" : Da(2) = "<! 3 Off ->「どうして受診が遅れたのですか」" : Da(3) = "<! 4 On ->「お母さんのせいではありませんよ」"
            If com = 3 Then GoTo L0
            ' The follow-on and the question are together in Kot(3), so no Kot(4) is used.
            Kot(0) = "<! $Da 97 $pm $mon 65 $Kot 4 $no 2097065 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->１歳の男児。４日前から鼻汁、咳および発熱が続いている。本日、コプリック斑が認められ発疹も出現したため麻疹と診断された。児は細気管支炎を併発しており、付き添い入院した。１歳６か月のいとこが近所に住んでおり１週前に児と遊んだが、現在は無症状である。" : Kot(3) = "<! 0 ->児の母親は「私が早く病院に連れてこなかったから、子どもの病気を悪くしてしまったんです」と泣きながら看護師に話した。対応で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 66. Da(0) is On, so the answer is "1".
        If mm = 2097066 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->潜伏期にあたるので経過観察が必要である。" : Da(1) = "<! 2 Off ->直ちに麻疹ワクチンの接種が必要である。" : Da(2) = "<! 3 Off ->ガンマグロブリンの筋肉注射が必要である。" : Da(3) = "<! 4 Off ->現在発症していないので感染していないと考えられる。"
            If com = 3 Then GoTo L0
            ' The follow-on and the question sit in separate slots here, so four lines are
            ' rendered.
            Kot(0) = "<! $Da 97 $pm $mon 66 $Kot 1 $no 2097066 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->１歳の男児。４日前から鼻汁、咳および発熱が続いている。本日、コプリック斑が認められ発疹も出現したため麻疹と診断された。児は細気管支炎を併発しており、付き添い入院した。１歳６か月のいとこが近所に住んでおり１週前に児と遊んだが、現在は無症状である。" : Kot(3) = "<! 0 ->「うちの子と遊んだいとこは、麻疹の予防接種をしていないのですが、大丈夫でしょうか」と児の母親から相談を受けた。" : Kot(4) = "<! 0 ->いとこの状況についてのアセスメントで最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 67. Da(0) is On, so the answer is "1".
        If mm = 2097067 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->大泉門の陥没" : Da(1) = "<! 2 Off ->眼瞼結膜の蒼白" : Da(2) = "<! 3 Off ->哺乳力の低下" : Da(3) = "<! 4 Off ->胃蠕動の低下"
            If com = 3 Then GoTo L0
            ' This starts the set 2097067 to 2097069. The same case, including its lab values, is
            ' copied into all three Kot(2) lines.
            Kot(0) = "<! $Da 97 $pm $mon 67 $Kot 1 $no 2097067 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->２か月の男児。２週前から嘔吐があり頻回になった。昨日、噴水様嘔吐が５回あったため外来を受診し、緊急入院した。体重４,２００ｇ。体温３５.５℃。眼球結膜に黄染は認めない。上腹部に腫瘤を触知する。血液検査の結果、赤血球５４０万/μl、白血球１０,１００/μl、血小板５８.６万/μl。Ht４５.０％、アルブミン４.４g/dl、Na１４０mEq/l、Ｋ３.５mEq/l、Cl９２mEq/l、動脈血pH７.４８であった。" : Kot(3) = "<! 0 ->入院時の観察で最も注意する症状はどれか。"
            GoTo L0
        End If


        ' Session 2, question 68. Da(2) is On, so the answer is "3".
        If mm = 2097068 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->腹部温罨法" : Da(1) = "<! 2 Off ->腹部マッサージ" : Da(2) = "<! 3 On ->胃内容物の吸引" : Da(3) = "<! 4 Off ->胃内の気泡音の確認"
            If com = 3 Then GoTo L0
            ' Four question lines are rendered: the lead-in, the case, the follow-on and the
            ' question.
            Kot(0) = "<! $Da 97 $pm $mon 68 $Kot 3 $no 2097068 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->２か月の男児。２週前から嘔吐があり頻回になった。昨日、噴水様嘔吐が５回あったため外来を受診し、緊急入院した。体重４,２００ｇ。体温３５.５℃。眼球結膜に黄染は認めない。上腹部に腫瘤を触知する。血液検査の結果、赤血球５４０万/μl、白血球１０,１００/μl、血小板５８.６万/μl。Ht４５.０％、アルブミン４.４g/dl、Na１４０mEq/l、Ｋ３.５mEq/l、Cl９２mEq/l、動脈血pH７.４８であった。" : Kot(3) = "<! 0 ->超音波検査および上部消化管造影検査の結果、幽門狭窄が確認された。腹腔鏡下で粘膜外幽門筋切開術を行うことになり胃管が挿入された。胃管は胃内に確実に挿入されているが胃部膨満が軽減しなかった。" : Kot(4) = "<! 0 ->対応で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 69. Da(0) is On, so the answer is "1".
        If mm = 2097069 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->「授乳中も排気させてください」" : Da(1) = "<! 2 Off ->「授乳の回数を少なくしてください」" : Da(2) = "<! 3 Off ->「粉ミルクを薄めて飲ませてください」" : Da(3) = "<! 4 Off ->「授乳後はあおむけで寝かせてください」"
            If com = 3 Then GoTo L0
            ' The set's third block keeps the same four-slot layout.
            Kot(0) = "<! $Da 97 $pm $mon 69 $Kot 1 $no 2097069 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->２か月の男児。２週前から嘔吐があり頻回になった。昨日、噴水様嘔吐が５回あったため外来を受診し、緊急入院した。体重４,２００ｇ。体温３５.５℃。眼球結膜に黄染は認めない。上腹部に腫瘤を触知する。血液検査の結果、赤血球５４０万/μl、白血球１０,１００/μl、血小板５８.６万/μl。Ht４５.０％、アルブミン４.４g/dl、Na１４０mEq/l、Ｋ３.５mEq/l、Cl９２mEq/l、動脈血pH７.４８であった。" : Kot(3) = "<! 0 ->手術後１日から授乳が開始され、経過が順調で手術後３日に退院予定となった。授乳後に嘔吐があったため母親は不安を訴えた。" : Kot(4) = "<! 0 ->退院時の説明で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 70. Da(1) is On, so the answer is "2".
        If mm = 2097070 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->倦怠感" : Da(1) = "<! 2 On ->浮　腫" : Da(2) = "<! 3 Off ->多　飲" : Da(3) = "<! 4 Off ->多　尿"
            If com = 3 Then GoTo L0
            ' This starts the set 2097070 to 2097072. Each block carries the case text in Kot(2).
            Kot(0) = "<! $Da 97 $pm $mon 70 $Kot 2 $no 2097070 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->１１歳の女児。２週前から夜尿が出現していた。本日登校中に倒れ搬送された。特記すべき既往歴はない。体温３７.８℃。脈拍数１００/分、呼吸数３２/分。採血の結果、血糖値６００mg/dl、代謝性アシドーシスが認められ、１型糖尿病の疑いで入院した。" : Kot(3) = "<! 0 ->患児に出現する可能性が低いのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 71. Da(3) is On, so the answer is "4".
        If mm = 2097071 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->手をとって注射を促す。" : Da(1) = "<! 2 Off ->できるようになるまで退院できないと話す。" : Da(2) = "<! 3 Off ->入院中は親に注射をしてもらうことを提案する。" : Da(3) = "<! 4 On ->自己注射をしている同年代の糖尿病患児と話す機会を作る。"
            If com = 3 Then GoTo L0
            ' Kot(1) to Kot(4) are filled, so the page gets four indented lines.
            Kot(0) = "<! $Da 97 $pm $mon 71 $Kot 4 $no 2097071 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->１１歳の女児。２週前から夜尿が出現していた。本日登校中に倒れ搬送された。特記すべき既往歴はない。体温３７.８℃。脈拍数１００/分、呼吸数３２/分。採血の結果、血糖値６００mg/dl、代謝性アシドーシスが認められ、１型糖尿病の疑いで入院した。" : Kot(3) = "<! 0 ->Ⅰ型糖尿病と診断され、主治医がインスリン自己注射の必要性を児と母親に説明した。患児は「自分で注射するなんてできない」と泣き出した。" : Kot(4) = "<! 0 ->対応で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 72. Da(2) is On, so the answer is "3".
        If mm = 2097072 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->そのまま参加する。" : Da(1) = "<! 2 Off ->見学する。" : Da(2) = "<! 3 On ->１単位補食後に参加する。" : Da(3) = "<! 4 Off ->早退し受診する。"
            If com = 3 Then GoTo L0
            ' The four-line layout continues, with the long follow-on kept in one slot.
            Kot(0) = "<! $Da 97 $pm $mon 72 $Kot 3 $no 2097072 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->１１歳の女児。２週前から夜尿が出現していた。本日登校中に倒れ搬送された。特記すべき既往歴はない。体温３７.８℃。脈拍数１００/分、呼吸数３２/分。採血の結果、血糖値６００mg/dl、代謝性アシドーシスが認められ、１型糖尿病の疑いで入院した。" : Kot(3) = "<! 0 ->退院に向けて、医師、看護師、養護教諭と家族が話し合い、糖尿病外来での担当看護師を決めた。３週後、血糖値の自己測定とインスリンの自己注射ができるようになり退院した。学校に通い始めたが「４時間目の体育の前に血糖値を自己測定したところ、７２mg/dlだった。体育の授業はどうしたらよいか」と養護教諭から担当看護師に電話で相談があった。" : Kot(4) = "<! 0 ->助言で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 73. Da(0) is On, so the answer is "1".
        If mm = 2097073 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->貧血がみられる。" : Da(1) = "<! 2 Off ->胎児心拍が頻脈である。" : Da(2) = "<! 3 Off ->体重増加が過剰である。" : Da(3) = "<! 4 Off ->子宮底長が週数に比べて小さい。"
            If com = 3 Then GoTo L0
            ' This starts the set 2097073 to 2097075. The case in Kot(2) is repeated in every
            ' block of the set.
            Kot(0) = "<! $Da 97 $pm $mon 73 $Kot 1 $no 2097073 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->３６歳の初産婦。専業主婦。妊娠３０週２日。身長１６０cm、非妊時体重５５kg。健康診査時、体重６０kg。子宮底長２６cm、腹囲８０cm。血圧１２０/７６mmHg。尿蛋白（－）、尿糖（－）。浮腫（－）。Hb１０.５g/dl、Ht３０.０％。胎児心拍数１５０bpmであった。" : Kot(3) = "<! 0 ->健康状態のアセスメントで適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 74. Da(2) is On, so the answer is "3".
        If mm = 2097074 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->「取りやめた方がいいでしょう」" : Da(1) = "<! 2 Off ->「重い荷物は背負って移動すると楽でしょう」" : Da(2) = "<! 3 On ->「ゆとりのあるスケジュールを計画しましょう」" : Da(3) = "<! 4 Off ->「新幹線より高速バスを利用した方がいいでしょう」"
            If com = 3 Then GoTo L0
            ' Four question lines are rendered, Kot(1) to Kot(4).
            Kot(0) = "<! $Da 97 $pm $mon 74 $Kot 3 $no 2097074 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->３６歳の初産婦。専業主婦。妊娠３０週２日。身長１６０cm、非妊時体重５５kg。健康診査時、体重６０kg。子宮底長２６cm、腹囲８０cm。血圧１２０/７６mmHg。尿蛋白（－）、尿糖（－）。浮腫（－）。Hb１０.５g/dl、Ht３０.０％。胎児心拍数１５０bpmであった。" : Kot(3) = "<! 0 ->健康診査後「週末にひとりで友人の家に遊びに行き、一泊する予定です。新幹線で２時間位かかるので指定席を取るつもりです」と言う。" : Kot(4) = "<! 0 ->保健指導で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 75. Da(3) is On, so the answer is "4".
        If mm = 2097075 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->食後は左側臥位で休息する。" : Da(1) = "<! 2 Off ->香辛料をきかせた料理を摂取する。" : Da(2) = "<! 3 Off ->食べたい物を食べたい時に摂取する。" : Da(3) = "<! 4 On ->一回の食事量を減らし食事回数を増やす。"
            If com = 3 Then GoTo L0
            ' The same four-slot layout is used, with this block's own follow-on.
            Kot(0) = "<! $Da 97 $pm $mon 75 $Kot 4 $no 2097075 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->３６歳の初産婦。専業主婦。妊娠３０週２日。身長１６０cm、非妊時体重５５kg。健康診査時、体重６０kg。子宮底長２６cm、腹囲８０cm。血圧１２０/７６mmHg。尿蛋白（－）、尿糖（－）。浮腫（－）。Hb１０.５g/dl、Ht３０.０％。胎児心拍数１５０bpmであった。" : Kot(3) = "<! 0 ->妊娠３４週２日。健康診査の結果は体重６２kg。子宮底長３０cm、腹囲８４cm。血圧１１４/８２mmHg。尿蛋白（－）、尿糖（－）。浮腫（－）。「食後、胸がムカムカすることがあります。以前より食欲が落ちた気もします」と言う。" : Kot(4) = "<! 0 ->保健指導で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 76. Da(1) is On, so the answer is "2".
        If mm = 2097076 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->顔面の点状出血" : Da(1) = "<! 2 On ->呼吸数" : Da(2) = "<! 3 Off ->呼吸の不規則性" : Da(3) = "<! 4 Off ->おむつのレンガ色のしみ"
            If com = 3 Then GoTo L0
            ' This starts the set 2097076 to 2097078. Each block holds a copy of the case in
            ' Kot(2).
            Kot(0) = "<! $Da 97 $pm $mon 76 $Kot 2 $no 2097076 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->妊娠３９週。体重３,１００ｇで正常に出生した生後１２時間の新生児。体温３６.８℃。心拍数１４４/分、呼吸数６２/分。呼吸はやや不規則、肺雑音（－）。顔面に点状出血が少量みられる。おむつにはレンガ色のしみがみられる。" : Kot(3) = "<! 0 ->児のアセスメントで最も注目すべき情報はどれか。"
            GoTo L0
        End If


        ' Session 2, question 77. Da(1) is On, so the answer is "2".
        If mm = 2097077 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->「夜間は粉ミルクを足しましょう」" : Da(1) = "<! 2 On ->「今のような授乳の仕方で良いですよ」" : Da(2) = "<! 3 Off ->「糖水を足して授乳回数を減らすと良いでしょう」" : Da(3) = "<! 4 Off ->「泣いたら授乳するのではなく３時間ごとにしましょう」"
            If com = 3 Then GoTo L0
            ' Four question lines: the lead-in, the case, the follow-on and the question.
            Kot(0) = "<! $Da 97 $pm $mon 77 $Kot 2 $no 2097077 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->妊娠３９週。体重３,１００ｇで正常に出生した生後１２時間の新生児。体温３６.８℃。心拍数１４４/分、呼吸数６２/分。呼吸はやや不規則、肺雑音（－）。顔面に点状出血が少量みられる。おむつにはレンガ色のしみがみられる。" : Kot(3) = "<! 0 ->日齢２日。体重２,９５０ｇ。体温３７.０℃。心拍数１３２/分、呼吸数５０/分。血清ビリルビン値７mg/dl。排尿６回/日、排便２回/日。児の啼泣に合わせて母乳を与えている。母親から「昼も夜も２時間おきに泣くのでそのたび授乳していますが、これで良いのでしょうか」と相談を受けた。" : Kot(4) = "<! 0 ->対応で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 78. Da(0) is On, so the answer is "1".
        If mm = 2097078 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->正常経過である。" : Da(1) = "<! 2 Off ->体重増加不良である。" : Da(2) = "<! 3 Off ->臍部に感染兆候がみられる。" : Da(3) = "<! 4 Off ->病的黄疸の兆候がみられる。"
            If com = 3 Then GoTo L0
            ' The set's third block again fills Kot(1) to Kot(4).
            Kot(0) = "<! $Da 97 $pm $mon 78 $Kot 1 $no 2097078 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->妊娠３９週。体重３,１００ｇで正常に出生した生後１２時間の新生児。体温３６.８℃。心拍数１４４/分、呼吸数６２/分。呼吸はやや不規則、肺雑音（－）。顔面に点状出血が少量みられる。おむつにはレンガ色のしみがみられる。" : Kot(3) = "<! 0 ->日齢４日。体重２,９５０ｇ。体温３７.２℃。心拍数１３６/分、呼吸数４５/分。頭部から体幹にかけて皮膚の黄染がみられ、血清ビリルビン値１０mg/dl。排尿８回/日、排便４回/日。大泉門は平坦である。臍輪部に発赤はないがやや湿潤している。" : Kot(4) = "<! 0 ->児のアセスメントで適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 79. Da(1) is On, so the answer is "2".
        If mm = 2097079 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->排尿時間" : Da(1) = "<! 2 On ->胎児心拍数" : Da(2) = "<! 3 Off ->羊水の流出量" : Da(3) = "<! 4 Off ->陣痛発作時間"
            If com = 3 Then GoTo L0
            ' This starts the set 2097079 to 2097081. The case text in Kot(2) is copied into all
            ' three blocks.
            Kot(0) = "<! $Da 97 $pm $mon 79 $Kot 2 $no 2097079 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->３０歳の経産婦。妊娠４１週５日。規則的な陣痛が発来し午前１０時に入院した。入院時診察で、子宮底長３２cm、腹囲８８cm。血圧１１２/７０mmHg。尿蛋白（－）、尿糖（－）。分娩監視装置を装着した結果、４～５分間欠の陣痛がみられ、胎児心拍基線は１４０bpmであった。午後１時、淡緑色の羊水の流出がみられた。" : Kot(3) = "<! 0 ->この時に確認することで優先度が高いのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 80. Da(2) is On, so the answer is "3".
        If mm = 2097080 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->上気道閉塞" : Da(1) = "<! 2 Off ->低酸素性虚血性脳症" : Da(2) = "<! 3 On ->胎便吸引症候群（ＭＡＳ）" : Da(3) = "<! 4 Off ->呼吸窮迫症候群（ＲＤＳ）"
            If com = 3 Then GoTo L0
            ' Four question lines are rendered before the choice list.
            Kot(0) = "<! $Da 97 $pm $mon 80 $Kot 3 $no 2097080 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->３０歳の経産婦。妊娠４１週５日。規則的な陣痛が発来し午前１０時に入院した。入院時診察で、子宮底長３２cm、腹囲８８cm。血圧１１２/７０mmHg。尿蛋白（－）、尿糖（－）。分娩監視装置を装着した結果、４～５分間欠の陣痛がみられ、胎児心拍基線は１４０bpmであった。午後１時、淡緑色の羊水の流出がみられた。" : Kot(3) = "<! 0 ->午後２時、体重３,０５０ｇの児を分娩した。１分後のアプガースコアは６点で口鼻腔吸引が行われた。５分後のアプガースコアは９点であった。" : Kot(4) = "<! 0 ->児に最も起こり得るのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 81. Da(1) is On, so the answer is "2".
        If mm = 2097081 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->沐　浴" : Da(1) = "<! 2 On ->保　温" : Da(2) = "<! 3 Off ->授　乳" : Da(3) = "<! 4 Off ->酸素投与"
            If com = 3 Then GoTo L0
            ' The same four-slot layout is used, with this block's own follow-on in Kot(3).
            Kot(0) = "<! $Da 97 $pm $mon 81 $Kot 2 $no 2097081 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->３０歳の経産婦。妊娠４１週５日。規則的な陣痛が発来し午前１０時に入院した。入院時診察で、子宮底長３２cm、腹囲８８cm。血圧１１２/７０mmHg。尿蛋白（－）、尿糖（－）。分娩監視装置を装着した結果、４～５分間欠の陣痛がみられ、胎児心拍基線は１４０bpmであった。午後１時、淡緑色の羊水の流出がみられた。" : Kot(3) = "<! 0 ->生後２時間。腋窩温３６.２℃。心拍数１２５/分、呼吸数５６/分。陥没呼吸（－）、呻吟（－）。四肢末端にチアノーゼが軽度みられる。" : Kot(4) = "<! 0 ->児に優先して行うケアはどれか。"
            GoTo L0
        End If


        ' Session 2, question 82. Da(1) is On, so the answer is "2".
        If mm = 2097082 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->作業所の見学を計画する。" : Da(1) = "<! 2 On ->外泊中の生活について尋ねる。" : Da(2) = "<! 3 Off ->幻聴があるので話しかけない。" : Da(3) = "<! 4 Off ->１日の活動の時間割を看護師が作成する。"
            If com = 3 Then GoTo L0
            ' This starts the set 2097082 to 2097084. Here the follow-on and the question share
            ' Kot(3).
            Kot(0) = "<! $Da 97 $pm $mon 82 $Kot 2 $no 2097082 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->５８歳の男性。統合失調症。１７年前に入院し、現在は開放病棟に入院している。常に幻聴があるが、日常生活に支障はない。病棟では作業療法に参加している以外に活動はせず、決まった患者と決まった場所に座って過ごしている。退院後１人暮らしをする予定の自宅へ週１回の定期的な外泊を繰り返している。" : Kot(3) = "<! 0 ->患者は外泊を定期的に行っているが、今後の治療や新たな活動について話そうとすると「今テレビで私のことを放送しているから待って」と避ける様子がみられる。患者への対応で最も適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 83. Da(0) is On, so the answer is "1".
        If mm = 2097083 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->否　認" : Da(1) = "<! 2 Off ->投　影" : Da(2) = "<! 3 Off ->同一化" : Da(3) = "<! 4 Off ->昇　華"
            If com = 3 Then GoTo L0
            ' Unlike 2097082, the follow-on and the question are split across Kot(3) and Kot(4)
            ' here.
            Kot(0) = "<! $Da 97 $pm $mon 83 $Kot 1 $no 2097083 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->５８歳の男性。統合失調症。１７年前に入院し、現在は開放病棟に入院している。常に幻聴があるが、日常生活に支障はない。病棟では作業療法に参加している以外に活動はせず、決まった患者と決まった場所に座って過ごしている。退院後１人暮らしをする予定の自宅へ週１回の定期的な外泊を繰り返している。" : Kot(3) = "<! 0 ->現在の患者は身長１６９cm、体重６３kg。この２か月間で体重が５kg増加した。患者に体重が増えたことを注意しても「別にそんなことはないよ。大丈夫だよ。食べてないよ」と逃げてしまう。" : Kot(4) = "<! 0 ->患者の発言の解釈で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 84. Da(2) is On, so the answer is "3".
        If mm = 2097084 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->睡　眠" : Da(1) = "<! 2 Off ->運　動" : Da(2) = "<! 3 On ->血糖値" : Da(3) = "<! 4 Off ->血中コレステロール値"
            If com = 3 Then GoTo L0
            ' Four question lines are rendered, Kot(1) to Kot(4).
            Kot(0) = "<! $Da 97 $pm $mon 84 $Kot 3 $no 2097084 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->５８歳の男性。統合失調症。１７年前に入院し、現在は開放病棟に入院している。常に幻聴があるが、日常生活に支障はない。病棟では作業療法に参加している以外に活動はせず、決まった患者と決まった場所に座って過ごしている。退院後１人暮らしをする予定の自宅へ週１回の定期的な外泊を繰り返している。" : Kot(3) = "<! 0 ->血液検査の結果、空腹時血糖１２０mg/dl、総コレステロール１８０mg/dl、トリグリセライド２３０mg/dlであった。患者は１か月前から非定型抗精神病薬の服用を開始している。" : Kot(4) = "<! 0 ->今後最も注意すべき観察項目はどれか。"
            GoTo L0
        End If


        ' Session 2, question 85. Da(0) is On, so the answer is "1".
        If mm = 2097085 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 On ->躁状態" : Da(1) = "<! 2 Off ->緘黙状態" : Da(2) = "<! 3 Off ->せん妄状態" : Da(3) = "<! 4 Off ->幻覚妄想状態"
            If com = 3 Then GoTo L0
            ' This starts the set 2097085 to 2097087. The case in Kot(2) is repeated in each
            ' block.
            Kot(0) = "<! $Da 97 $pm $mon 85 $Kot 1 $no 2097085 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->３５歳の男性。浪費と近所の人に対する暴力のため入院した。２０歳代から精神科外来に通院し、気分安定（感情調整）薬が処方されているが、服薬を中断して入退院を繰り返している。入院には同意しているが、看護師に対して大声を出して威嚇し、足で蹴ろうとする。食事と水分は、この５日間ほとんど摂っていない。" : Kot(3) = "<! 0 ->この時点の患者のアセスメントで正しいのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 86. Da(2) is On, so the answer is "3".
        If mm = 2097086 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->排　泄" : Da(1) = "<! 2 Off ->体　重" : Da(2) = "<! 3 On ->発　熱" : Da(3) = "<! 4 Off ->嘔　気"
            If com = 3 Then GoTo L0
            ' Kot(1) to Kot(4) are filled, so the page loop stops at the empty Kot(5).
            Kot(0) = "<! $Da 97 $pm $mon 86 $Kot 3 $no 2097086 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->３５歳の男性。浪費と近所の人に対する暴力のため入院した。２０歳代から精神科外来に通院し、気分安定（感情調整）薬が処方されているが、服薬を中断して入退院を繰り返している。入院には同意しているが、看護師に対して大声を出して威嚇し、足で蹴ろうとする。食事と水分は、この５日間ほとんど摂っていない。" : Kot(3) = "<! 0 ->患者は服薬を勧める看護師に「おまえは俺を廃人にしようとしている。俺をだまそうとしてもそうはいかない」と激しく攻撃したため、患者に必要性を説明した上で抗精神病薬を点滴静脈内注射し、休息を確保することになった。" : Kot(4) = "<! 0 ->最も優先される観察項目はどれか。"
            GoTo L0
        End If


        ' Session 2, question 87. Da(3) is On, so the answer is "4".
        If mm = 2097087 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->「薬をやめてみますか」" : Da(1) = "<! 2 Off ->「主治医に言ってください」" : Da(2) = "<! 3 Off ->「気にしない方がよいですよ」" : Da(3) = "<! 4 On ->「どの薬を飲むとそうなりますか」"
            If com = 3 Then GoTo L0
            ' The set's third block follows the same four-line layout.
            Kot(0) = "<! $Da 97 $pm $mon 87 $Kot 4 $no 2097087 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->３５歳の男性。浪費と近所の人に対する暴力のため入院した。２０歳代から精神科外来に通院し、気分安定（感情調整）薬が処方されているが、服薬を中断して入退院を繰り返している。入院には同意しているが、看護師に対して大声を出して威嚇し、足で蹴ろうとする。食事と水分は、この５日間ほとんど摂っていない。" : Kot(3) = "<! 0 ->入院後５週が経過し、患者は規則的に気分安定（感情調整）薬の内服を行うようになり、穏やかにスタッフや患者と会話ができるようになった。現在、朝と就寝前の２回、合計４種類の錠剤を自己管理で内服している。ある朝、担当看護師に「薬を飲むと口がピリピリする」と相談があった。" : Kot(4) = "<! 0 ->この時の対応で適切なのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 88. Da(3) is On, so the answer is "4".
        If mm = 2097088 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->措置入院" : Da(1) = "<! 2 Off ->応急入院" : Da(2) = "<! 3 Off ->医療保護入院" : Da(3) = "<! 4 On ->任意入院"
            If com = 3 Then GoTo L0
            ' This starts the final set, 2097088 to 2097090. The case text in Kot(2) is copied
            ' into all three.
            Kot(0) = "<! $Da 97 $pm $mon 88 $Kot 4 $no 2097088 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->５２歳の男性。会社員。９年前にアルコール依存症のために入院し、３か月のアルコール依存症リハビリテーションプログラムを受け退院した。退院後は自助グループに参加しながら順調に断酒を続けていたが、最近の半年間は参加していなかった。５日前から連続飲酒を始め、やめることができずに家族に付き添われて精神科病院を受診した。患者は、医師の説得に応じて２度目の入院をした。" : Kot(3) = "<! 0 ->入院形態はどれか。"
            GoTo L0
        End If


        ' Session 2, question 89. Da(1) is On, so the answer is "2".
        If mm = 2097089 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->肝性脳症" : Da(1) = "<! 2 On ->振戦せん妄" : Da(2) = "<! 3 Off ->ウェルニッケ脳症" : Da(3) = "<! 4 Off ->アルコール性認知（痴呆）症"
            If com = 3 Then GoTo L0
            ' Four question lines are rendered: the lead-in, the case, the follow-on and the
            ' question.
            Kot(0) = "<! $Da 97 $pm $mon 89 $Kot 2 $no 2097089 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->５２歳の男性。会社員。９年前にアルコール依存症のために入院し、３か月のアルコール依存症リハビリテーションプログラムを受け退院した。退院後は自助グループに参加しながら順調に断酒を続けていたが、最近の半年間は参加していなかった。５日前から連続飲酒を始め、やめることができずに家族に付き添われて精神科病院を受診した。患者は、医師の説得に応じて２度目の入院をした。" : Kot(3) = "<! 0 ->入院直後から粗大な全身の震え、不眠、多量発汗がみられた。眼振はなかった。前回の入院時には、入院３日に「壁中に虫がはい回っている」と訴え落ち着かない状況があった。" : Kot(4) = "<! 0 ->今後の状態で最も予測されるのはどれか。"
            GoTo L0
        End If


        ' Session 2, question 90, the last block in the chain. Da(2) is On, so the answer is "3".
        If mm = 2097090 Then
            St2 = "状況設定問題"
            If com = 2 Then GoTo L0
            Da(0) = "<! 1 Off ->「なぜ飲酒したのですか」" : Da(1) = "<! 2 Off ->「強い断酒の意志を持つとうまくいきます」" : Da(2) = "<! 3 On ->「もう一度自助グループに参加しましょう」" : Da(3) = "<! 4 Off ->「退院後すぐ会社復帰すればやめられます」"
            If com = 3 Then GoTo L0
            ' This last block has no GoTo L0; control falls straight through to L0 below.
            Kot(0) = "<! $Da 97 $pm $mon 90 $Kot 3 $no 2097090 ->" : Kot(1) = "<! 0 ->次の文を読み、答えよ。" : Kot(2) = "<! 0 ->５２歳の男性。会社員。９年前にアルコール依存症のために入院し、３か月のアルコール依存症リハビリテーションプログラムを受け退院した。退院後は自助グループに参加しながら順調に断酒を続けていたが、最近の半年間は参加していなかった。５日前から連続飲酒を始め、やめることができずに家族に付き添われて精神科病院を受診した。患者は、医師の説得に応じて２度目の入院をした。" : Kot(3) = "<! 0 ->入院１０日、患者は自信なさそうに「９年間もやめられたのに、どうしたんだろう。これからどうやってお酒をやめていけばいいのだろう」と看護師に相談した。" : Kot(4) = "<! 0 ->この時の対応で適切なのはどれか。"
        End If

    ' Every block jumps here, and the last block reaches it by falling through. An unknown mm also
    ' arrives here, with St2 still "?" and every slot still empty.
    L0:

        ' This is the return value for com = 2. The later steps overwrite it for the other modes.
        c_097_kango_kokusi = St2


        ' A category-only call derives no answer and leaves Siken_Kotae as it was.
        If com = 2 Then Exit Function

        ' The answer string lists the numbers of the correct choices in ascending order: "3" for
        ' 1097001, "14Or" for 1097038.
        St1 = "" : w = "On"
        ' The scan runs at most twice. The first pass looks for "On" in each choice line. If any
        ' choice has it, the digits found so far are the answer and the loop stops. Only when no
        ' choice has "On" does the second pass look for "oNOr", append "Or" and stop. InStr
        ' compares case-sensitively under VB's default binary comparison, and the markers depend
        ' on that: under Option Compare Text, the "oN" inside "$oNOr" would already match "On" on
        ' the first pass. Any capital O followed by lowercase n in a choice's text or image path
        ' would count that choice as correct.
        Do
            ' InStr returns a 1-based position, or 0 if the text is absent. Any position above 0
            ' counts, so the marker is matched anywhere in the line, not only inside the "<! ->"
            ' tag.
            wari = InStr(Da(0), w) : If 0 < wari Then St1 = St1 & "1"
            ' The slots are tested from Da(0) up, which is why the digits come out in ascending
            ' order. With On markers in Da(3) and Da(0), St1 grows "1" then "14", never "41".
            wari = InStr(Da(1), w) : If 0 < wari Then St1 = St1 & "2"
            ' For 1097001 this is the test that succeeds. In "<! 3 On ->" the text "On" starts at
            ' position 6, so wari is 6, which is above 0, and St1 becomes "3".
            wari = InStr(Da(2), w) : If 0 < wari Then St1 = St1 & "3"
            ' On the second pass for 1097038, "oNOr" starts at position 7 of Da(3)'s "<! 4 $oNOr
            ' ->". Da(0) has already added "1", so St1 becomes "14" before "Or" is appended.
            wari = InStr(Da(3), w) : If 0 < wari Then St1 = St1 & "4"
            ' Da(4) is checked so that a fifth choice could be reported as correct. Da(5) is never
            ' scanned, so a sixth choice could appear on the page but never be returned as
            ' correct.
            wari = InStr(Da(4), w) : If 0 < wari Then St1 = St1 & "5"
            ' If mm matched no block, every Da slot is still empty when the loop gets here. Both
            ' passes find nothing, so com = 3 returns "Or" for an unknown number, not "?".
            If w = "oNOr" Then St1 = St1 & "Or" : Exit Do
            ' Once the first pass has found "On" markers, the loop ends, and any "oNOr" markers in
            ' the same question are ignored.
            If St1 <> "" Then Exit Do
            ' This line is reached only when the first pass found nothing. St1 is therefore still
            ' "" as the second pass starts, and its digits form the whole answer ahead of "Or".
            w = "oNOr"
        Loop

        ' For com = 3 this is the final result. In page mode it is overwritten by the page below.
        c_097_kango_kokusi = St1
        ' This is set for both com = 3 and page mode, before the page mode starts building HTML.
        c_m_01_kaigo.Siken_Kotae = St1

        ' An answer-only call skips the HTML build, so Siken_naiyo keeps whatever it held before.
        If com = 3 Then GoTo L1

        ' The header from Kot(0) goes first, ahead of the <html> tag, so it is the first line of
        ' the returned text. The loop below starts at 1 and does not repeat it.
        St2 = Kot(0) & vbCrLf
        ' The title element is left empty. The page's only visible text is its question lines and
        ' choices.
        St2 = St2 & "<html><head><title></title></head><body>" & vbCrLf
        ' The font face and size apply to the whole page. The "@" marks around the values become
        ' double quotes at the end.
        St2 = St2 & "<font face=@ＭＳ ゴシック@ size=4><B><p class=MsoNormal>" & vbCrLf
        ' The style block sets a line height of 150% for the page body.
        St2 = St2 & "<style type=@text/css@> <!-- body {line-height : 150% ; } --></style>" & vbCrLf

        ' Question lines are written until the first empty Kot slot. A gap in the slots hides
        ' every line after it. Each line gets a full-width space indent and a <BR>.
        For I = 1 To 5
            ' For 2097045 all five slots are filled, so the loop runs to I = 5 and never exits
            ' early. For a one-line question it exits at I = 2.
            If Kot(I) = "" Then Exit For
            ' The full-width space at the start of each line gives every question line the same
            ' indent. The Kot tag itself is written into the page unchanged.
            St2 = St2 & "　" & Kot(I) & vbCrLf
            ' Each question line gets its own <BR>, so five lines produce five breaks. A text that
            ' runs on from one slot to the next still breaks between them.
            St2 = St2 & "<BR>" & vbCrLf
        Next I

        ' The layout is chosen from Da(0) alone. If the first choice contains "$oi" (an image
        ' path), every choice is drawn as a numbered picture block; otherwise every choice goes
        ' into a numbered list. All four choices of a question must therefore be pictures, or none
        ' of them.
        wari = InStr(Da(0), "$oi")


        ' Zero also covers an empty Da(0). An unknown mm in page mode therefore takes this branch
        ' and produces an empty <ol></ol>, with an empty header line and no question lines.
        If wari = 0 Then
            ' The <ol> list numbers text choices 1, 2, 3 by itself. The "<! n On ->" tag of each
            ' choice is passed into the page unchanged.
            St2 = St2 & "<ol>" & vbCrLf
            ' The bound of 5 lets up to six text choices be listed, one more than the answer scan
            ' reports on.
            For I = 0 To 5
                ' Choices are written until the first empty Da slot, so choices must fill the
                ' slots from Da(0) with no gap.
                If Da(I) = "" Then Exit For
                ' Each list item starts with a full-width space, followed by the whole Da line
                ' including its "<! n On ->" or "<! n Off ->" tag.
                St2 = St2 & "<li>　" & Da(I) & vbCrLf
            Next I
            ' The list is closed even when it is empty, so the page structure is the same for a
            ' question with no choices.
            St2 = St2 & "</ol>" & vbCrLf
        Else
            ' Picture choices get no list. Each one gets its own number line and picture, with
            ' blank lines between them.
            St2 = St2 & "<BR>" & vbCrLf
            ' The same six-slot bound as the text branch applies. Picture choices must also fill
            ' Da from slot 0 with no gap.
            For I = 0 To 5
                ' The first empty slot ends the picture blocks. With four picture choices the loop
                ' stops at I = 4, after labels "1" to "4".
                If Da(I) = "" Then Exit For
                ' Mid("12345", I + 1, 1) gives "1" for Da(0) through "5" for Da(4). For Da(5) it
                ' returns "", so a sixth picture choice would appear with no number.
                St2 = St2 & Mid("12345", I + 1, 1) & ".　<BR>" & vbCrLf
                ' <BR clear="all"> moves the next number below a picture aligned to the side,
                ' instead of beside it.
                St2 = St2 & Da(I) & " <BR clear=@all@><BR>" & vbCrLf
            Next I
        End If


        ' A trailing break with an indent leaves space after the last choice before the page
        ' closes.
        St2 = St2 & "<BR>　" & vbCrLf


        ' The closing tags match the font, bold and paragraph tags opened at the top of the page.
        St2 = St2 & "</p></B></font></body></html>" & vbCrLf

        ' "$oi" is replaced before "@". An "@" inside the directory path itself would therefore
        ' also become a double quote in the next step. For example, "$oi\097\097am025_0.jpg"
        ' becomes "<current directory>\097\097am025_0.jpg".
        St2 = Replace(St2, "$oi", path)
        ' Every "@" in the page becomes a double quote. This includes any "@" in question or
        ' choice text, so that text cannot show a literal "@". Keeping quotes as "@" until here is
        ' what lets the tags above be written without doubled quote marks.
        St2 = Replace(St2, "@", ChrW(34))
        ' This is the page-mode result. It replaces both the category and the answer that were
        ' returned earlier in the function.
        c_097_kango_kokusi = St2
        ' Only page mode sets this; com = 2 and com = 3 never reach this line.
        c_m_01_kaigo.Siken_naiyo = St2

' Answer-only calls land here with St1 as the result.
L1:


    End Function

End Module
