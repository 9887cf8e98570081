Partial  Module c_m_03_kaigo_H
    ''' <summary>
    ''' Looks up one exam question by its number mm and returns text chosen by com. com = 2 returns
    ''' only the subject name. com = 3 returns the correct choice number or numbers as a string. Any
    ''' other com returns a small HTML page with the question, the five choices and any footnotes.
    ''' Each call also writes results into fields of c_m_01_kaigo. St is not read anywhere in this
    ''' function.
    ''' </summary>
    Public Function c_22_kaigo(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String

        ' MM_Ten(4) declares five slots, 0 through 4, one per choice; slot k holds choice k+1. In
        ' VB.NET the trailing As String applies to every name in this list, so the txt variables
        ' are strings too.
        Dim MM_Ten(4), txt0, txt1, txt2, txt4 As String
        ' s_q plays three roles: the starting subject name, the starting question text, and the
        ' return value when mm is outside 22001 to 22120. A caller that tests the result against
        ' "?" relies on this one constant, so changing it changes all three at once.
        Const s_q As String = "?"

        ' Every question starts from these defaults. txt2 and txt4 start empty, so a question that
        ' sets no column header and no footnotes prints nothing extra there.
        txt0 = s_q
        ' Each mm from 22001 through 22120 has a block that replaces txt1 before output, and txt1
        ' is read only when the HTML page is built. A com = 2 or com = 3 caller therefore never
        ' sees this default.
        txt1 = s_q
        ' Setting txt2 to an empty string makes the later "<BR>" + txt2 yield exactly "<BR>" for
        ' the 119 entries that never assign txt2. Only 22005 puts a column header here.
        txt2 = ""
        ' With txt4 empty, the footnote line of the page becomes "<BR>" plus a full-width space
        ' and a line break. Pages without notes still get that one break after the list.
        txt4 = ""

        ' "?" is the result whenever mm is out of range, so a caller can tell that no question was
        ' found.
        c_22_kaigo = s_q

        '**************************** 22001==　ここから

        '  $DA	：　データファイル Ａ列（系列・教科・科目名）
        '　$Kai	：　問題の回数（Ｂ列）
        '　A列の「系列・教科・科目名が同じ時」は、Ｂ列に何回目かを記す
        '　$mon：　年度

        If mm < 22001 Then GoTo Error_Exit1
        ' Together with the lower check, only 22001 through 22120 get past. Anything else returns
        ' "?" and leaves every c_m_01_kaigo field as an earlier call left it.
        If mm > 22120 Then GoTo Error_Exit1

        ' The header is declared only after the range checks, so an out-of-range mm never assigns
        ' it. Every header line below overwrites it in turn. A lookup for 22120 passes through all
        ' 120 assignments before its own If matches.
        Dim Siken_Kubun As String '試験区分
        '''**************************** 22001
        Siken_Kubun = "$DA2010 $mon 1 $Kai 3 "

        ' Each block below follows the same pattern. It sets the subject name, leaves early for
        ' com = 2, fills the question text and the five choices, then jumps to the output code.
        ' The Siken_Kubun line just before each If carries that question's header, and it must
        ' stay above its own If.
        If mm = 22001 Then
            '$x=$1={22002}<!-- $DA社会福祉概論 -->
            txt0 = "社会福祉概論"
            ' The subject name is set before this check so that com = 2 still gets it. The
            ' question text and choices are then never filled, and the output code stops before
            ' reading them.
            If com = 2 Then GoTo Label_Next_Com_2
            ' The "<! ... ->" prefix opens with "<!" but not "<!--", so HTML parsers read it as a
            ' comment that ends at the first ">". The prefix is hidden on the page, while the text
            ' after it shows.
            txt1 = "<! $p H 0 ->平成12年の「社会福祉事業法等改正」（注）に関する次の記述のうち、適切なものを一つ選びなさい。"
            ' The number inside each marker is only written into the page. The answer digit comes
            ' from the slot index, so moving a choice to another slot changes the reported answer
            ' even if its marker number stays.
            MM_Ten(0) = "<! 1 $Off ->第一種社会福祉事業の経営主体から市町村が除外された。"
            ' For 22001, slots 0, 1, 3 and 4 carry "$Off" and slot 2 carries "$On", so com = 3
            ' gets "3". If this slot-1 text were also switched to "$On", the answer would become
            ' "23".
            MM_Ten(1) = "<! 2 $Off ->第一種社会福祉事業の経営主体になれるものとして、株式会社が追加された。"
            ' Only the "$On" text in a choice is searched for when the answer is built. "$Off"
            ' never matches, because the third character differs.
            MM_Ten(2) = "<! 3 $On ->身体障害者福祉法や知的障害者福祉法に基づく福祉サービスの利用は、措置制度から「支援費制度」へ移行することとなった。"
            MM_Ten(3) = "<! 4 $Off ->社会福祉法人設立に当たっての施設の規模や資産の要件が引き上げられた。"
            ' Slot 4 is the last index that MM_Ten(4) provides. The output code checks exactly
            ' five slots and writes exactly five <li> items, so a sixth choice would need the
            ' array size, an InStr line and an <li> line changed together.
            MM_Ten(4) = "<! 5 $Off ->養護老人ホームの利用が、市町村による措置から施設と利用者の直接契約になった。"
            ' Footnotes go in txt4 and print after the choice list. Entries without notes leave
            ' txt4 empty.
            txt4 = "<! $p F 0 ->（注）「社会福祉事業法等改正」とは、「社会福祉増進のための社会福祉事業法等の一部を改正する等の法律」のことである。"

            ' Leaving here is what keeps Siken_Kubun at this question's header. Falling through
            ' would let the next block overwrite it with the next question's number before the
            ' page is built.
            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22002
        Siken_Kubun = "$DA2010 $mon 2 $Kai 3 "
        ' The header line above this If is assigned on every pass through the function, matched or
        ' not. Its value is only read after a GoTo, so it is always the header of the block that
        ' matched.
        If mm = 22002 Then
            '<!- 1_2_100010.txt { $DA } --><!-- $DA社会福祉概論 -->
            txt0 = "社会福祉概論"
            ' For a com = 2 call on 22002, this is the last statement of the block that runs.
            ' txt1, MM_Ten and txt4 keep their starting values ("?", Nothing and "") when control
            ' reaches the labels, and nothing reads them on that path.
            If com = 2 Then GoTo Label_Next_Com_2
            ' 22002 has a single-sentence question with no case text and no footnote. Its one txt1
            ' assignment replaces the "?" default, and txt4 keeps the empty string set at the top.
            txt1 = "<! $p H 0 ->生活保護と介護に関する次の記述のうち、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->生活保護を受給中の介護保険第1号被保険者は介護保険料を納付しなくてもよい。"
            MM_Ten(1) = "<! 2 $Off ->40歳以上65歳未満の生活保護受給者で医療保険に加入していない者は、介護保険に加入することが義務づけられている。"
            ' This is the only "$On" in 22002, so the InStr pass appends just "3" and Siken_Kotae
            ' becomes "3".
            MM_Ten(2) = "<! 3 $On ->生活保護を受給中の障害者は、必要とする介護の状況に応じて、生活保護から介護費用の支給を受けることができる。"
            MM_Ten(3) = "<! 4 $Off ->介護保険施設の入居者は、生活保護が適用されない。"
            MM_Ten(4) = "<! 5 $Off ->生活保護時給者の居宅介護支援は、福祉事務所の社会福祉主事が行なう。"

            ' Jumping from here also skips the If tests for 22003 onward, so no later block can
            ' alter txt0, txt1 or the choices for this call.
            GoTo c_22_kaigo_Print  '出力
        End If


        '**************************** 22003
        Siken_Kubun = "$DA2010 $mon 3 $Kai 3 "
        ' 22003 marks slot 2, which gives the answer "3". Its header just above carries "$mon 3",
        ' which equals mm minus 22000; the headers of the other blocks follow the same numbering.
        If mm = 22003 Then
            '<!- 1_3_100020.txt { $DA } --><!-- $DA社会福祉概論 -->
            txt0 = "社会福祉概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->社会福祉法人に関する次の記述のうち、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->法人は収益事業を行なうことは認められない。"
            MM_Ten(1) = "<! 2 $Off ->法人設立の認可があれば、登記がなくても法人は成立する。"
            MM_Ten(2) = "<! 3 $On ->理事は、その法人の職員を兼務する事ができる。"
            MM_Ten(3) = "<! 4 $Off ->法人は、必要に応じて監事を置く事ができる。"
            MM_Ten(4) = "<! 5 $Off ->入所施設を経営する法人は、解散する事はできない。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22004
        Siken_Kubun = "$DA2010 $mon 4 $Kai 2 "
        ' 22004 marks slot 1, so the answer string is "2". On the HTML path, the first page line
        ' for this entry reads "<!- $DA2010 $mon 4 $Kai 2  社会福祉概論 -->".
        If mm = 22004 Then
            '<!- 1_4_100020.txt { $DA } --><!-- $DA社会福祉概論 -->
            txt0 = "社会福祉概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->社会福祉におけるサービス等の提供方法に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->介護保険制度における保険給付では、福祉用具の貸与や購入費の支給は行なわれていない。"
            MM_Ten(1) = "<! 2 $On ->生活保護における生活扶助は、原則として金銭給付である。"
            MM_Ten(2) = "<! 3 $Off ->概算払いとは、利用者が費用をいったん金額立て替え、後に利用者負担分を除いた分の払い戻しを受ける方式である。"
            MM_Ten(3) = "<! 4 $Off ->償還払いとは、費用の見込額を利用者に交付し、サービス利用後に清算する方式である。"
            MM_Ten(4) = "<! 5 $Off ->契約制度の代表的な例として、児童福祉法による児童自立支援施設入所がある。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22005
        Siken_Kubun = "$DA2010 $mon 5 $Kai 1 "
        ' 22005 is the entry whose page carries a column header. The first choice is marked, so
        ' com = 3 gives "1". The HTML path inserts "<BR>" plus the Ａ Ｂ Ｃ row between the question
        ' and the list.
        If mm = 22005 Then
            '<!- 1_5_100020.txt { $DA } --><!-- $DA社会福祉概論 -->
            txt0 = "社会福祉概論"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Long question text is built by appending to txt1. The pieces are HTML fragments,
            ' with <BR> for line breaks and <BR><BR> for a blank line. Nothing is escaped, so a
            ' "<" or "&" in the wording would be read as markup.
            txt1 = "<! $p H 0 ->社会保障給付費に関する次の記述の空欄Ａ, Ｂ. Ｃに該当する語句の組み合わせとして、正しいものを一つ選びなさい。"
            ' Each appended piece carries its own leading <BR>, so the line layout of the question
            ' lives in the data itself. Removing a leading <BR> would join that sentence onto the
            ' previous line of the page.
            txt1 = txt1 + "<BR><BR>　平成１２年度と平成１８年度の我が国の制度別社会保障給付費の構成比を比較すると、（ Ａ ）は平成１２年度５０．１％ 、平成１８年度５１．４％となっており、最も高い割合で推移している。"
            txt1 = txt1 + "<BR>　次いで高い割合を示している（ Ｂ ）も１８．７％から１８．６％とほぼ同水準で推移している。また、老人保健は、１３．４％から１１．６％とその割合をわずかに低下させている。"
            ' This last sentence has no trailing break. The break before the column header comes
            ' from the "<BR>" that the output code puts in front of txt2.
            txt1 = txt1 + "<BR>　一方 （ Ｃ ）は４．２％から６．７％と、その構成比を増加させている。"

            ' Combination choices use a run of dashes between the parts. The header row in txt2
            ' names the three columns.
            MM_Ten(0) = "<! 1 $On ->年金保険――――医療保険――――介護保険"
            ' The five choices differ only in the order of the same three names. The "$On" marker
            ' on slot 0 alone decides which ordering is reported as correct.
            MM_Ten(1) = "<! 2 $Off ->年金保険――――介護保険――――医療保険"
            MM_Ten(2) = "<! 3 $Off ->介護保険――――年金保険――――医療保険"
            MM_Ten(3) = "<! 4 $Off ->医療保険――――介護保険――――年金保険"
            MM_Ten(4) = "<! 5 $Off ->医療保険――――年金保険――――介護保険"

            ' Among the entries here, only this one sets txt2. It prints after the question text
            ' and before the list, following the <BR> added in the output code.
            txt2 = "　　　<! $p R 0 ->Ａ　　　　　　　Ｂ　　　　　　　Ｃ"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22006
        Siken_Kubun = "$DA2010 $mon 6 $Kai 5 "
        ' 22006 marks slot 4, so txtKotae is "5", the highest digit the answer string can contain.
        If mm = 22006 Then
            '<!- 1_6_100020.txt { $DA } --><!-- $DA社会福祉概論 -->
            txt0 = "社会福祉概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->市町村が保険者となる国民健康保険制度に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->疾病手当金の支給が義務づけられている。"
            MM_Ten(1) = "<! 2 $Off ->一部負担金の割合は、年齢や所得にかかわりなく３割である。"
            MM_Ten(2) = "<! 3 $Off ->健康保険とは異なり、出産育児一時金は支給されない。"
            MM_Ten(3) = "<! 4 $Off ->保険料の算定は、世帯の負担能力に応じた応能負担方式によって統一されている。"
            MM_Ten(4) = "<! 5 $On ->高額入用費の自己負担限度額は、健康保険と同じである。"

            GoTo c_22_kaigo_Print  '出力
        End If
        '**************************** 22007
        Siken_Kubun = "$DA2010 $mon 7 $Kai 1 "
        ' 22007 marks slot 0, which gives "1". Its txt4 carries two notes. The marks （注Ａ） and （注Ｂ）
        ' in the choices match the notes by text only, and no code links them.
        If mm = 22007 Then
            '<!- 1_7_100020.txt { $DA } --><!-- $DA社会福祉概論 -->
            txt0 = "社会福祉概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->福祉・介護サービスの人材確保に関する次の記述のうち、正しいものを一つ選びなさい。"
            ' A choice may point at a note mark such as （注Ａ）. The matching note text is in txt4 of
            ' the same block.
            MM_Ten(0) = "<! 1 $On ->「福祉人材確保指針」（注Ａ）の見直し（平成１９年度）では、ライフスタイルに応じた働きやすい労働環境の整備などが盛り込まれた。"
            MM_Ten(1) = "<! 2 $Off ->「福祉人材確保指針」に基づき、国は３年に一度、介護福祉士の需給見通しを明らかにしなければならない。"
            MM_Ten(2) = "<! 3 $Off ->「介護従事者処遇改善法」（注Ｂ）（平成２０年）により、都道府県に福祉人材センターが設置されることになった。"
            MM_Ten(3) = "<! 4 $Off ->介護報酬改定（平成２１年度）では、介護従事者確保のための報酬の引き上げは見送られた。"
            MM_Ten(4) = "<! 5 $Off ->外国人介護従事者の受け入れの為、介護保険法改正（平成２０年）で出身国で医療又は介護の資格を取得していれば介護福祉士資格取得者とみなすこととされた。"

            ' Several footnotes are joined into one txt4, with <BR> starting each one after the
            ' first.
            txt4 = "<! $p F 0 ->（注Ａ）「福祉人材確保指針」とは、社会福祉法第８９条による「社会福祉事業に従事する者の確保を図るための措置に関する基本的な指針」のことである。"
            ' Appending with + keeps the （注Ａ） text assigned on the line above. A plain = here
            ' would leave only the second note.
            txt4 = txt4 + "<BR>（注Ｂ）「介護従事者処遇改善法」とは、 「介護従事者等の人材確保のための介護従事者等の処遇改善に関する法律」のことである。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22008
        Siken_Kubun = "$DA2010 $mon 8 $Kai 4 "
        ' 22008 marks slot 3, so com = 3 returns "4". It has no notes, so its footnote line holds
        ' only the break and the full-width space.
        If mm = 22008 Then
            '<!- 1_8_200020.txt { $DA } --><!-- $DA社会福祉概論 -->
            txt0 = "社会福祉概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->平成１９年の社会福祉士及び介護福祉士法の改正の内容に関する次の記述のうち、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->介護福祉士の行なう「介護等」が、「入浴、排泄、食事その他の介護」へと、より具体的に規定された。"
            MM_Ten(1) = "<! 2 $Off ->欠格事由の規定が廃止された。"
            MM_Ten(2) = "<! 3 $Off ->信用失墜行為の禁止の規定が廃止された。"
            MM_Ten(3) = "<! 4 $On ->新たに資質向上の責務が規定された。"
            MM_Ten(4) = "<! 5 $Off ->介護福祉士の資格が業務独占となった。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22009
        Siken_Kubun = "$DA2010 $mon 9 $Kai 4 "
        ' For 22009, slot 3 carries the marker, which gives "4". Two notes follow the choices on
        ' the page.
        If mm = 22009 Then
            '<!- 1_9_100030.txt { $DA } --><!-- $DA老人福祉論 -->
            txt0 = "老人福祉論"
            ' A com = 2 call for 22009 returns "老人福祉論". It is the first entry here whose subject
            ' differs from the "社会福祉概論" used by 22001 through 22008.
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->一人暮らし高齢者に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->「国民生活基礎調査（平成２０年）」によると、６５歳以上の者のいる「単独世帯」の数は、平成７年に比べて４倍になった。"
            MM_Ten(1) = "<! 2 $Off ->「国民生活基礎調査（平成２０年）」によると、６５歳以上の者のいる世帯構造別の構成割合は、「単独世帯」、「夫婦のみの世帯」、「３世代世帯」の順に多い。"
            MM_Ten(2) = "<! 3 $Off ->「世帯類型に応じた高齢者の生活実態等に関する意識調査」（注Ａ）によると、一人暮らし世帯では、緊急時の連絡先に「となり近所の人」と答える者が最も多い。"
            MM_Ten(3) = "<! 4 $On ->「日本の世帯数の将来推計」（注Ｂ）によると２０３０年（平成４２年）には、世帯主が６５歳以上の世帯のうち単独世帯の割合は、４割近くまで上昇すると見通される。"
            MM_Ten(4) = "<! 5 $Off ->「日本の世帯数の将来推計」によると、２０３０年（平成４２年）なは世帯主が６５歳以上の単独世帯における男性の世帯は約４４０万世帯、女性の世帯は約２８０万世帯になると見通される。"

            ' The two notes are joined with <BR>, so they print on separate lines under the
            ' choices.
            txt4 = "<! $p F 0 ->（注Ａ）「世帯類型に応じた高齢者の生活実態等に関する意識調査」とは内閣府「世帯類型に応じた高齢者の生活実態等に関する意識調査」（平成１７年度）のことである。"
            ' Only the second note starts with <BR>. The txt4 string therefore begins with its "<!
            ' $p F 0 ->" prefix, placed right after the "<BR>" and full-width space written by the
            ' output code.
            txt4 = txt4 + "<BR>（注Ｂ）「日本の世帯数の将来推計」とは国立社会保障・人口問題研究所「日本の世帯数の将来推計（全国推計）」（２００８（平成２０年）年３月推計）のことである。"

            GoTo c_22_kaigo_Print  '出力
        End If


        '**************************** 22010
        Siken_Kubun = "$DA2010 $mon 10 $Kai 1 "
        ' In 22010, each choice text has a space after "->". That space is carried into the page
        ' after the full-width space the list code adds. The marked slot 0 gives the answer "1".
        If mm = 22010 Then
            '<!- 1_10_1000030.txt { $DA } --><!-- $DA老人福祉論 -->
            txt0 = "老人福祉論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->老人福祉法に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On -> 平成２年の改正によって、社会的活動への参加が基本的理念に盛り込まれた。"
            MM_Ten(1) = "<! 2 $Off -> 老人福祉法による福祉の措置は、介護保険制度創設に伴い廃止された。"
            MM_Ten(2) = "<! 3 $Off -> 養護老人ホームの入所要件は、要介護認定を受けている事である。"
            MM_Ten(3) = "<! 4 $Off -> 高齢者用賃貸住宅は、老人福祉法に規定されているものである。"
            MM_Ten(4) = "<! 5 $Off -> 有料老人ホームは、老人福祉施設の一つである。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22011
        Siken_Kubun = "$DA2010 $mon 11 $Kai 1 "
        ' 22011 marks slot 0, so the answer is "1". Siken_Kotae receives "1" on both the com = 3
        ' path and the HTML path.
        If mm = 22011 Then
            '<!- 1_11_1000030.txt { $DA } --><!-- $DA老人福祉論 -->
            txt0 = "老人福祉論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->介護保険の給付に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->医療保険に加入していない４０歳以上６５歳未満の者は、給付を受ける事ができない。"
            MM_Ten(1) = "<! 2 $Off ->加入している保険者の管轄区域を住所としていない者は、その保険者から給付を受けることはない。"
            MM_Ten(2) = "<! 3 $Off ->保険料を１年以上滞納している者は、給付を受けることができない。"
            MM_Ten(3) = "<! 4 $Off ->介護給付は、要介護と認定されるまでは受けることができない。"
            MM_Ten(4) = "<! 5 $Off ->予防給付を受けようとする者は、要介護認定を受けなければならない。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22012
        Siken_Kubun = "$DA2010 $mon 12 $Kai 1 "
        ' 22012 also marks slot 0. A call with com = 1 gets the HTML page as its return value,
        ' while Siken_Kotae still receives "1".
        If mm = 22012 Then
            '<!- 1_12_1000030.txt { $DA } --><!-- $DA老人福祉論 -->
            txt0 = "老人福祉論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->介護保険制度における介護福祉士の位置づけに関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->訪問介護は、「介護福祉士その他政令で定める者」によって行なわれる。"
            MM_Ten(1) = "<! 2 $Off ->訪問介護費の特定事業所加算では、介護福祉士の配置が義務とされている。"
            MM_Ten(2) = "<! 3 $Off ->介護福祉士の配置を要件とした施設介護サービス費の加算はない。"
            MM_Ten(3) = "<! 4 $Off ->小規模多機能型居宅介護は、介護福祉士１人以上の配置が要件である。"
            MM_Ten(4) = "<! 5 $Off ->福祉用具専門相談員になるには、介護福祉士も「福祉用具専門相談員指定講習」を受講しなければならない。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22013
        Siken_Kubun = "$DA2010 $mon 13 $Kai 2 "
        ' In 22013 the second slot holds "$On", so the answer string is "2".
        If mm = 22013 Then
            '<!- 1_13_1000030.txt { $DA } --><!-- $DA老人福祉論 -->
            txt0 = "老人福祉論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->市町村介護保険事業計画に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->市町村地域福祉計画と一体のものとして策定する。"
            MM_Ten(1) = "<! 2 $On ->市町村介護保険事業計画には、各年度における介護保険サービスの種類ごとの見込量を定めることとされている。"
            MM_Ten(2) = "<! 3 $Off ->都道府県知事は、市町村介護保険事業計画のための参酌標準を定める。"
            MM_Ten(3) = "<! 4 $Off ->市町村介護保険事業計画を策定する場合、被保険者の意見を反映させる措置を講じなくてもよい。"
            MM_Ten(4) = "<! 5 $Off ->市町村介護保険事業計画は、５年に一度見直す。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22014
        Siken_Kubun = "$DA2010 $mon 14 $Kai 4 "
        ' 22014 marks slot 3, which gives "4", and carries one note. Its txt4 is a single
        ' assignment, so the page shows one footnote.
        If mm = 22014 Then
            '<!- 1_14_1000030.txt { $DA } --><!-- $DA老人福祉論 -->
            txt0 = "老人福祉論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->利用者の居宅で訪問介護サービスを提供している際、利用者の仙骨部に褥瘡を発見した。訪問介護員の対応に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->不十分な介護の原因と思い、「高齢者虐待防止法」（注）により罰せられる旨、家族に説明した。"
            MM_Ten(1) = "<! 2 $Off ->褥瘡の治療のために、近くの訪問看護ステーションに訪問を依頼した。"
            MM_Ten(2) = "<! 3 $Off ->褥瘡の治療の為に入浴に必要な旨、家族に説明した。"
            MM_Ten(3) = "<! 4 $On ->介護をしている家族に、介護の様子や家族の心身の状況を聞いた。"
            MM_Ten(4) = "<! 5 $Off ->居宅サービス計画の変更のために、サービス担当会議を招集した。"

            ' A single note is assigned directly, with no leading <BR>.
            txt4 = "<! $p F 0 ->（注）「高齢者虐待防止法」とは、「高齢者虐待の防止、高齢者の養護者に対する支援などに関する法律」のことである。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22015
        Siken_Kubun = "$DA2010 $mon 15 $Kai 5 "
        ' For 22015 the marker sits in the last slot, which yields "5".
        If mm = 22015 Then
            '<!- 1_15_1000030.txt { $DA } --><!-- $DA老人福祉論 -->
            txt0 = "老人福祉論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->介護支援専門員に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->介護サービス計画を立案する国家資格である。"
            MM_Ten(1) = "<! 2 $Off ->介護支援専門員になるには、相談業務経験が５年以上あることが必要である。"
            MM_Ten(2) = "<! 3 $Off ->資格は更新制であるが、実務経験があり法令違反等がない者は、申請により更新される。"
            MM_Ten(3) = "<! 4 $Off ->介護支援専門員でなくなった後は、秘密保持義務は課せられない。"
            MM_Ten(4) = "<! 5 $On ->利用者に特定のサービスを利用させることの対償として、居宅サービス事業者から金品の収受をしてはならない。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22016
        Siken_Kubun = "$DA2010 $mon 16 $Kai 3 "
        ' 22016 gives "3" from slot 2. Its header ends in a space, and the print code adds another
        ' before the subject. The page's first line therefore shows two spaces between "$Kai 3"
        ' and "老人福祉論".
        If mm = 22016 Then
            '<!- 1_16_1000030.txt { $DA } --><!-- $DA老人福祉論 -->
            txt0 = "老人福祉論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->公的年金制度に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->基礎年金は、老齢、障害の各基礎年金で構成される。"
            MM_Ten(1) = "<! 2 $Off ->老齢基礎年金は、原則として２０年の保険料納付期間を満たした人に支給される。"
            MM_Ten(2) = "<! 3 $On ->厚生年金と共済年金は、基礎年金に上乗せして給付する制度である。"
            MM_Ten(3) = "<! 4 $Off ->基礎年金の国庫負担の割合は、平成２１年度に３分の１に引き上げられた。"
            MM_Ten(4) = "<! 5 $Off ->国民年金の第３号被保険者とは、被用者年金の被保険者である。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22017
        Siken_Kubun = "$DA2010 $mon 17 $Kai 4 "
        ' 22017 marks slot 3, so txtKotae is "4".
        If mm = 22017 Then
            '<!- 1_17_1000030.txt { $DA } --><!-- $DA老人福祉論 -->
            txt0 = "老人福祉論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->日常生活自立支援事業に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->実施主体は、地域支援包括センターである。"
            MM_Ten(1) = "<! 2 $Off ->専門員は、利用希望者に代わって、事業利用の契約を結ぶ事ができる。"
            MM_Ten(2) = "<! 3 $Off ->生活支援員は、事業の利用者の支援計画を作成する。"
            MM_Ten(3) = "<! 4 $On ->生活支援員は、利用者の依頼によって、日常の金銭管理に伴う預貯金の払い戻し等行なう事ができる。"
            MM_Ten(4) = "<! 5 $Off ->利用料は、市町村が決定する。"

            GoTo c_22_kaigo_Print  '出力
        End If


        '**************************** 22018
        Siken_Kubun = "$DA2010 $mon 18 $Kai 5 "
        ' 22018 asks for the choice that is not appropriate, yet the answer code ignores the
        ' wording of the question. It reports whichever slot has "$On", here slot 4, which gives
        ' "5".
        If mm = 22018 Then
            '<!- 1_18_1000030.txt { $DA } --><!-- $DA老人福祉論 -->
            txt0 = "老人福祉論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->脳梗塞で入院中の７５歳のＥさんが退院予定となった。退院後の在宅生活支援における介護、医療専門職の連携・協働に関する次の記述のうち、適切でないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->個々の専門職は、共通の目的と理念をもって支援する。"
            MM_Ten(1) = "<! 2 $Off ->個々の専門職は、専門性をもって支援する。"
            MM_Ten(2) = "<! 3 $Off ->個々の専門職が自由に意見を述べ合える環境をつくる。"
            MM_Ten(3) = "<! 4 $Off ->介護専門職は、Ｅさんの生活支援情報を各専門職と共有する。"
            MM_Ten(4) = "<! 5 $On ->医療専門職は、退院後もリーダーシップをとり続ける。"

            GoTo c_22_kaigo_Print  '出力
        End If


        '**************************** 22019
        Siken_Kubun = "$DA2010 $mon 19 $Kai 1 "
        ' 22019's choices are short phrases. The marked slot 0 makes the answer "1".
        If mm = 22019 Then
            '<!- 2_19_1000050.txt { $DA } --><!-- $DA障害者福祉論 -->
            txt0 = "障害者福祉論"
            ' For com = 2 this returns "障害者福祉論", the subject shared by 22019 through 22022.
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->次のうち、発達障害支援法が定める発達障害に該当しないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->身体的発達の遅れ"
            MM_Ten(1) = "<! 2 $Off ->アスペルガー症候群その他の広汎性発達障害"
            MM_Ten(2) = "<! 3 $Off ->学習障害"
            MM_Ten(3) = "<! 4 $Off ->自閉症"
            MM_Ten(4) = "<! 5 $Off ->注意欠陥多動性障害"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22020
        Siken_Kubun = "$DA2010 $mon 20 $Kai 5 "
        ' 22020 marks slot 4, so com = 3 returns "5".
        If mm = 22020 Then
            '<!- 2_20_1000050.txt { $DA } --><!-- $DA障害者福祉論 -->
            txt0 = "障害者福祉論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->障害者の手帳に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->療育手帳は、身体障害者福祉法によって規定されている。"
            MM_Ten(1) = "<! 2 $Off ->身体障害者手帳は、１８歳未満のものに交付されない。"
            MM_Ten(2) = "<! 3 $Off ->聴覚障害の身体障害者手帳は障害等級が１級から５級の５段階に分かれている。"
            MM_Ten(3) = "<! 4 $Off ->精神障害者保健福祉手帳は、知的障害者を対象に含んでいる。"
            MM_Ten(4) = "<! 5 $On ->精神障害者保健福祉手帳は、障害等級が１級から３級の３段階に分かれている。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22021
        Siken_Kubun = "$DA2010 $mon 21 $Kai 4 "
        ' 22021 marks slot 3, which gives "4".
        If mm = 22021 Then
            '<!- 2_21_1000050.txt { $DA } --><!-- $DA障害者福祉論 -->
            txt0 = "障害者福祉論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->障害者基本法に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->障害者基本法は「障害者の日」を定めている。"
            MM_Ten(1) = "<! 2 $Off ->市町村障害者計画の策定は、努力義務である。"
            MM_Ten(2) = "<! 3 $Off ->中央障害者施策推進協議会の委員は、厚生労働大臣が任命する。"
            MM_Ten(3) = "<! 4 $On ->障害基本法は、障害を理由とした差別禁止の理念を明示している。"
            MM_Ten(4) = "<! 5 $Off ->政府は、３年ごとに障害者施策の概況の報告書を国会に提出する義務がある。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22022
        Siken_Kubun = "$DA2010 $mon 22 $Kai 2 "
        ' 22022 marks slot 1, which gives "2".
        If mm = 22022 Then
            '<!- 2_22_1000050.txt { $DA } --><!-- $DA障害者福祉論 -->
            txt0 = "障害者福祉論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->障害者の雇用促進等に関する法律についての次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->国、地方公共団体及び特殊法人を除く事業主における法定雇用率は、２．１％である。"
            MM_Ten(1) = "<! 2 $On ->精神障害者を実雇用率に算定できる。"
            MM_Ten(2) = "<! 3 $Off ->職場適応援助者（ジョブコーチ）は、平成１７年の法改正により創設された。"
            MM_Ten(3) = "<! 4 $Off ->国、地方公共団体の法定雇用率は、一般の民間企業より低く定めらている。"
            MM_Ten(4) = "<! 5 $Off ->発達障害支援法に規定する発達障害者は、職場適応援助者（ジョブコーチ）の対象とならない。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22023
        Siken_Kubun = "$DA2010 $mon 23 $Kai 4 "
        ' 22023 marks slot 3, so the answer is "4". As with 22018, the negative wording of the
        ' question has no effect on how the answer is derived.
        If mm = 22023 Then
            '<!- 2_23_1000040.txt { $DA } --><!-- $DAリハビリテーション論 -->
            txt0 = "リハビリテーション論"
            ' A com = 2 call for any mm from 22023 to 22026 returns "リハビリテーション論".
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->国際生活機能分類（ Ｉ Ｃ Ｆ）に関する次の記述のうち、誤っているものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->活動とは、個人による課題や行為の遂行のことである。"
            MM_Ten(1) = "<! 2 $Off ->環境因子は、背景因子に含まれる。"
            MM_Ten(2) = "<! 3 $Off ->参加とは、生活、人生場面への関わりのことである。"
            MM_Ten(3) = "<! 4 $On ->精神機能は、身体構造に含まれる。"
            MM_Ten(4) = "<! 5 $Off ->福祉サービスは、環境因子に含まれる。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22024
        Siken_Kubun = "$DA2010 $mon 24 $Kai 2 "
        ' 22024 gives "2" from slot 1.
        If mm = 22024 Then
            '<!- 2_24_1000040.txt { $DA } --><!-- $DAリハビリテーション論 -->
            txt0 = "リハビリテーション論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->パーキンソン病の症状に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->主症状は、関節の炎症、疼痛、腫脹である。"
            MM_Ten(1) = "<! 2 $On ->歩き始めに、すくみ足がみられる。"
            MM_Ten(2) = "<! 3 $Off ->歩行の特徴は歩幅を広げて、下腹を大きく外側に回すことである。"
            MM_Ten(3) = "<! 4 $Off ->手の運動は円滑である。"
            MM_Ten(4) = "<! 5 $Off ->まばたきが多くなる。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22025
        Siken_Kubun = "$DA2010 $mon 25 $Kai 3 "
        ' 22025 gives "3" from slot 2.
        If mm = 22025 Then
            '<!- 2_25_1000040.txt { $DA } --><!-- $DAリハビリテーション論 -->
            txt0 = "リハビリテーション論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->リハビリテーションの専門職に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->理学療法士は、主に家事動作訓練を行なう。"
            MM_Ten(1) = "<! 2 $Off ->作業療法士は、主に歩行訓練を行なう。"
            MM_Ten(2) = "<! 3 $On ->義肢装具士は、義肢装具の採型、製作、適合を行なう。"
            MM_Ten(3) = "<! 4 $Off ->言語聴覚士は、生活全般に渡る訓練を行なう。"
            MM_Ten(4) = "<! 5 $Off ->視能訓練士は、嚥下障害のリハビリテーション評価を行なう。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22026
        Siken_Kubun = "$DA2010 $mon 26 $Kai 1 "
        ' 22026 marks slot 0, so the answer string is "1".
        If mm = 22026 Then
            '<!- 2_26_1000040.txt { $DA } --><!-- $DAリハビリテーション論 -->
            txt0 = "リハビリテーション論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->片麻痺の人の調理動作に関する次の記述のうち、適切でないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->食器を洗う場合はりーチャーを用いる。"
            MM_Ten(1) = "<! 2 $Off ->肉など包丁で切りにくいものは、キッチンバサミを用いる。"
            MM_Ten(2) = "<! 3 $Off ->ワンタッチで開閉できる蛇口を取り付ける。"
            MM_Ten(3) = "<! 4 $Off ->食材を包丁で切る場合は、釘つきまな板を用いる。"
            MM_Ten(4) = "<! 5 $Off ->立体姿勢が不安定であれば、椅子に座って調理する。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22027
        Siken_Kubun = "$DA2010 $mon 27 $Kai 3 "
        ' 22027 opens the group whose txt0 is "社会福祉援助技術", running through 22034. A com = 2 call
        ' returns that name, and c_m_01_kaigo.Siken_Kubun receives it. The marked slot 2 gives
        ' "3".
        If mm = 22027 Then
            '<!- 2_27_1000040.txt { $DA } --><!-- $DA社会福祉援助技術 -->
            txt0 = "社会福祉援助技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->介護福祉士が活用する社会福祉援助技術に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->社会福祉援助技術を活用するに当たっては、社会福祉士の指導の下で取り組む"
            MM_Ten(1) = "<! 2 $Off ->在宅介護の場面では、間接援助技術を中心に取り組む"
            MM_Ten(2) = "<! 3 $On ->生活全体の関連から、利用者の問題状況をとらえる視点を重視する。"
            MM_Ten(3) = "<! 4 $Off ->援助活動の場が地域に広がり、社会福祉援助技術を活用する機会は減少した。"
            MM_Ten(4) = "<! 5 $Off ->介護支援専門員業務を行なう場面では、社会福祉援助技術を必要としない。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22028
        Siken_Kubun = "$DA2010 $mon 28 $Kai 1 "
        ' 22028 marks slot 0, which gives "1".
        If mm = 22028 Then
            '<!- 2_28_1000040.txt { $DA } --><!-- $DA社会福祉援助技術 -->
            txt0 = "社会福祉援助技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->個別援助技術の基本概念に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->バートレット（Bartlett．H）は「価値」、「知識」、「介入（ｉｎｔｅｒｖｅｎｔｉｏｎ）」を社会福祉実践に共通する構成要素とした。"
            MM_Ten(1) = "<! 2 $Off ->リッチモンド（Ｒｉｃｈｍｏｎｄ．Ｍ．）はＰｅｒｓｏｎ（人）、Ｐｒｏｂｌｅｍ（問題）、Place（場所）、Ｐｒｏｃｅｓｓ(過程)の４つをケースワークの構成要素とした。"
            MM_Ten(2) = "<! 3 $Off ->バワーズ（Ｂｏｗｅｒｓ．S）は、ケースワークを心理社会療法として体系化した。"
            MM_Ten(3) = "<! 4 $Off ->ホリス（Hollis, Ｆ,）は診断主義個別援助技術の理論化をすすめ、「ケースワークの理論と実際」（１９４０年）を著した。"
            MM_Ten(4) = "<! 5 $Off ->パールマン（Ｐｅｒｌｍａｎ．Ｈ．）はケースワークの中心概念を「個別化」、「意識的調査」、「人格の発達」とした。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22029
        Siken_Kubun = "$DA2010 $mon 29 $Kai 5 "
        ' 22029 marks slot 4, which gives "5".
        If mm = 22029 Then
            '<!- 2_29_1000040.txt { $DA } --><!-- $DA社会福祉援助技術 -->
            txt0 = "社会福祉援助技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->個別援助技術の原則に基づく対応に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->居室に行くとEさんが誰にも言わないでね。「実は時々お腹が痛むのだけど、あなたの顔を見ると痛みもなくなるわ」と言ったので、誰にも話さないようにした。"
            MM_Ten(1) = "<! 2 $Off ->朝食中、パン食希望のＦさんにいつものコーンスープを出すと「今日は味噌汁がよい」と言ったので、「パン食のときは、いつもこのスープでしたよ」と対応した。"
            MM_Ten(2) = "<! 3 $Off ->一人暮らしのＧさン宅を訪問したとき、Ｇさんが「死にたい」と言ったので、「そんなこと言わないでください。私も頑張るからＧさんも頑張ってください」と答えた。言ったので、"
            MM_Ten(3) = "<! 4 $Off ->ナースコールでＨさんの居室に行くと「あんたは、嫌いだから違う人を呼んで」と言ったので、「なぜですか、私のどこが嫌いなのか教えてください」と尋ねた。"
            MM_Ten(4) = "<! 5 $On ->外出前のＪさんに、「どちらのカーディガンがいいですか」と尋ねながら、Ｊさんに決めてもらうことにした。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22030
        Siken_Kubun = "$DA2010 $mon 30 $Kai 2 "
        ' 22030 marks slot 1, which gives "2".
        If mm = 22030 Then
            '<!- 2_30_1000040.txt { $DA } --><!-- $DA社会福祉援助技術 -->
            txt0 = "社会福祉援助技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->集団援助技術の視点に立ったグループ活動の支援過程に関する次の記述のうち、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->サブグループの存在は認めるべきではない。"
            MM_Ten(1) = "<! 2 $On ->グループワークでは、メンバーを個別化して支援する。"
            MM_Ten(2) = "<! 3 $Off ->メンバー間で傷つけ合うような状況が見られても、メンバーの行動に制限を加えない。"
            MM_Ten(3) = "<! 4 $Off ->参加動機が明確でない利用者は、グループのメンバーになることができない。"
            MM_Ten(4) = "<! 5 $Off ->グループの活動内容は、援助者が決定すればよい。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22031
        Siken_Kubun = "$DA2010 $mon 31 $Kai 2 "
        ' 22031 marks slot 1, which gives "2".
        If mm = 22031 Then
            '<!- 2_31_1000040.txt { $DA } --><!-- $DA社会福祉援助技術 -->
            txt0 = "社会福祉援助技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->社会福祉援助技術の関連援助技術に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->ネットワークは、保険・医療を除く社会福祉分野のサービスを組織化することをいう。"
            MM_Ten(1) = "<! 2 $On ->ケアマネジメントは、利用者の生活ニーズと適切な社会資源を結ぶことをいう。"
            MM_Ten(2) = "<! 3 $Off ->スーパービジョンは、他領域の専門家から助言や示唆を受けることをいう。"
            MM_Ten(3) = "<! 4 $Off ->カウンセリングは、非言語的コミュニケーションを必要としない。"
            MM_Ten(4) = "<! 5 $Off ->コンサルテーションは、業務について上司から指導、援助を受けることをいう。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22032
        '  　$Kai 32である
        Siken_Kubun = "$DA2010 $mon 32 $Kai 5 "
        ' 22032 is the first of three entries that share one case. Its answer comes from slot 4,
        ' which gives "5".
        If mm = 22032 Then
            '<!- 2_32_1000040.txt { $DA } --><!-- $DA社会福祉援助技術 -->
            txt0 = "社会福祉援助技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Questions 22032 to 22034 each build the same case text piece by piece. The three
            ' copies are separate strings, so wording changed in one does not reach the others.
            txt1 = "<! $p H 0 ->クラブ活動に関する次の事例を読んで答えなさい。"
            ' The leading <BR> puts the case label on its own line, ahead of the case paragraphs.
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　介護老人福祉施設Ｕ苑のＫ介護福祉士は、手芸クラブに参加するいつものメンバー（女性６名）に声をかけ、去年知事賞を受賞した作品展への出展に向け活動を始めた。欠席するメンバーもなく取り組みは積極的であった。ところが活動半ばころから個々のメンバーに対する不平不満の声が聞こえてきた。"
            txt1 = txt1 + "<BR>　丁寧な作業ぶりだがペースの遅いＬさんへの批判にＫ介護福祉士は戸惑い、対応できずにいた。不満は解消されなかったが何とか一緒に作業を続けてきた。"
            txt1 = txt1 + "<BR>　出展時期が迫ってきたところ、メンバーの不満の矛先が最も熱心に参加し強引なリーダーシップを取るＭさんに向けられてきた。Ｍさんの威圧的口調は気になったが作品の完成にかかせない存在なので、この場面でもメンバーの不満に対処できずにいた。出展作品の完成後、クラブ活動は休止したままになっている。"
            ' Only this closing sentence and the choices differ among the three questions that
            ' share this case.
            txt1 = txt1 + "<BR><BR>　手芸クラブを準備し活動を開始する段階でＫ介護福祉士が配慮すべき事項に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->グループ活動の計画は、Ｋ介護福祉士が中心となって作成する。"
            MM_Ten(1) = "<! 2 $Off ->「波長あわせ」では、利用者にどのような活動を提供できるかを、施設、機関、の責任者に伝えなければならない。"
            MM_Ten(2) = "<! 3 $Off ->手芸クラブに参加しているいつものメンバー以外には、参加を呼びかけない。"
            MM_Ten(3) = "<! 4 $Off ->去年も行なったグループ活動であり、今回は施設の承認は得なくてもよい。"
            MM_Ten(4) = "<! 5 $On ->活動の目的は、作品を作り上げることだけではなく、どのようなプロセスで作っていくかにある。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22033
        '  　$Kai 33
        Siken_Kubun = "$DA2010 $mon 33 $Kai 1 "
        ' 22033 reuses the case from 22032 and marks slot 0, so com = 3 returns "1".
        If mm = 22033 Then
            '<!- 2_33_1000040.txt { $DA } --><!-- $DA社会福祉援助技術 -->
            txt0 = "社会福祉援助技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Same case text as in 22032; only the final sentence that asks the question differs.
            txt1 = "<! $p H 0 ->クラブ活動に関する次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　介護老人福祉施設Ｕ苑のＫ介護福祉士は、手芸クラブに参加するいつものメンバー（女性６名）に声をかけ、去年知事賞を受賞した作品展への出展に向け活動を始めた。欠席するメンバーもなく取り組みは積極的であった。ところが活動半ばころから個々のメンバーに対する不平不満の声が聞こえてきた。"
            txt1 = txt1 + "<BR>　丁寧な作業ぶりだがペースの遅いＬさんへの批判にＫ介護福祉士は戸惑い、対応できずにいた。不満は解消されなかったが何とか一緒に作業を続けてきた。"
            txt1 = txt1 + "<BR>　出展時期が迫ってきたところ、メンバーの不満の矛先が最も熱心に参加し強引なリーダーシップを取るＭさんに向けられてきた。Ｍさんの威圧的口調は気になったが作品の完成にかかせない存在なので、この場面でもメンバーの不満に対処できずにいた。出展作品の完成後、クラブ活動は休止したままになっている。"
            ' In txt1, only this appended sentence differs from 22032 and 22034. It is what tells
            ' the three pages apart.
            txt1 = txt1 + "<BR><BR>　手芸クラブ活動中におけるＫ介護福祉士の介入のあり方に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->各メンバーの感情を共感的に受け止める。"
            MM_Ten(1) = "<! 2 $Off ->Ｌさんを呼んで、他のメンバーの不満を伝え、態度を改めるよう求める。"
            MM_Ten(2) = "<! 3 $Off ->出展時期が迫っている段階なので、Ｍさんの行動は見守る。"
            MM_Ten(3) = "<! 4 $Off ->Ｍさん以外にリーダー役が作れない場合、手芸クラブを中止する。"
            MM_Ten(4) = "<! 5 $Off ->活動が継続中なので、介入は行なわない。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22034
        '  　$Kai 34
        Siken_Kubun = "$DA2010 $mon 34 $Kai 3 "
        ' 22034 marks slot 2, which gives "3".
        If mm = 22034 Then
            '<!- 2_34_1000040.txt { $DA } --><!-- $DA社会福祉援助技術 -->
            txt0 = "社会福祉援助技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Third copy of the shared case text. The <BR><BR> before the final sentence separates
            ' the case from the question itself.
            txt1 = "<! $p H 0 ->クラブ活動に関する次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　介護老人福祉施設Ｕ苑のＫ介護福祉士は、手芸クラブに参加するいつものメンバー（女性６名）に声をかけ、去年知事賞を受賞した作品展への出展に向け活動を始めた。欠席するメンバーもなく取り組みは積極的であった。ところが活動半ばころから個々のメンバーに対する不平不満の声が聞こえてきた。"
            txt1 = txt1 + "<BR>　丁寧な作業ぶりだがペースの遅いＬさんへの批判にＫ介護福祉士は戸惑い、対応できずにいた。不満は解消されなかったが何とか一緒に作業を続けてきた。"
            txt1 = txt1 + "<BR>　出展時期が迫ってきたところ、メンバーの不満の矛先が最も熱心に参加し強引なリーダーシップを取るＭさんに向けられてきた。Ｍさんの威圧的口調は気になったが作品の完成にかかせない存在なので、この場面でもメンバーの不満に対処できずにいた。出展作品の完成後、クラブ活動は休止したままになっている。"
            ' This final piece is the only part of txt1 that separates 22034 from the two other
            ' entries built on the same case.
            txt1 = txt1 + "<BR><BR>　手芸クラブ活動の休止中に、Ｋ介護福祉士が配慮すべき事項に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->休止中なので、活動を評価する必要はない。"
            MM_Ten(1) = "<! 2 $Off ->活動の再開に向け今後の方針について、Ｍさんの意見を尊重する。"
            MM_Ten(2) = "<! 3 $On ->今後の活動について、メンバーが話し合える場を用意する。"
            MM_Ten(3) = "<! 4 $Off ->活動が終結したと判断し、グループを解散させる。"
            MM_Ten(4) = "<! 5 $Off ->今後のグループ活動については、生活相談員（社会福祉士）に引き継ぐ。"

            GoTo c_22_kaigo_Print  '出力
        End If


        '**************************** 22035
        Siken_Kubun = "$DA2010 $mon 35 $Kai 5 "
        ' 22035 begins the group whose txt0 is "レクリエーション活動援助法", running through 22040. Slot 4 is
        ' marked, which gives "5".
        If mm = 22035 Then
            '<!- 3_35_1000060.txt { $DA } --><!-- $DAレクリエーション活動援助法 -->
            txt0 = "レクリエーション活動援助法"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->国際生活機能分類（ＩＣＦ）の考え方に基づいたレクリエーション活動援助に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->現在行なっているレクリエーション活動を重視すればよい。"
            MM_Ten(1) = "<! 2 $Off ->「参加」は、地域行事への参加を促すことで達成できる。"
            MM_Ten(2) = "<! 3 $Off ->レクリエーション活動を増やす為には、環境因子を整えればよい。"
            MM_Ten(3) = "<! 4 $Off ->レクリエーション活動援助の目的は身体能力の向上を目指すことである。"
            MM_Ten(4) = "<! 5 $On ->レクリエーション活動のニーズは、本人の生活歴や現在の生活状況から把握する。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22036
        '  　$Kai 36である
        Siken_Kubun = "$DA2010 $mon 36 $Kai 4 "
        ' 22036 marks slot 3, which gives "4". Its question asks for the inappropriate choice,
        ' which does not affect how the digit is found.
        If mm = 22036 Then
            '<!- 3_36_1000060.txt { $DA } --><!-- $DAレクリエーション活動援助法 -->
            txt0 = "レクリエーション活動援助法"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->レクリエーション活動援助のプロセスに関する次の記述のうち、適切でないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->援助プロセスは、事前評価、計画策定、実施、評価で構成される。"
            MM_Ten(1) = "<! 2 $Off ->事前評価では、日常生活全般に対する欲求を探索する。"
            MM_Ten(2) = "<! 3 $Off ->事前評価では、基礎生活、社会生活、余暇生活についてアセスメントを行なう。"
            MM_Ten(3) = "<! 4 $On ->計画策定では、援助者の方針を優先させる。"
            MM_Ten(4) = "<! 5 $Off ->実施では、計画に沿って援助者は利用者と直接的又は間接的にかかわる。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22037
        '  　$Kai 37である
        Siken_Kubun = "$DA2010 $mon 37 $Kai 4 "
        ' 22037 marks slot 3, which gives "4".
        If mm = 22037 Then
            '<!- 3_37_1000060.txt { $DA } --><!-- $DAレクリエーション活動援助法 -->
            txt0 = "レクリエーション活動援助法"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->次のうち、レクリエーション活動援助を総合的に評価するに当たり、最も重視すべきものとして、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->援助者の実施満足度"
            MM_Ten(1) = "<! 2 $Off ->時間的・経済的効率性"
            MM_Ten(2) = "<! 3 $Off ->家族の満足度"
            MM_Ten(3) = "<! 4 $On ->利用者のQOL"
            MM_Ten(4) = "<! 5 $Off ->利用者のADL"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22038
        '  　$Kai 38である
        Siken_Kubun = "$DA2010 $mon 38 $Kai 2 "
        ' 22038 marks slot 1, which gives "2". Its case text is copied in full into 22039 and
        ' 22040.
        If mm = 22038 Then
            '<!- 3_38_1000060.txt { $DA } --><!-- $DAレクリエーション活動援助法 -->
            txt0 = "レクリエーション活動援助法"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Questions 22038 to 22040 share one case description, repeated in full in each block.
            txt1 = "<! $p H 0 ->次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｎさん（７２歳、女性、要介護３）は２９歳で結婚、３０歳で息子を出産直後に、夫を交通事故で亡くした。その後、市営住宅に移り息子と二人暮らしをしながら、工場で部品製造のパートで生計を立てた。そのころの楽しみは、ベランダでわずかな野菜を育てることと、歌謡曲を口ずさむことだった。網膜色素変性症のため、５０歳ごろから次第に視力低下が進み、６０歳で全盲になり、仕事を辞めた。"
            txt1 = txt1 + "<BR>　３年前、食欲不振、脱水の症状で体調を崩し、その後ぼんやりする事が多くなり、火の後始末や身の回りのことが出来なくなってきた。息子の縁談もまとまったが、「迷惑はかけられない」と１年前、養護盲老人ホームに入所。その後次第に息子の名前も分からなくなってきた。息子の訪問も疎遠になり、Ｎさんは家に帰りたがっている。最近夜間、一人でぶつぶつ言いながら、つたい歩きをするようになった。"
            ' The <BR><BR> before the prompt leaves one blank line between the case and the
            ' question on the page.
            txt1 = txt1 + "<BR><BR>　次のうち、Nさんの状況から考えられるものとして最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->感染症"
            MM_Ten(1) = "<! 2 $On ->認知症"
            MM_Ten(2) = "<! 3 $Off ->糖尿病"
            MM_Ten(3) = "<! 4 $Off ->パーキンソン病"
            MM_Ten(4) = "<! 5 $Off ->胃潰瘍"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22039
        '  　$Kai 39である
        Siken_Kubun = "$DA2010 $mon 39 $Kai 1 "
        ' 22039 marks slot 0, which gives "1".
        If mm = 22039 Then
            '<!- 3_39_1000060.txt { $DA } --><!-- $DAレクリエーション活動援助法 -->
            txt0 = "レクリエーション活動援助法"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Second copy of the case text used by 22038; the final sentence is what differs.
            txt1 = "<! $p H 0 ->次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｎさん（７２歳、女性、要介護３）は２９歳で結婚、３０歳で息子を出産直後に、夫を交通事故で亡くした。その後、市営住宅に移り息子と二人暮らしをしながら、工場で部品製造のパートで生計を立てた。そのころの楽しみは、ベランダでわずかな野菜を育てることと、歌謡曲を口ずさむことだった。網膜色素変性症のため、５０歳ごろから次第に視力低下が進み、６０歳で全盲になり、仕事を辞めた。"
            txt1 = txt1 + "<BR>　３年前、食欲不振、脱水の症状で体調を崩し、その後ぼんやりする事が多くなり、火の後始末や身の回りのことが出来なくなってきた。息子の縁談もまとまったが、「迷惑はかけられない」と１年前、養護盲老人ホームに入所。その後次第に息子の名前も分からなくなってきた。息子の訪問も疎遠になり、Ｎさんは家に帰りたがっている。最近夜間、一人でぶつぶつ言いながら、つたい歩きをするようになった。"
            txt1 = txt1 + "<BR><BR>　レクリエーション活動援助におけるＮさんへの働きかけに関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->庭に出て季節の野菜に触れるように勧める。"
            MM_Ten(1) = "<! 2 $Off ->ジグソーパズルを勧める。"
            MM_Ten(2) = "<! 3 $Off ->部品の組み立てを勧める。"
            MM_Ten(3) = "<! 4 $Off ->クラシック音楽の鑑賞を勧める。"
            MM_Ten(4) = "<! 5 $Off ->息子の婚約者に会いに行くことを勧める。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22040
        '  　$Kai 40である
        Siken_Kubun = "$DA2010 $mon 40 $Kai 5 "
        ' 22040 marks slot 4, which gives "5".
        If mm = 22040 Then
            '<!- 3_40_1000060.txt { $DA } --><!-- $DAレクリエーション活動援助法 -->
            txt0 = "レクリエーション活動援助法"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Third copy of the shared case text.
            txt1 = "<! $p H 0 ->次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｎさん（７２歳、女性、要介護３）は２９歳で結婚、３０歳で息子を出産直後に、夫を交通事故で亡くした。その後、市営住宅に移り息子と二人暮らしをしながら、工場で部品製造のパートで生計を立てた。そのころの楽しみは、ベランダでわずかな野菜を育てることと、歌謡曲を口ずさむことだった。網膜色素変性症のため、５０歳ごろから次第に視力低下が進み、６０歳で全盲になり、仕事を辞めた。"
            txt1 = txt1 + "<BR>　３年前、食欲不振、脱水の症状で体調を崩し、その後ぼんやりする事が多くなり、火の後始末や身の回りのことが出来なくなってきた。息子の縁談もまとまったが、「迷惑はかけられない」と１年前、養護盲老人ホームに入所。その後次第に息子の名前も分からなくなってきた。息子の訪問も疎遠になり、Ｎさんは家に帰りたがっている。最近夜間、一人でぶつぶつ言いながら、つたい歩きをするようになった。"
            txt1 = txt1 + "<BR><BR>　生活意欲の向上へ向けたＮさんへの声かけに関する次の記述のうち、適切でないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->「買い物に行って見ませんか」"
            MM_Ten(1) = "<! 2 $Off ->「息子さんを誕生会に招待してみませんか」"
            MM_Ten(2) = "<! 3 $Off ->「カラオケで歌ってみませんか」"
            MM_Ten(3) = "<! 4 $Off ->「散歩に出かけてみませんか」"
            MM_Ten(4) = "<! 5 $On ->「車いすに乗ってみませんか」"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22041
        Siken_Kubun = "$DA2010 $mon 41 $Kai 1 "
        ' 22041 starts the group whose txt0 is "老人・障害者の心理", running through 22048. Slot 0 is
        ' marked, so the answer is "1".
        If mm = 22041 Then
            '<!- 4_41_1000070.txt { $DA } --><!-- $DA老人・障害者の心理 -->
            txt0 = "老人・障害者の心理"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->発達理論に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->エリクソン（Erikson．E．）は、「発達段階説」を唱えた。"
            MM_Ten(1) = "<! 2 $Off ->ワトソン（Ｗａｔｏｓｏｎ.Ｊ．）は、「成熟優位説」を唱えた。"
            MM_Ten(2) = "<! 3 $Off ->シュテルン（Sｔern．Ｗ．）は、「学習優位説」を唱えた。"
            MM_Ten(3) = "<! 4 $Off ->ピアジェ（Ｐｉａｇｅｔ．Ｊ．）は、「輻輳説」を唱えた。"
            MM_Ten(4) = "<! 5 $Off ->ゲセル（Ｇｅｓｅｌｌ．Ａ）は、「相互作用説」を唱えた。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22042
        Siken_Kubun = "$DA2010 $mon 42 $Kai 2 "
        ' 22042 marks slot 1, which gives "2".
        If mm = 22042 Then
            '<!- 4_42_1000070.txt { $DA } --><!-- $DA老人・障害者の心理 -->
            txt0 = "老人・障害者の心理"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->老化が及ぼす心理的影響に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->老年期には、自我同一性の確立が顕著に現れる。"
            MM_Ten(1) = "<! 2 $On ->喪失体験を引き起こす原因の一つに定年退職がある。"
            MM_Ten(2) = "<! 3 $Off ->経験や体験に基づく流動性知能が高まる。"
            MM_Ten(3) = "<! 4 $Off ->感覚記憶から送られた情報は、半永久的に保持される。"
            MM_Ten(4) = "<! 5 $Off ->老いを自覚することにより、他方への積極的な交流が増える。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22043
        Siken_Kubun = "$DA2010 $mon 43 $Kai 5 "
        ' 22043 marks slot 4, which gives "5".
        If mm = 22043 Then
            '<!- 4_43_1000070.txt { $DA } --><!-- $DA老人・障害者の心理 -->
            txt0 = "老人・障害者の心理"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->高齢期のうつとその対応に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->身体症状とうつ病は関連性が少ない。"
            MM_Ten(1) = "<! 2 $Off ->自殺につながる危険性は少ない。"
            MM_Ten(2) = "<! 3 $Off ->意欲を高めるように周囲が励ます。"
            MM_Ten(3) = "<! 4 $Off ->症状の回復後、仕事や家事への早期復帰を促す。"
            MM_Ten(4) = "<! 5 $On ->疲れたら休息を促し様子を見る。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22044
        Siken_Kubun = "$DA2010 $mon 44 $Kai 5 "
        ' 22044 marks slot 4, which gives "5".
        If mm = 22044 Then
            '<!- 4_44_1000070.txt { $DA } --><!-- $DA老人・障害者の心理 -->
            txt0 = "老人・障害者の心理"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->施設における認知症高齢者の心理的安定を図るための対応に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->慣れ親しんだものより新しい便利なものを活用する。"
            MM_Ten(1) = "<! 2 $Off ->居室の変更を頻繁に行なう。"
            MM_Ten(2) = "<! 3 $Off ->食事では雰囲気作りより栄養摂取を優先する。"
            MM_Ten(3) = "<! 4 $Off ->照明はできるだけ明るくする。"
            MM_Ten(4) = "<! 5 $On ->部屋の表示や目印を活用する。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22045
        Siken_Kubun = "$DA2010 $mon 45 $Kai 3 "
        ' 22045 marks slot 2, which gives "3".
        If mm = 22045 Then
            '<!- 4_45_1000070.txt { $DA } --><!-- $DA老人・障害者の心理 -->
            txt0 = "老人・障害者の心理"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->事故等で手足を失った人の心理に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->幻視を感じる人の割合は、手足を失った人の５０％以下である。"
            MM_Ten(1) = "<! 2 $Off ->幻視は痛みを伴わない。"
            MM_Ten(2) = "<! 3 $On ->手足を失った事実の否認は、治療の受け入れを困難にする。"
            MM_Ten(3) = "<! 4 $Off ->幻視は手や足が失われた直後に現れ、数週間で消失する。"
            MM_Ten(4) = "<! 5 $Off ->ないはずの手足の存在を訴えるのは、同情を引くためである。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22046
        Siken_Kubun = "$DA2010 $mon 46 $Kai 4 "
        ' 22046 marks slot 3, which gives "4".
        If mm = 22046 Then
            '<!- 4_46_1000070.txt { $DA } --><!-- $DA老人・障害者の心理 -->
            txt0 = "老人・障害者の心理"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->アルコール依存症に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->離脱症状は短時間で消失するので、生活に支障を生じない。"
            MM_Ten(1) = "<! 2 $Off ->家族などの周囲が飲酒量の多さを指摘すれば、依存を認める。"
            MM_Ten(2) = "<! 3 $Off ->依存に気が付けば、自分で飲酒量をコントロールできる。"
            MM_Ten(3) = "<! 4 $On ->セルフヘルプグループへの参加は、回復への支えとなる。"
            MM_Ten(4) = "<! 5 $Off ->依存している場合でも、飲酒時の記憶は保持されている。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22047
        Siken_Kubun = "$DA2010 $mon 47 $Kai 3 "
        ' 22047 marks slot 2, which gives "3".
        If mm = 22047 Then
            '<!- 4_47_1000070.txt { $DA } --><!-- $DA老人・障害者の心理 -->
            txt0 = "老人・障害者の心理"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->心理検査に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->YG性格検査は、未完成の文章を完成させる検査である。"
            MM_Ten(1) = "<! 2 $Off ->コース立方体組み合わせテストは、提示された図形を模写する検査である。"
            MM_Ten(2) = "<! 3 $On ->パウムテストは、実のある木の絵を描画する検査である。"
            MM_Ten(3) = "<! 4 $Off ->改訂長谷川式簡易知能評価スケールは、描画課題を含む検査である。"
            MM_Ten(4) = "<! 5 $Off ->PFスタディは、インクのしみを見せて反応を見る検査である。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22048
        Siken_Kubun = "$DA2010 $mon 48 $Kai 4 "
        ' 22048 marks slot 3, which gives "4".
        If mm = 22048 Then
            '<!- 4_48_1000070.txt { $DA } --><!-- $DA老人・障害者の心理 -->
            txt0 = "老人・障害者の心理"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->箱庭療法に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->知能検査として使われることが多い。"
            MM_Ten(1) = "<! 2 $Off ->作業の途中で助言しながら進めていく。"
            MM_Ten(2) = "<! 3 $Off ->対象は子供である。"
            MM_Ten(3) = "<! 4 $On ->箱庭を作ることで退行が起きる。"
            MM_Ten(4) = "<! 5 $Off ->箱庭を作ることがストレスや不安につながる。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22049
        Siken_Kubun = "$DA2010 $mon 49 $Kai 3 "
        ' 22049 opens the entries whose txt0 is "家政学概論", running through 22056. Slot 2 is marked,
        ' so com = 3 yields "3".
        If mm = 22049 Then
            '<!- 6_49_1000080.txt { $DA } --><!-- $DA家政学概論 -->
            txt0 = "家政学概論"
            ' For a com = 2 call, the three-note txt4 below is never built, because this exit
            ' comes first.
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->家庭生活に関連する法制度についての次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->「児童虐待防止法」（注Ａ）では、保護者以外の同居人による虐待は児童虐待には該当しないと規定している。"
            MM_Ten(1) = "<! 2 $Off ->「DV防止法」（注Ｂ）では、夫婦間の暴力に対しては他者が介入できないとしている。"
            MM_Ten(2) = "<! 3 $On ->民法では、直系血族及び兄弟姉妹は、互いに扶養をする義務があるとしている。"
            MM_Ten(3) = "<! 4 $Off ->「高齢者虐待防止法」（注Ｃ）では、高齢者の財産を不当に処分しても高齢者虐待には該当しないと規定している。"
            MM_Ten(4) = "<! 5 $Off ->成年後見制度では、民法における相続人の中から後見人を選択することとしている。"

            ' Three notes are joined into txt4, the first assigned directly and the rest appended
            ' after <BR>.
            txt4 = "<! $p F 0 ->（注Ａ）「児童虐待防止法」とは、「児童虐待の防止等に関する法律」のことである。"
            ' Each further note is appended after <BR>. Keeping the + form preserves the （注Ａ） text
            ' assigned on the line above.
            txt4 = txt4 + "<BR>（注Ｂ）「DV防止法」とは、「配偶者からの暴力の防止及び被害者の保護に関する法律」のことである。"
            ' After this line, txt4 holds three notes separated by two <BR> tags. All of them
            ' print in the single footnote line of the page.
            txt4 = txt4 + "<BR>（注Ｃ）「高齢者虐待防止法」とは、「高齢者虐待の防止、高齢者の養後者に対する支援等に関する法律」のことである。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22050
        Siken_Kubun = "$DA2010 $mon 50 $Kai 3 "
        ' 22050 marks slot 2, which gives "3".
        If mm = 22050 Then
            '<!- 6_50_1000080.txt { $DA } --><!-- $DA家政学概論 -->
            txt0 = "家政学概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->牛乳に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->牛乳のカルシウムと小魚のカルシウムの吸収率は、ほぼ等しい。"
            MM_Ten(1) = "<! 2 $Off ->牛乳は殺菌後20℃以下で保存する事が定められている。"
            MM_Ten(2) = "<! 3 $On ->牛乳に用いた加工食品は、牛乳が含まれていることの表示が義務づけられている。"
            MM_Ten(3) = "<! 4 $Off ->加熱した牛乳表面に生じる皮膜は、乳糖の変性によるものである。"
            MM_Ten(4) = "<! 5 $Off ->ロングライフ（ＬＬ）牛乳は、開封後も室温で保存できる。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22051
        Siken_Kubun = "$DA2010 $mon 51 $Kai 2 "
        ' 22051 marks slot 1, which gives "2".
        If mm = 22051 Then
            '<!- 6_51_1000080.txt { $DA } --><!-- $DA家政学概論 -->
            txt0 = "家政学概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->油脂の劣化に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->豚脂・牛脂は、魚油よりも劣化しやすい。"
            MM_Ten(1) = "<! 2 $On ->直射日光下で劣化が促進される。"
            MM_Ten(2) = "<! 3 $Off ->劣化は加熱温度に影響されない。"
            MM_Ten(3) = "<! 4 $Off ->油脂の劣化が原因で食中毒が発生することはない。"
            MM_Ten(4) = "<! 5 $Off ->油脂は劣化すると粘度が低くなる。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22052
        Siken_Kubun = "$DA2010 $mon 52 $Kai 5 "
        ' 22052 marks slot 4, which gives "5".
        If mm = 22052 Then
            '<!- 6_52_1000080.txt { $DA } --><!-- $DA家政学概論 -->
            txt0 = "家政学概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->「日本食品標準成分表 」による調味料１００ｇ当たりの食塩相当量に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->穀物酢は3.0gである。"
            MM_Ten(1) = "<! 2 $Off ->みりん風調味料は2.0gである。"
            MM_Ten(2) = "<! 3 $Off ->淡色辛みそは6.0gである。"
            MM_Ten(3) = "<! 4 $Off ->こいくちしょうゆは8.0gである。"
            MM_Ten(4) = "<! 5 $On ->うすくちしょうゆは16.0gである。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22053
        Siken_Kubun = "$DA2010 $mon 53 $Kai 4 "
        ' 22053 marks slot 3, which gives "4".
        If mm = 22053 Then
            '<!- 6_53_1000080.txt { $DA } --><!-- $DA家政学概論 -->
            txt0 = "家政学概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->次の食品の内、嚥下障害のある高齢者にとって最も注意が必要なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->豆腐のあんかけ"
            MM_Ten(1) = "<! 2 $Off ->煮こごり"
            MM_Ten(2) = "<! 3 $Off ->バナナペースト"
            MM_Ten(3) = "<! 4 $On ->カステラ"
            MM_Ten(4) = "<! 5 $Off ->アイスクリーム"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22054
        Siken_Kubun = "$DA2010 $mon 54 $Kai 3 "
        ' 22054 marks slot 2, which gives "3".
        If mm = 22054 Then
            '<!- 6_54_1000080.txt { $DA } --><!-- $DA家政学概論 -->
            txt0 = "家政学概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->洗濯とアイロンがけに関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->綿の洗濯は、中性洗剤が適している。"
            MM_Ten(1) = "<! 2 $Off ->レーヨンの洗濯は、酸素洗剤が適している。"
            MM_Ten(2) = "<! 3 $On ->ポリエステルの洗濯は、短時間での脱水が適している。"
            MM_Ten(3) = "<! 4 $Off ->麻のアイロンがけは、低温が適している。"
            MM_Ten(4) = "<! 5 $Off ->絹のアイロンがけは、高温が適している。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22055
        Siken_Kubun = "$DA2010 $mon 55 $Kai 1 "
        ' 22055 marks slot 0, which gives "1".
        If mm = 22055 Then
            '<!- 6_55_1000080.txt { $DA } --><!-- $DA家政学概論 -->
            txt0 = "家政学概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->片麻痺のある在宅高齢者の転倒予防に配慮した住環境に関する次の記述のうち最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->夜間の移動に配慮して、足元に光源を設ける。"
            MM_Ten(1) = "<! 2 $Off ->立ち上がりのために、床と水平な手すりを設ける。"
            MM_Ten(2) = "<! 3 $Off ->麻痺のある側に広く空間を取るように、ベッドを配置する。"
            MM_Ten(3) = "<! 4 $Off ->床からベッドのマットレス上部までの高さを、60ｃｍ程度にする。"
            MM_Ten(4) = "<! 5 $Off ->敷居の段差を、じゅうたんで覆って解消する。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22056
        Siken_Kubun = "$DA2010 $mon 56 $Kai 2 "
        ' 22056 marks slot 1, which gives "2". It is the last entry with the subject "家政学概論".
        If mm = 22056 Then
            '<!- 6_56_1000080.txt { $DA } --><!-- $DA家政学概論 -->
            txt0 = "家政学概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->高齢者や障害者の住環境に関する次の記述のうち、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->シルバーハウジングの生活援助員は、日常的な身体介護を主たる業務とする。"
            MM_Ten(1) = "<! 2 $On ->ユニット型特別養護老人ホームは、簡易な流し・調理設備を設けた共同生活室をユニット単位で整備する事が望ましい。"
            MM_Ten(2) = "<! 3 $Off ->介護保険制度による、住宅改修費は、9割相当額が前払いで支給される。"
            MM_Ten(3) = "<! 4 $Off ->「誰にとっても使いやすい」ユニバーサルデザインの考え方は、「障壁を除去する」バリアフリーの考え方より先に普及した。"
            MM_Ten(4) = "<! 5 $Off ->特別寝台は、介護保険における福祉用具購入費の支給の対象となる。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22057
        Siken_Kubun = "$DA2010 $mon 57 $Kai 5 "
        ' 22057 opens the group whose txt0 is "医学一般", running through 22068. Its choices are pairs
        ' joined by dashes. Slot 4 is marked, which gives "5".
        If mm = 22057 Then
            '<!- 7_57_1000030.txt { $DA } --><!-- $DA医学一般 -->
            txt0 = "医学一般"
            ' A com = 2 call for 22057 returns "医学一般" without building any of the pairs below.
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->神経系とその機能に関する次の組み合わせのうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->視床下部――――――記憶"
            MM_Ten(1) = "<! 2 $Off ->延髄――――――――ホルモン分泌"
            MM_Ten(2) = "<! 3 $Off ->下垂体―――――――呼吸"
            MM_Ten(3) = "<! 4 $Off ->脛骨神経――――――手指の知覚"
            MM_Ten(4) = "<! 5 $On ->自律神経――――――心拍数調節"

            GoTo c_22_kaigo_Print  '出力
        End If


        '**************************** 22058
        Siken_Kubun = "$DA2010 $mon 58 $Kai 3 "
        ' 22058 marks slot 2, which gives "3". Its question asks for the wrong item, and the
        ' derivation still simply follows the marker.
        If mm = 22058 Then
            '<!- 7_58_1000030.txt { $DA } --><!-- $DA医学一般 -->
            txt0 = "医学一般"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->次のうち、冠動脈硬化の４大危険因子として、誤っているものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->高血圧"
            MM_Ten(1) = "<! 2 $Off ->喫煙"
            MM_Ten(2) = "<! 3 $On ->飲酒"
            MM_Ten(3) = "<! 4 $Off ->糖尿病"
            MM_Ten(4) = "<! 5 $Off ->脂質異常症（高脂血症）"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22059
        Siken_Kubun = "$DA2010 $mon 59 $Kai 4 "
        ' 22059 marks slot 3, which gives "4".
        If mm = 22059 Then
            '<!- 7_59_1000030.txt { $DA } --><!-- $DA医学一般 -->
            txt0 = "医学一般"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->胃潰瘍に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->痛みは空腹時に多い。"
            MM_Ten(1) = "<! 2 $Off ->便に鮮血が混じる。"
            MM_Ten(2) = "<! 3 $Off ->カンビロバクターが一因である。"
            MM_Ten(3) = "<! 4 $On ->腹痛は心窩部に多い。"
            MM_Ten(4) = "<! 5 $Off ->手術療法が優先される。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22060
        Siken_Kubun = "$DA2010 $mon 60 $Kai 1 "
        ' 22060 marks slot 0, which gives "1".
        If mm = 22060 Then
            '<!- 7_60_1000030.txt { $DA } --><!-- $DA医学一般 -->
            txt0 = "医学一般"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->次のうち、肺結核の症状としてまれなものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->高熱"
            MM_Ten(1) = "<! 2 $Off ->寝汗"
            MM_Ten(2) = "<! 3 $Off ->全身倦怠感"
            MM_Ten(3) = "<! 4 $Off ->やせ"
            MM_Ten(4) = "<! 5 $Off ->咳嗽"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22061
        Siken_Kubun = "$DA2010 $mon 61 $Kai 1 "
        ' 22061 marks slot 0, which gives "1".
        If mm = 22061 Then
            '<!- 7_61_1000030.txt { $DA } --><!-- $DA医学一般 -->
            txt0 = "医学一般"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->高齢者に見られる排尿障害に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->腹圧性尿失禁は女性に多い。"
            MM_Ten(1) = "<! 2 $Off ->薬剤による排尿障害はまれである。"
            MM_Ten(2) = "<! 3 $Off ->男性では尿路の通過障害は少ない"
            MM_Ten(3) = "<! 4 $Off ->膀胱炎では、悪寒戦慄を伴う。"
            MM_Ten(4) = "<! 5 $Off ->前立腺がんによるものは減少している。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22062
        Siken_Kubun = "$DA2010 $mon 62 $Kai 2 "
        ' 22062 marks slot 1, which gives "2".
        If mm = 22062 Then
            '<!- 7_62_1000030.txt { $DA } --><!-- $DA医学一般 -->
            txt0 = "医学一般"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->甲状腺機能低下症の特徴的な症状に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->寝汗をかく"
            MM_Ten(1) = "<! 2 $On ->活気がなくなる"
            MM_Ten(2) = "<! 3 $Off ->動悸がする。"
            MM_Ten(3) = "<! 4 $Off ->夜、眠れなくなる。"
            MM_Ten(4) = "<! 5 $Off ->体重が減る。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22063
        Siken_Kubun = "$DA2010 $mon 63 $Kai 2 "
        ' 22063 marks slot 1, which gives "2".
        If mm = 22063 Then
            '<!- 7_63_1000030.txt { $DA } --><!-- $DA医学一般 -->
            txt0 = "医学一般"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->院内・施設内感染の拡大防止に関する次の記述のうち、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->メチシリン耐性黄色ブドウ球菌（ＭＲＳＡ）の保菌者の居室では、履物を交換する。"
            MM_Ten(1) = "<! 2 $On ->ノロウイルス感染症患者の嘔吐物は、塩素系消毒剤で消毒する。"
            MM_Ten(2) = "<! 3 $Off ->非結核性（否定型）抗酸菌感染症の患者は、除圧制御ができる部屋に収容する。"
            MM_Ten(3) = "<! 4 $Off ->インフルエンザ患者には、高機能（Ｎ ９５タイプ）マスクを着用させる。"
            MM_Ten(4) = "<! 5 $Off ->角化型（ノルウェー）疥癬患者は、個室管理しなくてもよい。"

            GoTo c_22_kaigo_Print  '出力
        End If


        '**************************** 22064
        Siken_Kubun = "$DA2010 $mon 64 $Kai 5 "
        ' 22064 marks slot 4, which gives "5".
        If mm = 22064 Then
            '<!- 7_64_1000030.txt { $DA } --><!-- $DA医学一般 -->
            txt0 = "医学一般"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->老人性難聴の特徴に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->突然発症する。"
            MM_Ten(1) = "<! 2 $Off ->通常片側性である。"
            MM_Ten(2) = "<! 3 $Off ->音量を上げると明瞭に聞き取れる。"
            MM_Ten(3) = "<! 4 $Off ->低音域が特に聞き取りにくい。"
            MM_Ten(4) = "<! 5 $On ->有効な治療薬はない。"

            GoTo c_22_kaigo_Print  '出力
        End If


        '**************************** 22065
        Siken_Kubun = "$DA2010 $mon 65 $Kai 5 "
        ' 22065 marks slot 4, which gives "5".
        If mm = 22065 Then
            '<!- 7_65_1000030.txt { $DA } --><!-- $DA医学一般 -->
            txt0 = "医学一般"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->次のうち、高齢者に見られる血管の特徴として、誤っているものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->血管壁の肥厚"
            MM_Ten(1) = "<! 2 $Off ->血管壁の硬化"
            MM_Ten(2) = "<! 3 $Off ->内腔の狭小化"
            MM_Ten(3) = "<! 4 $Off ->カルシウムの沈着"
            MM_Ten(4) = "<! 5 $On ->弾性繊維の増加"

            GoTo c_22_kaigo_Print  '出力
        End If


        '**************************** 22066
        Siken_Kubun = "$DA2010 $mon 66 $Kai 4 "
        ' 22066 marks slot 3, which gives "4".
        If mm = 22066 Then
            '<!- 7_66_1000030.txt { $DA } --><!-- $DA医学一般 -->
            txt0 = "医学一般"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->次のうち、廃用症候群として、誤っているものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->静脈血栓症"
            MM_Ten(1) = "<! 2 $Off ->骨祖鬆症"
            MM_Ten(2) = "<! 3 $Off ->起立性低血圧"
            MM_Ten(3) = "<! 4 $On ->外反母趾"
            MM_Ten(4) = "<! 5 $Off ->褥瘡"

            GoTo c_22_kaigo_Print  '出力
        End If


        '**************************** 22067
        Siken_Kubun = "$DA2010 $mon 67 $Kai 1 "
        ' 22067 marks slot 0, which gives "1". It has one footnote, explaining the note mark used
        ' in its question text.
        If mm = 22067 Then
            '<!- 7_67_1000030.txt { $DA } --><!-- $DA医学一般 -->
            txt0 = "医学一般"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->「我が国の人口とその将来推計」（注）に関する記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->全人口は、今後４０年減少し続ける。"
            MM_Ten(1) = "<! 2 $Off ->１４歳以下の年少人口は、今後２０年以内に増加に転じる"
            MM_Ten(2) = "<! 3 $Off ->１５～６４歳の生産年齢人口は、今後減少しない。"
            MM_Ten(3) = "<! 4 $Off ->６５歳以上の老年人口は、今後１０年間は全人口の１５％未満である。"
            MM_Ten(4) = "<! 5 $Off ->６５歳以上の老年人口が全人口に占める割合は、２０２５（平成３７）年にピークを抑える。"

            ' A single note for the mark used in the question text above.
            txt4 = "<! $p F 0 ->（注）「我が国の人口とその将来推計」とは、国立社会保障・人口問題研究所「日本の将来推計人口（出生中位（死亡中位）推計）」（平成１８年１２月推計）のことである。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22068
        Siken_Kubun = "$DA2010 $mon 68 $Kai 4 "
        ' 22068 marks slot 3, which gives "4". It is the last entry with the subject "医学一般".
        If mm = 22068 Then
            '<!- 7_68_1000030.txt { $DA } --><!-- $DA医学一般 -->
            txt0 = "医学一般"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->難病対策に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->イタイイタイ病に対する研究体制の整備が契機となって「難病対策要網」が定められた。"
            MM_Ten(1) = "<! 2 $Off ->がんは「難病対策要網」によって実施される対策の対象である。"
            MM_Ten(2) = "<! 3 $Off ->特定疾患治療研究対象疾患については医療費の全額が公費で負担される。"
            MM_Ten(3) = "<! 4 $On ->地域保健法において、保健所の事業として難病対策が位置づけられている。"
            MM_Ten(4) = "<! 5 $Off ->難病相談・支援センターが各市町村に整備されている。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22069
        Siken_Kubun = "$DA2010 $mon 69 $Kai 1 "
        ' 22069 starts the group whose txt0 is "精神保健", running through 22072. Slot 0 is marked,
        ' which gives "1".
        If mm = 22069 Then
            '<!- 8_69_1000140.txt { $DA } --><!-- $DA精神保健 -->
            txt0 = "精神保健"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->精神疾患患者の治療や社会復帰に関する次の記述のうち、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->社会生活技能訓練（SST）は、行動療法理論に基づいて行なわれる。"
            MM_Ten(1) = "<! 2 $Off ->日常生活の管理は、患者に一任する。"
            MM_Ten(2) = "<! 3 $Off ->長期入院治療後は保健所が介入しなければならない。"
            MM_Ten(3) = "<! 4 $Off ->抗精神病薬は、統合失調症の症状があるときだけ服用する。"
            MM_Ten(4) = "<! 5 $Off ->睡眠薬の内服は、病状を悪化させる。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22070
        Siken_Kubun = "$DA2010 $mon 70 $Kai 5 "
        ' 22070 marks slot 4, which gives "5".
        If mm = 22070 Then
            '<!- 8_70_1000140.txt { $DA } --><!-- $DA精神保健 -->
            txt0 = "精神保健"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->睡眠障害に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->睡眠障害の多くは遺伝性である。"
            MM_Ten(1) = "<! 2 $Off ->早朝覚醒には、早い時間の就寝が有効である。"
            MM_Ten(2) = "<! 3 $Off ->睡眠時無呼吸症候群は、痩せ型の人に多い。"
            MM_Ten(3) = "<! 4 $Off ->不眠症は、うつ病では見られない。"
            MM_Ten(4) = "<! 5 $On ->加齢に伴い、不眠症は増加する。"

            GoTo c_22_kaigo_Print  '出力
        End If


        '**************************** 22071
        Siken_Kubun = "$DA2010 $mon 71 $Kai 1 "
        ' 22071 marks slot 0, which gives "1".
        If mm = 22071 Then
            '<!- 8_71_1000140.txt { $DA } --><!-- $DA精神保健 -->
            txt0 = "精神保健"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->アルツハイマー型認知症に関する次の記述のうち、誤っているものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->意識障害がある。"
            MM_Ten(1) = "<! 2 $Off ->知能障害がある"
            MM_Ten(2) = "<! 3 $Off ->見当識障害がある"
            MM_Ten(3) = "<! 4 $Off ->後天的障害である。"
            MM_Ten(4) = "<! 5 $Off ->認知症の原因として最多である。"

            GoTo c_22_kaigo_Print  '出力
        End If


        '**************************** 22072
        Siken_Kubun = "$DA2010 $mon 72 $Kai 3 "
        ' 22072 marks slot 2, which gives "3".
        If mm = 22072 Then
            '<!- 8_72_1000140.txt { $DA } --><!-- $DA精神保健 -->
            txt0 = "精神保健"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->精神保健福祉制度に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->精神障害者の入院医療では、医療保護入院の形態が最も多い。"
            MM_Ten(1) = "<! 2 $Off ->精神障害者の通院医療では、患者の自己負担は発生しない。"
            MM_Ten(2) = "<! 3 $On ->精神障害者センターは、精神保健福祉に関する複雑又は困難な相談を扱う。"
            MM_Ten(3) = "<! 4 $Off ->保健所における精神保健福祉相談では、来所相談が最も多い。"
            MM_Ten(4) = "<! 5 $Off ->精神障害は障害者自立支援法の対象となっていない。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22073
        Siken_Kubun = "$DA2010 $mon 73 $Kai 2 "
        ' 22073 starts the entries whose txt0 is "介護概論", running through 22080. Slot 1 is marked,
        ' which gives "2".
        If mm = 22073 Then
            '<!- 9_73_1000020.txt { $DA } --><!-- $DA介護概論 -->
            txt0 = "介護概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->介護福祉士の職業倫理に関する次の記述のうち、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->就寝時、利用者に添い寝をし、朝まで一緒に眠った。"
            MM_Ten(1) = "<! 2 $On ->研修会・学会における資料の利用者氏名は、匿名とした。"
            MM_Ten(2) = "<! 3 $Off ->利用者の旧友から電話で問い合わせが合ったので、利用者の状態を話した。"
            MM_Ten(3) = "<! 4 $Off ->勤務中に、携帯電話に私用メールがきたので返信した。"
            MM_Ten(4) = "<! 5 $Off ->利用者の家族より、感謝の気持ちとして贈り物をいだいた。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22074
        Siken_Kubun = "$DA2010 $mon 74 $Kai 2 "
        ' 22074 marks slot 1, which gives "2".
        If mm = 22074 Then
            '<!- 9_74_1000020.txt { $DA } --><!-- $DA介護概論 -->
            txt0 = "介護概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->息子の介護を受けている母親の腕に、つねられたようなあざを発見した訪問介護員の対応に関する記述のうち、適切でないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->他にあざがないか観察した。"
            MM_Ten(1) = "<! 2 $On ->「大丈夫です」と言う母親の言葉を信じた。"
            MM_Ten(2) = "<! 3 $Off ->事業所の上司に相談した。"
            MM_Ten(3) = "<! 4 $Off ->息子の母親へのかかわりを観察した。"
            MM_Ten(4) = "<! 5 $Off ->息子に介護負担感について聴いた。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22075
        Siken_Kubun = "$DA2010 $mon 75 $Kai 3 "
        ' 22075 marks slot 2, which gives "3".
        If mm = 22075 Then
            '<!- 9_75_1000020.txt { $DA } --><!-- $DA介護概論 -->
            txt0 = "介護概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->介護計画の立案に関する次の記述のうち、適切でないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->本人の今までの暮らしに着目する。"
            MM_Ten(1) = "<! 2 $Off ->本人が望む生活の実現を目指す"
            MM_Ten(2) = "<! 3 $On ->介護従事者の意向を優先する。"
            MM_Ten(3) = "<! 4 $Off ->家族の意向を反映する。"
            MM_Ten(4) = "<! 5 $Off ->状況に応じて変更する。"

            GoTo c_22_kaigo_Print  '出力
        End If
        '**************************** 22076
        Siken_Kubun = "$DA2010 $mon 76 $Kai 5 "
        ' 22076 marks slot 4, which gives "5".
        If mm = 22076 Then
            '<!- 9_76_1000020.txt { $DA } --><!-- $DA介護概論 -->
            txt0 = "介護概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->利用者が熱湯を下肢に浴びてしまった。介護従事者の行う応急処置に関する次の記述のうち、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->ズボンを脱がせる。"
            MM_Ten(1) = "<! 2 $Off ->消毒をする。"
            MM_Ten(2) = "<! 3 $Off ->水泡はつぶす。"
            MM_Ten(3) = "<! 4 $Off ->軟膏を塗る。"
            MM_Ten(4) = "<! 5 $On ->水で冷やす"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22077
        Siken_Kubun = "$DA2010 $mon 77 $Kai 3 "
        ' 22077 marks slot 2, which gives "3".
        If mm = 22077 Then
            '<!- 9_77_1000020.txt { $DA } --><!-- $DA介護概論 -->
            txt0 = "介護概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->服薬の介助に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->舌下錠は噛み砕いて飲む"
            MM_Ten(1) = "<! 2 $Off ->大きいカプセルは中身を出して飲む"
            MM_Ten(2) = "<! 3 $On ->飲みにくい散在はオブラートに包む"
            MM_Ten(3) = "<! 4 $Off ->食間薬は食事の最中に飲む"
            MM_Ten(4) = "<! 5 $Off ->帖付剤（血管拡張剤）は毎日同じ部位に貼る。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22078
        Siken_Kubun = "$DA2010 $mon 78 $Kai 2 "
        ' 22078 marks slot 1, which gives "2".
        If mm = 22078 Then
            '<!- 9_78_1000020.txt { $DA } --><!-- $DA介護概論 -->
            txt0 = "介護概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->介護記録に関する次の記述のうち、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->筆記用具として、鉛筆を用いた。"
            MM_Ten(1) = "<! 2 $On ->行なった介護記録に、記録者の署名をした。"
            MM_Ten(2) = "<! 3 $Off ->利用者が、施設を退所するときに、利用者記録を破棄した。"
            MM_Ten(3) = "<! 4 $Off ->記録者の憶測を含めて、利用者の反応を記録した。"
            MM_Ten(4) = "<! 5 $Off ->訂正、記録を修正液で消してから行なった。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22079
        Siken_Kubun = "$DA2010 $mon 79 $Kai 1 "
        ' 22079 marks slot 0, which gives "1". Its pairs use dash runs of different lengths, which
        ' are plain text with no meaning to the code.
        If mm = 22079 Then
            '<!- 9_79_1000020.txt { $DA } --><!-- $DA介護概論 -->
            txt0 = "介護概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->施設・団体等とその業務に関する次の組み合わせのうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->地域支援包括センター ――――――虐待防止とその早期発見"
            MM_Ten(1) = "<! 2 $Off ->居宅介護支援事業所 ―――――――身体障害者手帳の交付"
            MM_Ten(2) = "<! 3 $Off ->利用者の身体状況 ――――――――介護認定審査会の設置"
            MM_Ten(3) = "<! 4 $Off ->地域活動支援センター ―――――――民生委員の任命"
            MM_Ten(4) = "<! 5 $Off ->介護老人福祉施設―――――――――介護予防マネジメント"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22080
        Siken_Kubun = "$DA2010 $mon 80 $Kai 4 "
        ' 22080 marks slot 3, which gives "4".
        If mm = 22080 Then
            '<!- 9_80_1000020.txt { $DA } --><!-- $DA介護概論 -->
            txt0 = "介護概論"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->居宅介護における福祉用具の選定について、次のうち、介護福祉士の配慮すべき事項として、優先度の低いものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->家屋の構造"
            MM_Ten(1) = "<! 2 $Off ->家具の配置"
            MM_Ten(2) = "<! 3 $Off ->利用者の身体状況"
            MM_Ten(3) = "<! 4 $On ->利用者の服薬状況"
            MM_Ten(4) = "<! 5 $Off ->利用者の経済状況"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22081
        Siken_Kubun = "$DA2010 $mon 81 $Kai 2 "
        ' 22081 opens the "介護技術" range, 22081 through 22100. For any of these, a com = 2 call
        ' returns that same name. Slot 1 is marked here, which gives "2".
        If mm = 22081 Then
            '<!- 10_81_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->利用者が「昨夜はよく眠れなかったの」と話しかけてきた。次の記述のうち、介護従事者の共感的な対応として、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->「たまには、眠れないこともあります」"
            MM_Ten(1) = "<! 2 $On ->「眠れないのは辛いですね」"
            MM_Ten(2) = "<! 3 $Off ->見回りをした時には、寝ていらっしゃいましたよ。"
            MM_Ten(3) = "<! 4 $Off ->「すぐ看護師に連絡をしておきます」"
            MM_Ten(4) = "<! 5 $Off ->「しばらく寝ていた方がよいですね」"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22082
        Siken_Kubun = "$DA2010 $mon 82 $Kai 4 "
        ' 22082 marks slot 3, which gives "4".
        If mm = 22082 Then
            '<!- 10_82_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->次のうち、体温上昇する要因として、適切でないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->食事"
            MM_Ten(1) = "<! 2 $Off ->入浴"
            MM_Ten(2) = "<! 3 $Off ->運動"
            MM_Ten(3) = "<! 4 $On ->睡眠"
            MM_Ten(4) = "<! 5 $Off ->興奮"

            GoTo c_22_kaigo_Print  '出力
        End If
        '**************************** 22083
        Siken_Kubun = "$DA2010 $mon 83 $Kai 3 "
        ' 22083 marks slot 2, which gives "3".
        If mm = 22083 Then
            '<!- 10_83_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->次のうち、介護保険制度の貸与の対象となる福祉用具として、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->腰掛便座"
            MM_Ten(1) = "<! 2 $Off ->簡易浴槽"
            MM_Ten(2) = "<! 3 $On ->歩行補助つえ"
            MM_Ten(3) = "<! 4 $Off ->入浴用介助ベルト"
            MM_Ten(4) = "<! 5 $Off ->移動用リフトのつり具"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22084
        Siken_Kubun = "$DA2010 $mon 84 $Kai 4 "
        ' 22084 marks slot 3, which gives "4".
        If mm = 22084 Then
            '<!- 10_84_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->安定した姿勢を保持する方法に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->立位では、両足をそろえる。"
            MM_Ten(1) = "<! 2 $Off ->椅座位では、利き手側の肘掛に体重をかける。"
            MM_Ten(2) = "<! 3 $Off ->つえを使った立位では、つえを身体に密着させる。"
            MM_Ten(3) = "<! 4 $On ->ベッドの橋に腰掛ける座位では、足底面を床につける。"
            MM_Ten(4) = "<! 5 $Off ->側臥位では、身体をまっすぐにする。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22085
        Siken_Kubun = "$DA2010 $mon 85 $Kai 3 "
        ' 22085 marks slot 2, which gives "3".
        If mm = 22085 Then
            '<!- 10_85_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->高齢者の脱水の症状に関する次の記述のうち、適切ではないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->尿量が減少する。"
            MM_Ten(1) = "<! 2 $Off ->わきの下の湿り気がなくなる。"
            MM_Ten(2) = "<! 3 $On ->体温が低下する。"
            MM_Ten(3) = "<! 4 $Off ->まなざしがうつろになる。"
            MM_Ten(4) = "<! 5 $Off ->舌が乾燥する。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22086
        Siken_Kubun = "$DA2010 $mon 86 $Kai 2 "
        ' 22086 marks slot 1, which gives "2".
        If mm = 22086 Then
            '<!- 10_86_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->施設に入所中の利用者に下痢症状が見られた場合の介護に関する次の記述のうち、適切でないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->医療従事者に報告する。"
            MM_Ten(1) = "<! 2 $On ->水分摂取を制限する。"
            MM_Ten(2) = "<! 3 $Off ->排便後、陰部洗浄を行なう。"
            MM_Ten(3) = "<! 4 $Off ->腹部を冷やさないようにする。"
            MM_Ten(4) = "<! 5 $Off ->食事内容を確認する。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22087
        Siken_Kubun = "$DA2010 $mon 87 $Kai 2 "
        ' 22087 marks slot 1, which gives "2".
        If mm = 22087 Then
            '<!- 10_87_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->施設に入所中の利用者の衣服の着脱介助に関する次の記述のうち、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->入浴時に着替えればよい。"
            MM_Ten(1) = "<! 2 $On ->着替える前に体調を確かめる。"
            MM_Ten(2) = "<! 3 $Off ->居室内のカーテンは開けておく。"
            MM_Ten(3) = "<! 4 $Off ->仰向けの姿勢で行なうように勧める。"
            MM_Ten(4) = "<! 5 $Off ->介護従事者の好みで依頼を決める。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22088
        Siken_Kubun = "$DA2010 $mon 88 $Kai 5 "
        ' 22088 marks slot 4, which gives "5".
        If mm = 22088 Then
            '<!- 10_88_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->自分で体位変換ができない利用者の介助に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->痛みがあるので体位変換は行なわなかった。"
            MM_Ten(1) = "<! 2 $Off ->眼を閉じていたので声をかけずに体位変換を行なった。"
            MM_Ten(2) = "<! 3 $Off ->身体とマットレスとの間にできた空間はそのままにした。"
            MM_Ten(3) = "<! 4 $Off ->今の状態を楽だと言ったので4時間後に体位を変えた。"
            MM_Ten(4) = "<! 5 $On ->利用者が心地よいと感じる体位にした。"

            GoTo c_22_kaigo_Print  '出力
        End If


        '**************************** 22089
        Siken_Kubun = "$DA2010 $mon 89 $Kai 1 "
        ' 22089 marks slot 0, which gives "1".
        If mm = 22089 Then
            '<!- 10_89_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->次のうち、高齢者の口腔ケアの目的として、間違っているものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->唾液の分泌の抑制"
            MM_Ten(1) = "<! 2 $Off ->口臭の改善"
            MM_Ten(2) = "<! 3 $Off ->誤嚥性肺炎の予防"
            MM_Ten(3) = "<! 4 $Off ->歯周病の予防"
            MM_Ten(4) = "<! 5 $Off ->食欲の増進"

            GoTo c_22_kaigo_Print  '出力
        End If


        '**************************** 22090
        Siken_Kubun = "$DA2010 $mon 90 $Kai 4 "
        ' 22090 marks slot 3, which gives "4".
        If mm = 22090 Then
            '<!- 10_90_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->応急手当に関する次の記述のうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->低温やけどは、損傷部分を温める。"
            MM_Ten(1) = "<! 2 $Off ->手からの出血は、出血部位を心臓より低くする。"
            MM_Ten(2) = "<! 3 $Off ->骨折は、正常の位置に戻して固定する。"
            MM_Ten(3) = "<! 4 $On ->すり傷は、水道水で十分に洗い流す。"
            MM_Ten(4) = "<! 5 $Off ->食物をのどに詰まらせたときは、まずハイムリック法を行う。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22091
        Siken_Kubun = "$DA2010 $mon 91 $Kai 2 "
        ' 22091 marks slot 1, which gives "2".
        If mm = 22091 Then
            '<!- 10_91_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->介護の記録管理に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->介護記録の共有は、介護職員内にとどめる。"
            MM_Ten(1) = "<! 2 $On ->個人情報のデータベース管理には、パスワードを使う。"
            MM_Ten(2) = "<! 3 $Off ->家族が情報開示を求めた場合、保管場所への入室を認める。"
            MM_Ten(3) = "<! 4 $Off ->介護記録の保管の責任は、記録者にある。"
            MM_Ten(4) = "<! 5 $Off ->ケースカンファレンスに出された介護記録は、個人管理とする。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22092
        Siken_Kubun = "$DA2010 $mon 92 $Kai 4 "
        ' 22092 is the first of three entries on one case. Slot 3 is marked, which gives "4".
        If mm = 22092 Then
            '<!- 10_92_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Questions 22092 to 22094 share one case description, written out again in each
            ' block.
            txt1 = "<! $p H 0 ->脳梗塞の後遺症がある利用者に関する次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｅさん（70歳、女性）は、5年前に脳梗塞となった。右片麻痺の後遺症があり、2年前から介護老人福祉施設に入所している。"
            txt1 = txt1 + "<BR>　移動は車いすを使用し日中はトイレ、夜間はポータブルトイレで介助を受けながら排泄し、失禁はなかった。娘が頻繁に面会に来ていたが、半年前からがんの治療のため、面会に来る事ができなくなった。そのころからＥさんの活気がなくなってきた。食事はスプーンを使用し自立しているが、次第に食事量が少なくなってきている。もともと風呂好きであったが、最近入浴を拒みがちである。また、日中でもベッドで眠っている事が目立ち、行事への参加を促しても「いやです」と言う。"
            ' The case paragraphs above are identical in 22092 to 22094. This prompt sentence and
            ' the choices are what differ.
            txt1 = txt1 + "<BR><BR>　Ｅさんの日常生活支援の方針に関する次の記述のうち最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->食事は全介助で行なう。"
            MM_Ten(1) = "<! 2 $Off ->日中の睡眠時には起さない。"
            MM_Ten(2) = "<! 3 $Off ->入浴は勧めない。"
            MM_Ten(3) = "<! 4 $On ->排便後は陰部洗浄をする。"
            MM_Ten(4) = "<! 5 $Off ->一人でいられる環境にする。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22093
        Siken_Kubun = "$DA2010 $mon 93 $Kai 5 "
        ' 22093 marks slot 4, which gives "5".
        If mm = 22093 Then
            '<!- 10_93_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Second copy of the case text from 22092; only the final question sentence differs.
            txt1 = "<! $p H 0 ->脳梗塞の後遺症がある利用者に関する次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｅさん（70歳、女性）は、5年前に脳梗塞となった。右片麻痺の後遺症があり、2年前から介護老人福祉施設に入所している。"
            txt1 = txt1 + "<BR>　移動は車いすを使用し日中はトイレ、夜間はポータブルトイレで介助を受けながら排泄し、失禁はなかった。娘が頻繁に面会に来ていたが、半年前からがんの治療のため、面会に来る事ができなくなった。そのころからＥさんの活気がなくなってきた。食事はスプーンを使用し自立しているが、次第に食事量が少なくなってきている。もともと風呂好きであったが、最近入浴を拒みがちである。また、日中でもベッドで眠っている事が目立ち、行事への参加を促しても「いやです」と言う。"
            txt1 = txt1 + "<BR><BR>　Ｅさんは最近、昼夜を問わず紙おむつを使用することを望むようになった。Ｅさんへの支援の方法に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->紙おむつを使用する。"
            MM_Ten(1) = "<! 2 $Off ->トイレへの誘導は意図的に行なわない。"
            MM_Ten(2) = "<! 3 $Off ->就寝前の水分摂取を制限する。"
            MM_Ten(3) = "<! 4 $Off ->留置カテーテルの使用について医療職と相談する。"
            MM_Ten(4) = "<! 5 $On ->排泄の間隔を観察する。"

            GoTo c_22_kaigo_Print  '出力
        End If
        '**************************** 22094
        Siken_Kubun = "$DA2010 $mon 94 $Kai 2 "
        ' 22094 marks slot 1, which gives "2".
        If mm = 22094 Then
            '<!- 10_94_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Third copy of the shared case text.
            txt1 = "<! $p H 0 ->脳梗塞の後遺症がある利用者に関する次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｅさん（70歳、女性）は、5年前に脳梗塞となった。右片麻痺の後遺症があり、2年前から介護老人福祉施設に入所している。"
            txt1 = txt1 + "<BR>　移動は車いすを使用し日中はトイレ、夜間はポータブルトイレで介助を受けながら排泄し、失禁はなかった。娘が頻繁に面会に来ていたが、半年前からがんの治療のため、面会に来る事ができなくなった。そのころからＥさんの活気がなくなってきた。食事はスプーンを使用し自立しているが、次第に食事量が少なくなってきている。もともと風呂好きであったが、最近入浴を拒みがちである。また、日中でもベッドで眠っている事が目立ち、行事への参加を促しても「いやです」と言う。"
            txt1 = txt1 + "<BR><BR>　娘さんが来なくなり、Ｅさんは最近「生きていてもしょうがない」と言うことが多くなってきた。このようなＥさんへの対応に関する次の記述のうち、最も適切なものを一つ選びましょう。"
            MM_Ten(0) = "<! 1 $Off ->「元気出しましょうね」"
            MM_Ten(1) = "<! 2 $On ->「娘さんの病気が心配ですね」"
            MM_Ten(2) = "<! 3 $Off ->「お風呂に入って気分転換しませんか」"
            MM_Ten(3) = "<! 4 $Off ->「まず体の状態をよくしましょう」"
            MM_Ten(4) = "<! 5 $Off ->「そんなこと言わないでください」"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22095
        Siken_Kubun = "$DA2010 $mon 95 $Kai 1 "
        ' 22095 is the first of three entries on a second case. Slot 0 is marked, which gives "1".
        If mm = 22095 Then
            '<!- 10_95_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Questions 22095 to 22097 share one case description, each block holding its own
            ' copy.
            txt1 = "<! $p H 0 ->次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｆさん（７５歳、男性、要支援２）は、70歳の時に脳梗塞で入院した。右片麻痺が残ったが、つえと補装具を利用して室内歩行が介助にて可能になり、3か月後に退院して自宅に戻った。"
            txt1 = txt1 + "<BR>　その後週1回の訪問介護を利用しながら、妻（70歳）と2人で生活をしている。Ｆさんは水分を摂取するとむせることが多い。また頻尿もある。自分で座位を保持でき、出されて食事は自分でとることができるが、それ以外は介助が必要である。妻は腰痛の持病があるが、献身的にＦさんの介護に努めている。最近、訪問介護員が訪問すると、Ｆさんのトイレまでの介助を妻はかろうじて行っており、Ｆさんはベッドに臥床している状態が多くみられるようになってきた。"
            txt1 = txt1 + "<BR><BR>　Ｆさんの起居・歩行介助に関する次の記述のうち、適切でないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->立ち上がるときは、右上肢を介助者の肩に乗せる。"
            MM_Ten(1) = "<! 2 $Off ->立ち上がるときは、補装具を着用する。"
            MM_Ten(2) = "<! 3 $Off ->立ち上がるときは、体幹を十分に前屈させる。"
            MM_Ten(3) = "<! 4 $Off ->歩行の時は、つえ→右足→左足→の順に出す。"
            MM_Ten(4) = "<! 5 $Off ->歩行の時は、Ｆさんの右側から介助する。"

            GoTo c_22_kaigo_Print  '出力
        End If
        '**************************** 22096
        Siken_Kubun = "$DA2010 $mon 96 $Kai 4 "
        ' 22096 marks slot 3, which gives "4".
        If mm = 22096 Then
            '<!- 10_96_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Second copy of the case text from 22095.
            txt1 = "<! $p H 0 ->次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｆさん（７５歳、男性、要支援２）は、70歳の時に脳梗塞で入院した。右片麻痺が残ったが、つえと補装具を利用して室内歩行が介助にて可能になり、3か月後に退院して自宅に戻った。"
            txt1 = txt1 + "<BR>　その後週1回の訪問介護を利用しながら、妻（70歳）と2人で生活をしている。Ｆさんは水分を摂取するとむせることが多い。また頻尿もある。自分で座位を保持でき、出されて食事は自分でとることができるが、それ以外は介助が必要である。妻は腰痛の持病があるが、献身的にＦさんの介護に努めている。最近、訪問介護員が訪問すると、Ｆさんのトイレまでの介助を妻はかろうじて行っており、Ｆさんはベッドに臥床している状態が多くみられるようになってきた。"
            txt1 = txt1 + "<BR><BR>　次のうち Ｆさんのおやつとして、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->にんじんスティック"
            MM_Ten(1) = "<! 2 $Off ->清涼飲料水"
            MM_Ten(2) = "<! 3 $Off ->とうもろこし"
            MM_Ten(3) = "<! 4 $On ->プリン"
            MM_Ten(4) = "<! 5 $Off ->ピーナッツ"

            GoTo c_22_kaigo_Print  '出力
        End If


        '**************************** 22097
        Siken_Kubun = "$DA2010 $mon 97 $Kai 5 "
        ' 22097 marks slot 4, which gives "5".
        If mm = 22097 Then
            '<!- 10_97_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Third copy of the shared case. Here the question is split over two appended pieces,
            ' the second starting with a single <BR>.
            txt1 = "<! $p H 0 ->次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｆさん（７５歳、男性、要支援２）は、70歳の時に脳梗塞で入院した。右片麻痺が残ったが、つえと補装具を利用して室内歩行が介助にて可能になり、3か月後に退院して自宅に戻った。"
            txt1 = txt1 + "<BR>　その後週1回の訪問介護を利用しながら、妻（70歳）と2人で生活をしている。Ｆさんは水分を摂取するとむせることが多い。また頻尿もある。自分で座位を保持でき、出されて食事は自分でとることができるが、それ以外は介助が必要である。妻は腰痛の持病があるが、献身的にＦさんの介護に努めている。最近、訪問介護員が訪問すると、Ｆさんのトイレまでの介助を妻はかろうじて行っており、Ｆさんはベッドに臥床している状態が多くみられるようになってきた。"
            txt1 = txt1 + "<BR><BR>　最近になってFさんの妻が、「夜、何度もトイレに呼ばれて大変。持病の腰痛も悪化するし、疲れもたまって介護がつらい」と訪問介護員に訴えるようになった。"
            txt1 = txt1 + "<BR>訪問介護員の妻への対応に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->「訪問介護の訪問日数を増やしましょうか」"
            MM_Ten(1) = "<! 2 $Off ->「夜は、おむつをするようにしましょう」"
            MM_Ten(2) = "<! 3 $Off ->「夜、大変なので昼の介護はしなくていいです」"
            MM_Ten(3) = "<! 4 $Off ->「そのうち腰痛もよくなりますから頑張りましょう」"
            MM_Ten(4) = "<! 5 $On ->「他のサービスの利用などケアマネジャーと相談してみてはいかがですか」"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22098
        Siken_Kubun = "$DA2010 $mon 98 $Kai 1 "
        ' 22098 marks slot 0, which gives "1".
        If mm = 22098 Then
            '<!- 10_98_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Questions 22098 to 22100 share one case description, repeated in each block.
            txt1 = "<! $p H 0 ->次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｇさん（85歳、女性）は、夫（88歳）との２人暮らしである。子供3人はいずれも独立して県外に住んでいる。３か月ほど前に玄関先の段差につまずき転倒した。左大腿骨頚部骨折と診断され入院し、手術を受けた。その後の経過は順調で、車いすでの自走ができるまでに回復した。何かにつかまれば２ｍ程度なら歩行できる。ベッド横でポータブルトイレを使用して、一部介助で排泄している。食事や衣服の着脱、歯磨きも座った状態であれば一人でできる。「家に帰り夫の食事をつくりたい」というＧさんの強い要望で、退院した。夫は「また転ぶのではないか」と思っている。"
            ' The case text here ends with an extra line before the <BR><BR> that leads into the
            ' question.
            txt1 = txt1 + "<BR>　退院前に、週２回の訪問介護サービスが計画された。"
            ' Beyond asking the question, this prompt also describes a new scene. It is still a
            ' single appended piece, so the blank line before it is the only separation from the
            ' case.
            txt1 = txt1 + "<BR><BR>　退院後３日目に、訪問介護員が初めて訪問した。Ｇさんはパジャマ姿で寝たままの状態で、夫から食事介助を受けていた。ベッドの横には汚れたオムツがそのまま置いてあった。次のうち、訪問介護員が確認する事項として、優先度の高いものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->Ｇさんと夫の表情や動作"
            MM_Ten(1) = "<! 2 $Off ->入院中の状態"
            MM_Ten(2) = "<! 3 $Off ->Ｇさんの好きな食べ物"
            MM_Ten(3) = "<! 4 $Off ->家屋の構造"
            MM_Ten(4) = "<! 5 $Off ->子どもや孫のこと"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22099
        Siken_Kubun = "$DA2010 $mon 99 $Kai 3 "
        ' 22099 marks slot 2, which gives "3".
        If mm = 22099 Then
            '<!- 10_99_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Second copy of the case text from 22098.
            txt1 = "<! $p H 0 ->次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｇさん（85歳、女性）は、夫（88歳）との２人暮らしである。子供3人はいずれも独立して県外に住んでいる。３か月ほど前に玄関先の段差につまずき転倒した。左大腿骨頚部骨折と診断され入院し、手術を受けた。その後の経過は順調で、車いすでの自走ができるまでに回復した。何かにつかまれば２ｍ程度なら歩行できる。ベッド横でポータブルトイレを使用して、一部介助で排泄している。食事や衣服の着脱、歯磨きも座った状態であれば一人でできる。「家に帰り夫の食事をつくりたい」というＧさんの強い要望で、退院した。夫は「また転ぶのではないか」と思っている。"
            txt1 = txt1 + "<BR>　退院前に、週２回の訪問介護サービスが計画された。"
            txt1 = txt1 + "<BR><BR>　Ｇさんの生活動作の低下を防ぐための援助に関する次の記述のうち、適切でないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->夫とともに下肢の筋力トレーニングを行う。"
            MM_Ten(1) = "<! 2 $Off ->天気の良い日に車いすで外に出る。"
            MM_Ten(2) = "<! 3 $On ->電動エアマットの使用を勧める。"
            MM_Ten(3) = "<! 4 $Off ->一定時間ベッドの端に腰掛けることを勧める。"
            MM_Ten(4) = "<! 5 $Off ->食事内容に小魚類を多くとるように勧める。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22100
        Siken_Kubun = "$DA2010 $mon 100 $Kai 3 "
        ' 22100 marks slot 2, which gives "3". It is the last entry with the subject "介護技術".
        If mm = 22100 Then
            '<!- 10_100_1000010.txt { $DA } --><!-- $DA介護技術 -->
            txt0 = "介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Third copy of the shared case text.
            txt1 = "<! $p H 0 ->次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｇさん（85歳、女性）は、夫（88歳）との２人暮らしである。子供3人はいずれも独立して県外に住んでいる。３か月ほど前に玄関先の段差につまずき転倒した。左大腿骨頚部骨折と診断され入院し、手術を受けた。その後の経過は順調で、車いすでの自走ができるまでに回復した。何かにつかまれば２ｍ程度なら歩行できる。ベッド横でポータブルトイレを使用して、一部介助で排泄している。食事や衣服の着脱、歯磨きも座った状態であれば一人でできる。「家に帰り夫の食事をつくりたい」というＧさんの強い要望で、退院した。夫は「また転ぶのではないか」と思っている。"
            txt1 = txt1 + "<BR>　退院前に、週２回の訪問介護サービスが計画された。"
            txt1 = txt1 + "<BR><BR>　次のうち、Ｇさんの退院時の要望を実現するための援助として、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->一人での歩行練習"
            MM_Ten(1) = "<! 2 $Off ->立ったままでの歯磨き"
            MM_Ten(2) = "<! 3 $On ->車いすでの訪問介護員との調理"
            MM_Ten(3) = "<! 4 $Off ->普段着への着替え"
            MM_Ten(4) = "<! 5 $Off ->ポータブルトイレでの排泄"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22101
        Siken_Kubun = "$DA2010 $mon 101 $Kai 2 "
        ' 22101 opens the group whose txt0 is "形態別介護技術", which runs through 22120, the highest
        ' accepted mm. Slot 1 is marked, which gives "2".
        If mm = 22101 Then
            '<!- 11_101_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->次のうち、脱水により起こりやすい疾患として、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->慢性肝炎"
            MM_Ten(1) = "<! 2 $On ->尿路感染症"
            MM_Ten(2) = "<! 3 $Off ->逆流性食道炎"
            MM_Ten(3) = "<! 4 $Off ->前立腺肥大症"
            MM_Ten(4) = "<! 5 $Off ->脳出血"

            GoTo c_22_kaigo_Print  '出力
        End If


        '**************************** 22102
        Siken_Kubun = "$DA2010 $mon 102 $Kai 5 "
        ' 22102 marks slot 4, which gives "5".
        If mm = 22102 Then
            '<!- 11_102_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->次のうち、寝たきり高齢者に起こりやすい状態として、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->血圧上昇"
            MM_Ten(1) = "<! 2 $Off ->体温上昇"
            MM_Ten(2) = "<! 3 $Off ->骨密度増加"
            MM_Ten(3) = "<! 4 $Off ->食欲増進"
            MM_Ten(4) = "<! 5 $On ->抑うつ"

            GoTo c_22_kaigo_Print  '出力
        End If
        '**************************** 22103
        Siken_Kubun = "$DA2010 $mon 103 $Kai 4 "
        ' 22103 marks slot 3, which gives "4".
        If mm = 22103 Then
            '<!- 11_103_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->寝たきりによる合併症とその予防に関する次の組み合わせのうち、適切なものを一つ選びなさい"
            MM_Ten(0) = "<! 1 $Off ->間接拘縮―――――――カルシウムの摂取"
            MM_Ten(1) = "<! 2 $Off ->残尿―――――――――水分の制限"
            MM_Ten(2) = "<! 3 $Off ->精神機能低下―――――個室への移動"
            MM_Ten(3) = "<! 4 $On ->起立性低血圧―――――座位の訓練"
            MM_Ten(4) = "<! 5 $Off ->便秘―――――――――浣腸の実施"

            GoTo c_22_kaigo_Print  '出力
        End If
        '**************************** 22104
        Siken_Kubun = "$DA2010 $mon 104 $Kai 3 "
        ' 22104 marks slot 2, which gives "3".
        If mm = 22104 Then
            '<!- 11_104_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->施設で生活する認知症高齢者の介護に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->廊下で見かけたので、後ろから声をかけ呼び止めた。"
            MM_Ten(1) = "<! 2 $Off ->家を思い出す品物は家屋に持ち帰ってもらった。"
            MM_Ten(2) = "<! 3 $On ->食事の準備を手伝う様子が見られたので、箸を並べてもらった。"
            MM_Ten(3) = "<! 4 $Off ->何度も同じ事を聞くので、「さっきも聞きましたよ」と答えた。"
            MM_Ten(4) = "<! 5 $Off ->外へ行こうとしたため、「部屋の中にいてください」と言った。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22105
        Siken_Kubun = "$DA2010 $mon 105 $Kai 1 "
        ' 22105 marks slot 0, which gives "1".
        If mm = 22105 Then
            '<!- 11_105_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->視覚障害の原因疾患とその特徴に関する次の組み合わせのうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->糖尿病性網膜症――――――網膜出血"
            MM_Ten(1) = "<! 2 $Off ->緑内障――――――――――網膜視細胞変性"
            MM_Ten(2) = "<! 3 $Off ->白内障――――――――――眼圧上昇"
            MM_Ten(3) = "<! 4 $Off ->網膜色素変性症――――――ぶどう膜炎"
            MM_Ten(4) = "<! 5 $Off ->ベーチエット病―――――――水晶体白濁"

            GoTo c_22_kaigo_Print  '出力
        End If
        '**************************** 22106
        Siken_Kubun = "$DA2010 $mon 106 $Kai 3 "
        ' 22106 marks slot 2, which gives "3".
        If mm = 22106 Then
            '<!- 11_106_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->耳の構造とその機能に関する次の組み合わせのうち、正しいものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->外耳―――――平衡感覚にかかわる"
            MM_Ten(1) = "<! 2 $Off ->鼓膜―――――音を集める"
            MM_Ten(2) = "<! 3 $On ->中耳―――――気圧の調節をする"
            MM_Ten(3) = "<! 4 $Off ->鼓室―――――音を電気信号に変える"
            MM_Ten(4) = "<! 5 $Off ->内耳―――――音を振動させる"


            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22107
        Siken_Kubun = "$DA2010 $mon 107 $Kai 5 "
        ' 22107 marks slot 4, which gives "5". The reading notes after its choices are source
        ' comments and never reach the page.
        If mm = 22107 Then
            '<!- 11_107_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->聴覚障害者のコミュニケーション手段に関する記述のうち、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->筆談は、短時間で微妙なニュアンスを伝えることができる。"
            MM_Ten(1) = "<! 2 $Off ->初めて補聴器を装着したときから健聴者のように聞こえる。"
            MM_Ten(2) = "<! 3 $Off ->高齢になってからの中途失聴者には、手話や指文字が適している。"
            MM_Ten(3) = "<! 4 $Off ->残存聴力のある場合には、人口内耳が効果的である。"
            MM_Ten(4) = "<! 5 $On ->ファックスやメールは、通信手段として有効である。"
            '　肩甲骨：けんこうこつ　　　　シルビウス溝：しるびうすみぞ　　　　前額部：ぜんがくぶ　　　　後頭部：こうとうぶ
            '　外果部：がいかぶ　　　そく頭部：そくとうぶ　　　　そく頭部：そくとうぶ　　　　坐骨結節部：ざこつけっせつぶ
            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22108
        Siken_Kubun = "$DA2010 $mon 108 $Kai 1 "
        ' 22108 marks slot 0, which gives "1". Its question asks for the wrong site, and the
        ' derivation still follows the marker alone.
        If mm = 22108 Then
            '<!- 11_108_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->次のうち、腰髄損傷のある人の褥瘡の発生部位として、誤っているものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->肩甲骨部"
            MM_Ten(1) = "<! 2 $Off ->外果部"
            MM_Ten(2) = "<! 3 $Off ->仙骨部"
            MM_Ten(3) = "<! 4 $Off ->踵骨部"
            MM_Ten(4) = "<! 5 $Off ->坐骨結節部"

            '　　　　坐骨結節部：ざこつけっせつぶ

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22109
        Siken_Kubun = "$DA2010 $mon 109 $Kai 4 "
        ' 22109 marks slot 3, which gives "4".
        If mm = 22109 Then
            '<!- 11_109_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->腎臓機能障害で血液透析療法を行っている利用者の日常生活の支障に関する次の記述のうち、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->塩分は１０ｇ/日を目安にするように説明した。"
            MM_Ten(1) = "<! 2 $Off ->透析後に入浴するように説明した。"
            MM_Ten(2) = "<! 3 $Off ->生野菜を食べるように説明した。"
            MM_Ten(3) = "<! 4 $On ->水分摂取量は医師の指示を守るように説明した"
            MM_Ten(4) = "<! 5 $Off ->外出は避けるように説明した。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22110
        Siken_Kubun = "$DA2010 $mon 110 $Kai 5 "
        ' 22110 marks slot 4, which gives "5".
        If mm = 22110 Then
            '<!- 11_110_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->精神障害者の生活支援に関する次の記述のうち、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->精神障害者同士の交流を避けるように助言する。"
            MM_Ten(1) = "<! 2 $Off ->一人暮らしは避けるように助言する。"
            MM_Ten(2) = "<! 3 $Off ->本人の事は家族に決定してもらう。"
            MM_Ten(3) = "<! 4 $Off ->外出などの予定に応じて薬の量を調節するように助言する。"
            MM_Ten(4) = "<! 5 $On ->幻聴は否定せず本人にとっての事実として認める。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22111
        Siken_Kubun = "$DA2010 $mon 111 $Kai 3 "
        ' 22111 marks slot 2, which gives "3".
        If mm = 22111 Then
            '<!- 11_111_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            txt1 = "<! $p H 0 ->居宅生活での転倒予防に関する次の記述のうち、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->スリッパを履くように指導する。"
            MM_Ten(1) = "<! 2 $Off ->玄関マットを敷くように指導する。"
            MM_Ten(2) = "<! 3 $On ->段差に目印を付けるように指導する。"
            MM_Ten(3) = "<! 4 $Off ->目の粗いじゅうたんを敷くように指導する。"
            MM_Ten(4) = "<! 5 $Off ->夜間のトイレに起きたときの照明は明るい方がよいと指導する。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22112
        Siken_Kubun = "$DA2010 $mon 112 $Kai 4 "
        ' 22112 is the first of three entries on one case. Slot 3 is marked, which gives "4".
        If mm = 22112 Then
            '<!- 11_112_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Questions 22112 to 22114 share one case description, each block holding its own
            ' copy.
            txt1 = "<! $p H 0 ->消化管ストマを造設している高齢者に関する次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｈさん（75歳、女性）は、結腸がんのため2年前に下行結腸ストマ造設手術を行った。その後一人で生活をし、ストマ自己管理や身の回りの事ができていたが、身寄りがないのでケアハウスで生活するようになった。前向きに生きていこうと考え、買い物や映画鑑賞にもよく出かけていた。Ｈさんは、元来几帳面な性格であるため、ストマの管理に関する注意事項を守ろうと努力しているが、現在少しお腹が張ると訴えている。２週間前に買い物に出かけた後から元気がなく、自室にこもり、入浴しなくなった。また、ストマの自己管理もおぼつかなくなってきており、ストマ周辺の皮膚にびらんが見られるようになった。"
            txt1 = txt1 + "<BR><BR>　次のうち、Ｈさんの通常の便の性状として、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->液状便"
            MM_Ten(1) = "<! 2 $Off ->液状便～粥状便"
            MM_Ten(2) = "<! 3 $Off ->粥状便～軟便"
            MM_Ten(3) = "<! 4 $On ->軟便～固形弁"
            MM_Ten(4) = "<! 5 $Off ->硬便"

            GoTo c_22_kaigo_Print  '出力
        End If
        '**************************** 22113
        Siken_Kubun = "$DA2010 $mon 113 $Kai 3 "
        ' 22113 marks slot 2, which gives "3".
        If mm = 22113 Then
            '<!- 11_113_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Second copy of the case text from 22112.
            txt1 = "<! $p H 0 ->消化管ストマを造設している高齢者に関する次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｈさん（75歳、女性）は、結腸がんのため2年前に下行結腸ストマ造設手術を行った。その後一人で生活をし、ストマ自己管理や身の回りの事ができていたが、身寄りがないのでケアハウスで生活するようになった。前向きに生きていこうと考え、買い物や映画鑑賞にもよく出かけていた。Ｈさんは、元来几帳面な性格であるため、ストマの管理に関する注意事項を守ろうと努力しているが、現在少しお腹が張ると訴えている。２週間前に買い物に出かけた後から元気がなく、自室にこもり、入浴しなくなった。また、ストマの自己管理もおぼつかなくなってきており、ストマ周辺の皮膚にびらんが見られるようになった。"
            txt1 = txt1 + "<BR><BR>　Ｈさんの日常生活支援に関する次の記述のうち、適切でないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->ヨーグルトを勧めた"
            MM_Ten(1) = "<! 2 $Off ->栄養不足に注意した。"
            MM_Ten(2) = "<! 3 $On ->皮膚保護剤を貼りかえた。"
            MM_Ten(3) = "<! 4 $Off ->かかりつけ医に連絡をした。"
            MM_Ten(4) = "<! 5 $Off ->入浴を勧めた。"

            GoTo c_22_kaigo_Print  '出力
        End If
        '**************************** 22114
        Siken_Kubun = "$DA2010 $mon 114 $Kai 2 "
        ' 22114 marks slot 1, which gives "2".
        If mm = 22114 Then
            '<!- 11_114_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Third copy of the shared case text. The conversation lines added after the question
            ' are part of this entry only.
            txt1 = "<! $p H 0 ->消化管ストマを造設している高齢者に関する次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｈさん（75歳、女性）は、結腸がんのため2年前に下行結腸ストマ造設手術を行った。その後一人で生活をし、ストマ自己管理や身の回りの事ができていたが、身寄りがないのでケアハウスで生活するようになった。前向きに生きていこうと考え、買い物や映画鑑賞にもよく出かけていた。Ｈさんは、元来几帳面な性格であるため、ストマの管理に関する注意事項を守ろうと努力しているが、現在少しお腹が張ると訴えている。２週間前に買い物に出かけた後から元気がなく、自室にこもり、入浴しなくなった。また、ストマの自己管理もおぼつかなくなってきており、ストマ周辺の皮膚にびらんが見られるようになった。"
            ' This prompt refers to the conversation appended after it. The conversation must
            ' therefore stay in txt1, which prints before the list, rather than in txt4, which
            ' prints after it.
            txt1 = txt1 + "<BR><BR>　次の会話を参考に、立案した介護計画に関する次の記述のうち、適切でないものを一つ選びなさい。"
            ' Each spoken line is its own appended piece starting with <BR>, so every speaker
            ' begins a new line on the page.
            txt1 = txt1 + "<BR>　職員　「1週間ぐらい前にＨさんと話したときに、外出することに不安があるとおっしゃってました」"
            txt1 = txt1 + "<BR>　主任　「不安の原因は分かりましたか」"
            txt1 = txt1 + "<BR>　職員　「他の人に嫌な思いをさせなくないと思っているようです。外出した時に情けない思いをしたことがあったようです」"
            txt1 = txt1 + "<BR>　主任　「Ｈさんは前向きな人ですから、少しずつ以前のような生活に戻ってほしいと思っています」"
            txt1 = txt1 + "<BR>　職員　「どうすればＨさんが安心して外出できるか、Ｈさんと一緒に考えて見ます」"
            MM_Ten(0) = "<! 1 $Off ->外出先のトイレの位置を確認する。"
            MM_Ten(1) = "<! 2 $On ->外出する前日の食事を減らす。"
            MM_Ten(2) = "<! 3 $Off ->外出時に予備の装具を持参する。"
            MM_Ten(3) = "<! 4 $Off ->外出時に消臭剤を持参する。"
            MM_Ten(4) = "<! 5 $Off ->外出時に予備の下着を持参する。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22115
        Siken_Kubun = "$DA2010 $mon 115 $Kai 4 "
        ' 22115 is the first of three entries on one case. Slot 3 is marked, which gives "4".
        If mm = 22115 Then
            '<!- 11_115_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Questions 22115 to 22117 share one case description, repeated in each block.
            txt1 = "<! $p H 0 ->次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　右利きの女性、Ｊさん（38歳）は、1年前に交通事故で脳の右半球に損傷を負い、重度の片麻痺と高次脳機能障害と診断を受けた。３か月前より、身体障害者更生施設に入所している。日中活動では立位安定の機能訓練が行われている。食事は自立しているが、排泄、入浴などの日常生活には介助が必要である。午後は、自分で車いすを操作し、花壇の見えるところまで室内を移動してる。休日には夫と娘が面会に来ており、一緒に野外の散歩を楽しんでいる。"
            txt1 = txt1 + "<BR><BR>　次の記述のうち、Ｊさんの行為として出現しないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->車椅子のブレーキを掛け忘れる。"
            MM_Ten(1) = "<! 2 $Off ->車椅子が左側の物にぶつかる。"
            MM_Ten(2) = "<! 3 $Off ->施設内で迷子になる。"
            MM_Ten(3) = "<! 4 $On ->左手で本のページをめくる。"
            MM_Ten(4) = "<! 5 $Off ->衣服を裏返しに着てしまう。"

            GoTo c_22_kaigo_Print  '出力
        End If

        '**************************** 22116
        Siken_Kubun = "$DA2010 $mon 116 $Kai 3 "
        ' 22116 marks slot 2, which gives "3".
        If mm = 22116 Then
            '<!- 11_116_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Second copy of the case text from 22115.
            txt1 = "<! $p H 0 ->次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　右利きの女性、Ｊさん（38歳）は、1年前に交通事故で脳の右半球に損傷を負い、重度の片麻痺と高次脳機能障害と診断を受けた。３か月前より、身体障害者更生施設に入所している。日中活動では立位安定の機能訓練が行われている。食事は自立しているが、排泄、入浴などの日常生活には介助が必要である。午後は、自分で車いすを操作し、花壇の見えるところまで室内を移動してる。休日には夫と娘が面会に来ており、一緒に野外の散歩を楽しんでいる。"
            txt1 = txt1 + "<BR><BR>　花壇を見ていたＪさんが車いすから立とうとして転倒した。転倒防止に関する次の記述のうち、最も適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->立位動作の支援は訓練時に限定する。"
            MM_Ten(1) = "<! 2 $Off ->車いすにＹ字体をつける。"
            MM_Ten(2) = "<! 3 $On ->車いすに離床センサーをつける。"
            MM_Ten(3) = "<! 4 $Off ->日々の散歩の付き添いは家族に任せる。"
            MM_Ten(4) = "<! 5 $Off ->車いすの使用時間を限定する。"

            GoTo c_22_kaigo_Print  '出力
        End If
        '**************************** 22117
        Siken_Kubun = "$DA2010 $mon 117 $Kai 1 "
        ' 22117 marks slot 0, which gives "1". Its prompt asks for the inappropriate choice, with
        ' no effect on how the digit is found.
        If mm = 22117 Then
            '<!- 11_117_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Third copy of the shared case text.
            txt1 = "<! $p H 0 ->次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　右利きの女性、Ｊさん（38歳）は、1年前に交通事故で脳の右半球に損傷を負い、重度の片麻痺と高次脳機能障害と診断を受けた。３か月前より、身体障害者更生施設に入所している。日中活動では立位安定の機能訓練が行われている。食事は自立しているが、排泄、入浴などの日常生活には介助が必要である。午後は、自分で車いすを操作し、花壇の見えるところまで室内を移動してる。休日には夫と娘が面会に来ており、一緒に野外の散歩を楽しんでいる。"
            ' This closing piece starts with a single <BR>, so no blank line separates it from the
            ' case text.
            txt1 = txt1 + "<BR>　娘さんの卒業式が２週間後にあり、Ｊさんは出席を希望している。家族は、「出席させたいが心配である」と話している。家族への支援に関する次の記述のうち、適切でないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $On ->式の終了まで参列できるように励ます。"
            MM_Ten(1) = "<! 2 $Off ->事故が発生した場合の対処を相談しておく。"
            MM_Ten(2) = "<! 3 $Off ->車いす対応が可能な車で行くように勧める。"
            MM_Ten(3) = "<! 4 $Off ->車いす移動や排泄の介助を練習してもらう。"
            MM_Ten(4) = "<! 5 $Off ->会場の環境、設備を事前に確認するように勧める。"
            '　更生施設：こうせいしせつ　　　読む口座は更生施設
            GoTo c_22_kaigo_Print  '出力
        End If
        '**************************** 22118
        Siken_Kubun = "$DA2010 $mon 118 $Kai 3 "
        ' 22118 is the first of three entries on the last case. Slot 2 is marked, which gives "3".
        If mm = 22118 Then
            '<!- 11_118_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Questions 22118 to 22120 share one case description, each block holding its own
            ' copy.
            txt1 = "<! $p H 0 ->呼吸器障害のあるＫさんの在宅生活に関する次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｋさん（70歳、男性）は単身生活をしていた。10年前に慢性閉塞性肺疾患と診断され治療を続けてきた。３か月前呼吸困難となり入院したが、2週間前に退院し在宅酸素療法が開始された。"
            txt1 = txt1 + "<BR>　介護保険認定は、要介護２であった。退院後は共働きの長男夫婦がＫさん宅に同居することになった。週2回程度の入浴を許可されているが、長男夫婦は鼻カニューレをしながらの入浴介助に不安があり、自分達では行っていない。Ｋさんは、同居期間が短い長男の妻に対して遠慮することも多く、昼食の準備は自分で行おうとしているが、食欲がないと食事を摂取しない時がある。"
            txt1 = txt1 + "<BR>　退院時、訪問看護と訪問介護が導入された。訪問介護では生潔保持、調理介助、月1回の通院介助が行われている。"
            txt1 = txt1 + "<BR><BR>　次のうち、Ｋさんの食事に対する助言として、適切でないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->食事は、ゆっくり摂取する。"
            MM_Ten(1) = "<! 2 $Off ->水分摂取は、痰の排出を助ける。"
            MM_Ten(2) = "<! 3 $On ->高カロリーのものを多く摂取する。"
            MM_Ten(3) = "<! 4 $Off ->食事は、回数を増やして摂取する。"
            MM_Ten(4) = "<! 5 $Off ->食欲がなく食事が進まない場合は間食をとる。"

            GoTo c_22_kaigo_Print  '出力
        End If
        '**************************** 22119
        Siken_Kubun = "$DA2010 $mon 119 $Kai 4 "
        ' 22119 marks slot 3, which gives "4".
        If mm = 22119 Then
            '<!- 11_119_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Second copy of the case text from 22118.
            txt1 = "<! $p H 0 ->呼吸器障害のあるＫさんの在宅生活に関する次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｋさん（70歳、男性）は単身生活をしていた。10年前に慢性閉塞性肺疾患と診断され治療を続けてきた。３か月前呼吸困難となり入院したが、2週間前に退院し在宅酸素療法が開始された。"
            txt1 = txt1 + "<BR>　介護保険認定は、要介護２であった。退院後は共働きの長男夫婦がＫさん宅に同居することになった。週2回程度の入浴を許可されているが、長男夫婦は鼻カニューレをしながらの入浴介助に不安があり、自分達では行っていない。Ｋさんは、同居期間が短い長男の妻に対して遠慮することも多く、昼食の準備は自分で行おうとしているが、食欲がないと食事を摂取しない時がある。"
            txt1 = txt1 + "<BR>　退院時、訪問看護と訪問介護が導入された。訪問介護では生潔保持、調理介助、月1回の通院介助が行われている。"
            txt1 = txt1 + "<BR><BR>　Ｋさんの通院介助に関する次の記述のうち、適切でないものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->余裕をもったスケジュールを立てる。"
            MM_Ten(1) = "<! 2 $Off ->携帯用酸素ボンベの残量を確認しておく。"
            MM_Ten(2) = "<! 3 $Off ->呼吸困難があるときには休息をとる。"
            MM_Ten(3) = "<! 4 $On ->肺機能訓練のために階段昇降を行う。"
            MM_Ten(4) = "<! 5 $Off ->帰宅後はうがいと手洗いを励行する。"

            GoTo c_22_kaigo_Print  '出力
        End If
        '**************************** 22120
        Siken_Kubun = "$DA2010 $mon 120 $Kai 2 "
        ' 22120 is the highest mm accepted, and its block is the last If. A lookup for it runs
        ' every header assignment and every If test before matching. Slot 1 is marked, which gives
        ' "2".
        If mm = 22120 Then
            '<!- 11_120_1000010.txt { $DA } --><!-- $DA形態別介護技術 -->
            txt0 = "形態別介護技術"
            If com = 2 Then GoTo Label_Next_Com_2
            ' Third copy of the shared case text.
            txt1 = "<! $p H 0 ->呼吸器障害のあるＫさんの在宅生活に関する次の事例を読んで答えなさい。"
            txt1 = txt1 + "<BR>　（事例）"
            txt1 = txt1 + "<BR>　Ｋさん（70歳、男性）は単身生活をしていた。10年前に慢性閉塞性肺疾患と診断され治療を続けてきた。３か月前呼吸困難となり入院したが、2週間前に退院し在宅酸素療法が開始された。"
            txt1 = txt1 + "<BR>　介護保険認定は、要介護２であった。退院後は共働きの長男夫婦がＫさん宅に同居することになった。週2回程度の入浴を許可されているが、長男夫婦は鼻カニューレをしながらの入浴介助に不安があり、自分達では行っていない。Ｋさんは、同居期間が短い長男の妻に対して遠慮することも多く、昼食の準備は自分で行おうとしているが、食欲がないと食事を摂取しない時がある。"
            txt1 = txt1 + "<BR>　退院時、訪問看護と訪問介護が導入された。訪問介護では生潔保持、調理介助、月1回の通院介助が行われている。"
            txt1 = txt1 + "<BR><BR>　長男夫婦に入浴介助の方法を指導する際の留意点に関する次の記述のうち、適切なものを一つ選びなさい。"
            MM_Ten(0) = "<! 1 $Off ->時間をかけてゆっくり入浴する。"
            MM_Ten(1) = "<! 2 $On ->口唇が紫色の場合は入浴しない"
            MM_Ten(2) = "<! 3 $Off ->身体を洗うときは、全介助で行う。"
            MM_Ten(3) = "<! 4 $Off ->首まで湯につかる。"
            MM_Ten(4) = "<! 5 $Off ->入浴後は冷房のきいた部屋で休む"

            ' For 22120 this jump lands on the labels directly below, the same place that leaving
            ' the last End If would reach. It keeps this block shaped like every other one.
            GoTo c_22_kaigo_Print  '出力
        End If
        '------------------------------------------------------------------------------
Label_Next_Com_2:
' Both labels mark the same spot: the early com = 2 exits and the normal GoTo from each block land
' here. A value of mm that matched no block would also arrive here by falling through, with txt0
' still "?" and no choices set.
c_22_kaigo_Print:
        ' Every path that reaches output returns the subject name at this point. Later steps
        ' overwrite the return value only when com is not 2.
        c_22_kaigo = txt0   '試験科目名
        ' The local Siken_Kubun holds the header string and hides the module member of the same
        ' name. The qualified name is needed to reach c_m_01_kaigo's field, which receives the
        ' subject name, not the header.
        c_m_01_kaigo.Siken_Kubun = txt0   '試験科目名
        ' Returning here skips the answer and the page, so Siken_Kotae and Siken_naiyo in
        ' c_m_01_kaigo keep whatever an earlier call stored.
        If com = 2 Then  '選択肢をシャッフルしないとき
            ' Exit Function returns the value already stored above. For mm 22081 to 22100, a com =
            ' 2 call returns "介護技術", and none of the answer or page code below runs.
            Exit Function
        End If

        ' The answer is built from the markers, not from any number stored elsewhere. The count
        ' after $Kai in the header plays no part in it.
        Dim txtKotae As String
        ' p takes each InStr result in turn and is only compared with zero. Where "$On" sits
        ' inside a choice does not matter.
        Dim p As Long
        ' Starting from an empty string means a question with no "$On" slot reports "" as its
        ' answer rather than "?".
        txtKotae = ""

        ' InStr gives a 1-based position and 0 when the text is absent. With the default binary
        ' comparison, case matters, so "$on" would not count. Slots are checked in order, so the
        ' digits come out in ascending order.
        p = InStr(MM_Ten(0), "$On") : If p > 0 Then txtKotae = txtKotae + "1"
        ' This check runs after slot 0, so if slots 0 and 1 were both marked the digits would come
        ' out as "12".
        p = InStr(MM_Ten(1), "$On") : If p > 0 Then txtKotae = txtKotae + "2"
        p = InStr(MM_Ten(2), "$On") : If p > 0 Then txtKotae = txtKotae + "3"
        p = InStr(MM_Ten(3), "$On") : If p > 0 Then txtKotae = txtKotae + "4"
        ' The last check appends "5". The answer string can therefore hold at most five digits,
        ' one per slot.
        p = InStr(MM_Ten(4), "$On") : If p > 0 Then txtKotae = txtKotae + "5"

        ' With the third choice marked, the result is "3". Two marked choices, say the second and
        ' fifth, would give "25", and none would give an empty string.
        c_22_kaigo = txtKotae   '試験の答えを返す
        ' This field is set for both com = 3 and the HTML path, before either one returns.
        c_m_01_kaigo.Siken_Kotae = txtKotae   '試験の答え

        ' com = 3 stops with the answer as the return value, and Siken_naiyo is left unchanged.
        If com = 3 Then Exit Function

        ' The <BR> is added even when txt2 is empty. Every page therefore gets one line break
        ' after the question text, and for 22005 the column header starts on its own line.
        txt2 = "<BR>" + txt2

        '-------------------------------------------------------------------------
        '****************************
        Dim St_orig As String
        ' The page is assembled as one string, with a CRLF after each piece.
        St_orig = ""
        ' The first line is an HTML comment holding the header and the subject. For 22005 it reads
        ' "<!- $DA2010 $mon 5 $Kai 1  社会福祉概論 -->", with two spaces because the header already ends
        ' in one. A ">" in either value would end this comment early.
        St_orig = St_orig & "<!- " & Siken_Kubun & " " & txt0 & " -->" & vbCrLf
        ' The title is left empty.
        St_orig = St_orig & "<html><head><title></title></head><body>" & vbCrLf

        ' The font and bold tags opened here wrap the whole question and list, and are closed
        ' after the footnotes.
        St_orig = St_orig & "<font face=""ＭＳ ゴシック"" size=4><B><p class=MsoNormal>" & vbCrLf
        ' The style block sets double line spacing for the body text. It sits inside the body
        ' after the font tag rather than in the head.
        St_orig = St_orig & "<style type=""text/css""> <!-- body {line-height : 200% ; } --> </style>" & vbCrLf

        ' A full-width space indents the start of the question. txt1 and txt2 are joined with
        ' nothing between them, since txt2 already begins with <BR>.
        St_orig = St_orig & "　" & txt1 & txt2 & vbCrLf

        ' An ordered list numbers the choices 1 to 5 on the page, matching the digits used in the
        ' answer string.
        St_orig = St_orig & "<ol>" & vbCrLf

        ' The choices are written in slot order with their hidden markers still inside. The page
        ' text therefore still holds which choice is "$On", even though a browser does not show
        ' it.
        St_orig = St_orig & "<li>　" & MM_Ten(0) & vbCrLf
        ' None of the five items is closed with </li>; in HTML the next <li> or the </ol> ends
        ' each item. The CRLF after each one affects only the page source, not the display.
        St_orig = St_orig & "<li>　" & MM_Ten(1) & vbCrLf
        St_orig = St_orig & "<li>　" & MM_Ten(2) & vbCrLf
        St_orig = St_orig & "<li>　" & MM_Ten(3) & vbCrLf
        St_orig = St_orig & "<li>　" & MM_Ten(4) & vbCrLf

        ' Closing the list here keeps the footnote line below outside the numbered items.
        St_orig = St_orig & "</ol>" & vbCrLf

        ' The footnotes follow the list after a line break. When txt4 is empty, only the break and
        ' a full-width space are written.
        St_orig = St_orig & "<BR>　" & txt4 & vbCrLf
        ' The tags close in reverse order of opening: paragraph, then bold, then font. The
        ' footnotes therefore stay bold and in the same font as the question.
        St_orig = St_orig & "</p></B></font>" & vbCrLf


        ' The page ends here. Nothing after this point changes its contents.
        St_orig = St_orig & "</body></html>" & vbCrLf

        ' For any com other than 2 or 3, the page replaces the answer as the return value.
        c_22_kaigo = St_orig   'HTML出力の場合、問題文を出力する
        ' The same page is also kept in c_m_01_kaigo, so it can be read there after this call.
        c_m_01_kaigo.Siken_naiyo = St_orig   '試験の内容

        '----------------------------------------------------------------
Error_Exit1:
End Function

End Module
