Option Strict Off
Option Explicit On

Partial Module c_m_00_kango_
    ''' <summary>
    ''' Looks up one question of the 96th exam by mm and works in one of three modes. com = 2
    ''' returns only the section name. com = 3 returns the correct choice digits and stores them in
    ''' Siken_Kotae. Any other com value, including 0, 1 or a negative number, returns the full HTML
    ''' page and stores both the answer and the page. Each branch fills w1 with the choices and w2
    ''' with the header and body lines. All branches then meet at S1000, where the shared code
    ''' builds the result.
    ''' </summary>
    Function c_096_kango_kokusi(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String
        ' **************************************************
        ' 機能       : 第９６回　看護師国家試験
        ' 関数名     : c_096_kango_kokusi(com, mm, St)
        ' 引数       : com = 2 区分のみ , com = 3 正解番号のみ , その他 = 問題文（HTML）
        '            : mm      : 問題番号
        ' 戻り値     : 区分、正解番号、または問題文（HTML）
        ' **************************************************

        Dim i As Long
        ' Holds the result of each InStr call: the 1-based position of the first match, or 0 when
        ' the marker is absent or the slot is empty. Only the comparison with 0 is ever made, so
        ' the actual position has no meaning. The same variable serves the answer scan and, later
        ' in page mode, the "$oi" layout test. The value left over from the scan is overwritten
        ' before that test reads it.
        Dim c As Long
        ' Receives the working directory as GetCurrentDirectory returns it. The image literals put
        ' a backslash right after "$oi", so an ordinary folder gives a joined path with one
        ' separator. At a drive root the returned string already ends in a backslash, so the
        ' replaced image path would contain two backslashes in a row.
        Dim path As String
        ' The marker the answer scan searches every choice for. It starts each call as "On" and
        ' changes at most once, to "oNOr", when the first pass collects nothing. That second value
        ' does two jobs: it is the text searched for on the second pass, and it is the condition
        ' the loop checks before appending "Or" and leaving.
        Dim moji As String
        ' Collects the answer as choice digits, appended in slot order during the scan. After the
        ' loop it is never empty: it holds one or more digits, or it ends in "Or". It becomes the
        ' return value for com = 3 and is stored in Siken_Kotae in every mode except com = 2.
        Dim buth As String
        ' Builds the whole page as one string, a line at a time, with vbCrLf after each append. It
        ' is assigned only in page mode. For com = 2 and com = 3 it is never touched, and no
        ' earlier page text can be in it because it is local to the call.
        Dim html As String
        ' w1 has six slots (0 to 5). The scan reads slots 0 to 4 and image labels cover 1 to 5,
        ' and every question here uses four slots. w2 holds the header at index 0 and up to eight
        ' body lines at 1 to 8, matching the body loop bound.
        Dim w1(5) As String
        Dim w2(8) As String

        ' The current directory is read on every call. Image paths follow the process working
        ' directory at the moment of the call, which need not be the folder the program was
        ' started from. The path is read for every com value but is used only when a page is
        ' built.
        path = System.IO.Directory.GetCurrentDirectory() '現在のディレクトリ
        ' This value is what com = 2 returns for an mm that matches no branch.
        Dim Midasi As String = "?" '区分
        ' Only slots 0 to 5 are cleared. w2(6) to w2(8) stay Nothing unless a question fills them.
        ' Nothing compares equal to "" in a Visual Basic string comparison, so the Exit For tests
        ' below still stop at those slots. InStr on Nothing returns 0, so an unset slot is never
        ' taken as a correct choice.
        For i = 0 To 5
            ' The arrays are declared inside the function, so each call gets new arrays and
            ' nothing from a previously requested question can remain in them. This loop only
            ' replaces Nothing with "" in slots 0 to 5. Concatenating either one adds no text, so
            ' the page builder treats both alike.
            w1(i) = ""
            w2(i) = ""
        Next
        ' mm is built as session digit, exam number and question number. In 1096001 the first
        ' digit 1 matches the "$am" tag, 096 is the exam and 001 matches "$mon 1". The 2096xxx
        ' block further down uses 2 with "$pm". Sections follow the numbers: 1096001 to 1096030
        ' are 必修問題, 1096031 to 1096150 and 2096001 to 2096030 are 一般問題, and 2096031 to 2096090 are
        ' 状況設定問題.
        If mm = 1096001 Then
            ' Each block assigns its section label as its very first statement, ahead of any mode
            ' test, so the com = 2 result never depends on choice or body data. With com = 2 and
            ' mm = 1096001 the function returns 必修問題 and leaves both Siken_Kotae and Siken_naiyo
            ' unchanged.
            Midasi = "必修問題"
            ' For com = 2 the jump comes before any choice is filled. Midasi is already set and is
            ' the only thing returned, so w1 and w2 stay empty.
            If com = 2 Then GoTo S1000
            ' Each choice is "<! n On|Off ->" followed by the text. The whole string, tag
            ' included, goes into the page. Only the "On" substring decides which choices count as
            ' correct.
            w1(0) = "<! 1 Off ->１５％"
            ' A slot index is one less than its choice number, so w1(1) is choice 2. The scan
            ' appends index plus one for a flagged slot, so this flag makes com = 3 return "2". In
            ' page mode the tag is written out along with the text. An HTML parser treats a "<!"
            ' that is not followed by "--" as a bogus comment ending at the next ">", so the
            ' reader sees only ２０％.
            w1(1) = "<! 2 On ->２０％"
            w1(2) = "<! 3 Off ->２５％"
            w1(3) = "<! 4 Off ->３０％"
            ' For com = 3 the jump comes after the choices are filled, because the answer scan
            ' reads w1. The question body in w2 is not needed and is skipped.
            If com = 3 Then GoTo S1000
            ' The header tag goes out as the very first line of the page, ahead of <html>. Its
            ' "$Kot" value repeats the correct choice, here 2, matching the "On" on w1(1). The
            ' returned answer is taken only from the "On" flags, so a change to one must be copied
            ' to the other by hand.
            w2(0) = "<! $Da 96 $am $mon 1 $Kot 2 $no 1096001 ->"
            ' Body lines carry the same kind of hidden prefix as the choices, "<! 0 ->", so only
            ' the question shows, after the full-width indent that the body loop adds. For 1096001
            ' in page mode the output is the header tag line, the opening tags, this one body line
            ' with its <BR>, and an ordered list of four items.
            w2(1) = "<! 0 ->我が国の平成１６年（２００４年）の老年人口（６５歳以上）の構成割合に最も近いのはどれか。"
            ' Leaving the chain here has the same effect as reaching End If, because S1000 is the
            ' statement right after the chain. Every block except the last one ends with this kind
            ' of jump.
            GoTo S1000
        ElseIf mm = 1096002 Then
            ' From 1096002 on, each block follows the 1096001 shape with only the literals
            ' changed: label, com = 2 exit, four choices holding one "On", com = 3 exit, header
            ' and body lines, then the jump. To add a question, copy a block and change the mm
            ' test, the tag numbers and the texts, and keep the flag and the $Kot value in step.
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->要介護１"
            w1(1) = "<! 2 On ->要介護５"
            w1(2) = "<! 3 Off ->要指導"
            w1(3) = "<! 4 Off ->要支援"
            If com = 3 Then GoTo S1000
            ' In the header, $mon repeats the question number that mm ends with, so 1096002
            ' carries $mon 2, and $no repeats mm in full. This function never parses any header
            ' value. They only travel into the page, so they cannot affect the returned answer.
            w2(0) = "<! $Da 96 $am $mon 2 $Kot 2 $no 1096002 ->"
            w2(1) = "<! 0 ->介護保険制度で居宅サービスの支給限度基準額が最も高いのはどれか。"
            GoTo S1000
        ElseIf mm = 1096003 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->１０％"
            w1(1) = "<! 2 Off ->２０％"
            ' Trace for com = 3 and mm = 1096003. The first pass finds no "On" in slots 0 and 1,
            ' finds it in slot 2 and appends "3", then finds nothing in slot 3 or in the empty
            ' slot 4. The loop exits because buth is no longer empty. The function returns "3" and
            ' writes the same value to Siken_Kotae.
            w1(2) = "<! 3 On ->３０％"
            w1(3) = "<! 4 Off ->４０％"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 3 $Kot 3 $no 1096003 ->"
            w2(1) = "<! 0 ->我が国の平成１６年（２００４年）の死亡総数に対する悪性新生物の割合に最も近いのはどれか。"
            GoTo S1000
        ElseIf mm = 1096004 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            ' Choice text goes into the page exactly as written. The full-width space in な し, like
            ' the full-width digits and percent signs in other blocks, is a display character
            ' only. No code here trims, splits or converts choice text.
            w1(0) = "<! 1 Off ->な し"
            w1(1) = "<! 2 Off ->１　割"
            w1(2) = "<! 3 Off ->２　割"
            ' The flagged choice is the fourth, which is the last filled slot, so its digit is the
            ' last one the scan can add. For 1096004, com = 3 returns "4".
            w1(3) = "<! 4 On ->３　割"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 4 $Kot 4 $no 1096004 ->"
            w2(1) = "<! 0 ->国民健康保険に加入している５０歳本人の自己負担割合はどれか。"
            GoTo S1000
        ElseIf mm = 1096005 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->父権主義"
            w1(1) = "<! 2 Off ->医師の裁量権"
            w1(2) = "<! 3 Off ->コンプライアンス"
            w1(3) = "<! 4 On ->インフォームド・コンセント"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 5 $Kot 4 $no 1096005 ->"
            w2(1) = "<! 0 ->患者の自己決定に最も関与するのはどれか。"
            GoTo S1000
        ElseIf mm = 1096006 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->名誉の獲得"
            w1(1) = "<! 2 On ->危険の回避"
            w1(2) = "<! 3 Off ->社会への貢献"
            w1(3) = "<! 4 Off ->生きがいの追求"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 6 $Kot 2 $no 1096006 ->"
            w2(1) = "<! 0 ->安全の欲求を充足するための行動はどれか。"
            GoTo S1000
        ElseIf mm = 1096007 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->１２週"
            w1(1) = "<! 2 On ->１６週"
            w1(2) = "<! 3 Off ->２０週"
            w1(3) = "<! 4 Off ->２４週"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 7 $Kot 2 $no 1096007 ->"
            w2(1) = "<! 0 ->胎盤が完成する妊娠週数はどれか。"
            GoTo S1000
        ElseIf mm = 1096008 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            ' Choice 1 is flagged, so the very first slot check matches and buth becomes "1". The
            ' other four checks still run before the loop tests whether anything was found, so a
            ' match does not cut the pass short.
            w1(0) = "<! 1 On ->卵胞ホルモン"
            w1(1) = "<! 2 Off ->抗利尿ホルモン"
            w1(2) = "<! 3 Off ->副腎皮質ホルモン"
            w1(3) = "<! 4 Off ->甲状腺刺激ホルモン"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 8 $Kot 1 $no 1096008 ->"
            w2(1) = "<! 0 ->初経を発来させるホルモンはどれか。"
            GoTo S1000
        ElseIf mm = 1096009 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->味覚は敏感になる。"
            w1(1) = "<! 2 Off ->痛みを感じやすくなる。"
            w1(2) = "<! 3 Off ->明暗の変化に順応しやすくなる。"
            w1(3) = "<! 4 On ->聴力の低下は高音域から始まる。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 9 $Kot 4 $no 1096009 ->"
            w2(1) = "<! 0 ->老年期の感覚変化はどれか。"
            GoTo S1000
        ElseIf mm = 1096010 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->１０人"
            w1(1) = "<! 2 On ->２０人"
            w1(2) = "<! 3 Off ->５０人"
            w1(3) = "<! 4 Off ->１００人"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 10 $Kot 2 $no 1096010 ->"
            w2(1) = "<! 0 ->医療法に規定されている病院とは何人以上の患者を入院させる施設か。"
            GoTo S1000
        ElseIf mm = 1096011 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->ヘモグロビン"
            w1(1) = "<! 2 On ->フィブリノゲン"
            w1(2) = "<! 3 Off ->マクロファージ"
            w1(3) = "<! 4 Off ->エリスロポエチン"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 11 $Kot 2 $no 1096011 ->"
            w2(1) = "<! 0 ->血液凝固に関連するのはどれか。"
            GoTo S1000
        ElseIf mm = 1096012 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            ' Latin letters in choice text, such as AST, GOT or BUN, do not affect the answer. The
            ' scan looks only for the exact character pair "On", and the tag word Off does not
            ' contain it.
            w1(0) = "<! 1 Off ->AST（GOT）"
            w1(1) = "<! 2 Off ->尿ビリルビン"
            w1(2) = "<! 3 On ->尿素窒素（BUN）"
            w1(3) = "<! 4 Off ->血清アミラーゼ"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 12 $Kot 3 $no 1096012 ->"
            w2(1) = "<! 0 ->腎機能の指標はどれか。"
            GoTo S1000
        ElseIf mm = 1096013 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->頸　椎"
            w1(1) = "<! 2 Off ->胸　椎"
            w1(2) = "<! 3 On ->腰　椎"
            w1(3) = "<! 4 Off ->尾　骨"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 13 $Kot 3 $no 1096013 ->"
            w2(1) = "<! 0 ->脊柱で椎骨が５個なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096014 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->３３週"
            w1(1) = "<! 2 Off ->３６週"
            w1(2) = "<! 3 On ->３９週"
            w1(3) = "<! 4 Off ->４２週"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 14 $Kot 3 $no 1096014 ->"
            w2(1) = "<! 0 ->正期産とされる妊娠週数はどれか。"
            GoTo S1000
        ElseIf mm = 1096015 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->失　明"
            w1(1) = "<! 2 On ->失　神"
            w1(2) = "<! 3 Off ->失　語"
            w1(3) = "<! 4 Off ->失　認"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 15 $Kot 2 $no 1096015 ->"
            w2(1) = "<! 0 ->徐脈性不整脈で起こりやすいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096016 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->食欲亢進"
            w1(1) = "<! 2 On ->体重増加"
            w1(2) = "<! 3 Off ->色素沈着"
            w1(3) = "<! 4 Off ->眼球突出"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 16 $Kot 2 $no 1096016 ->"
            w2(1) = "<! 0 ->全身性浮腫で起こる変化はどれか。"
            GoTo S1000
        ElseIf mm = 1096017 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->ビタミンA"
            w1(1) = "<! 2 On ->ビタミンB１２"
            w1(2) = "<! 3 Off ->ビタミンD"
            w1(3) = "<! 4 Off ->ビタミンE"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 17 $Kot 2 $no 1096017 ->"
            w2(1) = "<! 0 ->不足すると貧血になるのはどれか。"
            GoTo S1000
        ElseIf mm = 1096018 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->体温の上昇"
            w1(1) = "<! 2 Off ->尿量の増加"
            w1(2) = "<! 3 On ->血圧の低下"
            w1(3) = "<! 4 Off ->皮膚の紅潮"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 18 $Kot 3 $no 1096018 ->"
            w2(1) = "<! 0 ->出血性ショックで起こるのはどれか。"
            GoTo S1000
        ElseIf mm = 1096019 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->結　核"
            w1(1) = "<! 2 Off ->腸チフス"
            w1(2) = "<! 3 Off ->HIV感染症"
            w1(3) = "<! 4 Off ->ウイルス性肝炎"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 19 $Kot 1 $no 1096019 ->"
            w2(1) = "<! 0 ->空気感染するのはどれか。"
            GoTo S1000
        ElseIf mm = 1096020 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->麻　疹"
            w1(1) = "<! 2 Off ->風　疹"
            w1(2) = "<! 3 Off ->ジフテリア"
            w1(3) = "<! 4 On ->急性灰白髄炎（ポリオ）"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 20 $Kot 4 $no 1096020 ->"
            w2(1) = "<! 0 ->経口与薬するワクチンはどれか。"
            GoTo S1000
        ElseIf mm = 1096021 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->麻　薬"
            w1(1) = "<! 2 Off ->利尿薬"
            w1(2) = "<! 3 On ->抗癌薬"
            w1(3) = "<! 4 Off ->インスリン製剤"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 21 $Kot 3 $no 1096021 ->"
            w2(1) = "<! 0 ->骨髄抑制が出現するのはどれか。"
            GoTo S1000
        ElseIf mm = 1096022 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            ' This is an image choice. "$oi" stands for the working directory and "@" for a double
            ' quote, and both are replaced at the end. Because w1(0) holds "$oi", all four choices
            ' here use the image layout even though each also has leading text.
            w1(0) = "<! 1 On $zu ->黒地、白枠、白字 <IMG SRC=@$oi\096\096am022_0.jpg@ align=@center@ >"
            ' In page mode each choice here becomes its own block: the position label and a break,
            ' then the leading words and the picture, then a clearing break. For w1(1) the reader
            ' sees "2." above 白地、黒枠、黒字 and the image 096am022_1.jpg from the 096 folder under the
            ' working directory.
            w1(1) = "<! 2 Off $zu ->白地、黒枠、黒字 <IMG SRC=@$oi\096\096am022_1.jpg@ align=@center@ >"
            w1(2) = "<! 3 Off $zu ->黒地、枠なし、白字 <IMG SRC=@$oi\096\096am022_2.jpg@ align=@center@ >"
            ' No code in this function searches for the "$zu" word in these tags. The image layout
            ' is selected only by "$oi" in the first choice, so "$zu" affects neither the page
            ' layout nor the answer. It just stays inside the hidden tag.
            w1(3) = "<! 4 Off $zu ->白地、枠なし、黒字 <IMG SRC=@$oi\096\096am022_3.jpg@ align=@center@ >"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 22 $Kot 1 $no 1096022 ->"
            w2(1) = "<! 0 ->薬事法による毒薬の表示はどれか。"
            ' "<! 0 ->" is not an empty string. It is printed as its own line with a <BR>, which
            ' leaves a blank row between the question and the image choices. It also keeps the
            ' body loop from stopping here.
            w2(2) = "<! 0 ->"
            GoTo S1000
        ElseIf mm = 1096023 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->内　服"
            w1(1) = "<! 2 On ->舌　下"
            w1(2) = "<! 3 Off ->皮膚貼用"
            w1(3) = "<! 4 Off ->筋肉内注射"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 23 $Kot 2 $no 1096023 ->"
            w2(1) = "<! 0 ->狭心症発作時の硝酸薬（ニトログリセリン）の適切な使用法はどれか。"
            GoTo S1000
        ElseIf mm = 1096024 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->クレペリンテスト"
            w1(1) = "<! 2 Off ->ブレーデンスケール"
            w1(2) = "<! 3 Off ->ロールシャッハテスト"
            w1(3) = "<! 4 On ->グラスゴー・コーマ・スケール"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 24 $Kot 4 $no 1096024 ->"
            w2(1) = "<! 0 ->意識レベルを評価するのはどれか。"
            GoTo S1000
        ElseIf mm = 1096025 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            ' The choice is only an image, with no leading text. With the image layout the visible
            ' number comes from the label written before it, not from the tag.
            w1(0) = "<! 1 Off $zu -><IMG SRC=@$oi\096\096am025_0.jpg@ align=@center@ >"
            w1(1) = "<! 2 Off $zu -><IMG SRC=@$oi\096\096am025_1.jpg@ align=@center@ >"
            w1(2) = "<! 3 Off $zu -><IMG SRC=@$oi\096\096am025_2.jpg@ align=@center@ >"
            ' Image files are numbered from _0 while the visible labels start at 1, so label 4
            ' shows am025_3.jpg. The flag is on this fourth slot, so com = 3 returns "4".
            w1(3) = "<! 4 On $zu -><IMG SRC=@$oi\096\096am025_3.jpg@ align=@center@ >"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 25 $Kot 4 $no 1096025 ->"
            w2(1) = "<! 0 ->呼吸のパターンでチェーン・ストークス呼吸はどれか。"
            GoTo S1000
        ElseIf mm = 1096026 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off $zu -><IMG SRC=@$oi\096\096am026_0.jpg@ align=@center@ >"
            w1(1) = "<! 2 Off $zu -><IMG SRC=@$oi\096\096am026_1.jpg@ align=@center@ >"
            ' The flag is on the third slot, so com = 3 returns "3". In page mode the picture
            ' under label 3 is 096am026_2.jpg. The file suffix follows the slot index and
            ' therefore runs one behind the label.
            w1(2) = "<! 3 On $zu -><IMG SRC=@$oi\096\096am026_2.jpg@ align=@center@ >"
            w1(3) = "<! 4 Off $zu -><IMG SRC=@$oi\096\096am026_3.jpg@ align=@center@ >"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 26 $Kot 3 $no 1096026 ->"
            w2(1) = "<! 0 ->立位を最も安定させる足の位置はどれか。"
            GoTo S1000
        ElseIf mm = 1096027 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            ' Amounts such as １ｍl are typed with a full-width m and a Latin l and are display text
            ' only. The code does no arithmetic on them. Choice 4 is returned for com = 3 only
            ' because its tag carries the flag.
            w1(0) = "<! 1 Off ->１ｍl"
            w1(1) = "<! 2 Off ->２ｍl"
            w1(2) = "<! 3 Off ->３ｍl"
            w1(3) = "<! 4 On ->４ｍl"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 27 $Kot 4 $no 1096027 ->"
            ' Worked value: 250 mg in 5 ml is 50 mg per ml, so 200 mg needs 200 ÷ 50 = 4 ml. That
            ' matches choice 4, which carries "On".
            w2(1) = "<! 0 ->２５０ｍｇ/５ｍlと表記された注射薬を２００ｍｇ与薬するのに必要な薬液量はどれか。"
            GoTo S1000
        ElseIf mm = 1096028 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->誤　薬"
            w1(1) = "<! 2 Off ->患者誤認"
            w1(2) = "<! 3 On ->院内感染"
            w1(3) = "<! 4 Off ->転倒・転落"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 28 $Kot 3 $no 1096028 ->"
            w2(1) = "<! 0 ->スタンダードプリコーションで予防するのはどれか。"
            GoTo S1000
        ElseIf mm = 1096029 Then
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->水道水"
            w1(1) = "<! 2 Off ->エタノール"
            w1(2) = "<! 3 On ->滅菌蒸留水"
            w1(3) = "<! 4 Off ->滅菌グリセリン"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 29 $Kot 3 $no 1096029 ->"
            w2(1) = "<! 0 ->膀胱留置カテーテルの固定用バルーンに入れるのはどれか。"
            GoTo S1000
        ElseIf mm = 1096030 Then
            ' 1096030 is the last block labelled 必修問題. A section exists only as the label each
            ' block assigns, and there is no range table. Moving a question to another section
            ' means editing its own label line.
            Midasi = "必修問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->気管挿管"
            w1(1) = "<! 2 Off ->酸素吸入"
            w1(2) = "<! 3 Off ->静脈路の確保"
            w1(3) = "<! 4 On ->心臓マッサージ"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 30 $Kot 4 $no 1096030 ->"
            w2(1) = "<! 0 ->一次救命処置はどれか。"
            GoTo S1000
        ElseIf mm = 1096031 Then
            ' From here on the label is 一般問題. Apart from the label, blocks of every section pass
            ' through the same exits, scan and page code, so section membership changes nothing
            ' else about a result.
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->船員保険"
            ' This question asks which item is not employee insurance. The flag marks whatever
            ' answer the question expects, so a negatively worded question needs no special
            ' handling. The scan still returns the flagged choice, here "2".
            w1(1) = "<! 2 On ->国民健康保険"
            w1(2) = "<! 3 Off ->政府管掌健康保険"
            w1(3) = "<! 4 Off ->組合管掌健康保険"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 31 $Kot 2 $no 1096031 ->"
            w2(1) = "<! 0 ->被用者保険でないのはどれか。"
            GoTo S1000
        ElseIf mm = 1096032 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->基本健康診査"
            w1(1) = "<! 2 Off ->老人短期入所事業"
            w1(2) = "<! 3 Off ->特別養護老人ホームの開設"
            w1(3) = "<! 4 Off ->高齢者へのインフルエンザ予防接種"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 32 $Kot 1 $no 1096032 ->"
            w2(1) = "<! 0 ->老人保健法に基づく保健事業はどれか。"
            GoTo S1000
        ElseIf mm = 1096033 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->a、b"
            ' A choice that names a letter pair is still answered by its position. The flag on the
            ' second slot makes com = 3 return "2", never the letters a and d. The letters have
            ' meaning only through the body lines shown on the page.
            w1(1) = "<! 2 On ->a、d"
            w1(2) = "<! 3 Off ->b、c　　　"
            w1(3) = "<! 4 Off ->c、d"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 33 $Kot 2 $no 1096033 ->"
            ' The a to d items go into w2(2) to w2(5) as body lines. The choices only name letter
            ' pairs, so the question reads correctly only when those lines are present.
            w2(1) = "<! 0 ->配偶者からの暴力の防止及び被害者の保護に関する法律で、看護師が業務上、配偶者の暴力によって負傷したと認められる者を発見した際の通報先はどれか。"
            w2(2) = "<! 0 ->a.　警察署"
            w2(3) = "<! 0 ->b.　家庭裁判所"
            w2(4) = "<! 0 ->c.　福祉事務所"
            w2(5) = "<! 0 ->d.　配偶者暴力相談支援センター"
            GoTo S1000
        ElseIf mm = 1096034 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->育成医療の給付"
            w1(1) = "<! 2 Off ->保育所への入所事務"
            w1(2) = "<! 3 Off ->児童福祉施設の監査"
            w1(3) = "<! 4 On ->児童の心身障害に関する相談"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 34 $Kot 4 $no 1096034 ->"
            w2(1) = "<! 0 ->児童相談所の業務はどれか。"
            GoTo S1000
        ElseIf mm = 1096035 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->介護者の負担の軽減"
            w1(1) = "<! 2 Off ->介護保険給付費の抑制"
            w1(2) = "<! 3 On ->介護サービスの地域格差の是正"
            w1(3) = "<! 4 Off ->自立した生活を送れる期間の延長"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 35 $Kot 3 $no 1096035 ->"
            w2(1) = "<! 0 ->介護予防の目的でないのはどれか。"
            GoTo S1000
        ElseIf mm = 1096036 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->総再生産率"
            w1(1) = "<! 2 Off ->純再生産率"
            w1(2) = "<! 3 Off ->粗出生率"
            w1(3) = "<! 4 On ->合計特殊出生率"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 36 $Kot 4 $no 1096036 ->"
            w2(1) = "<! 0 ->１５歳から４９歳までの女性の年齢別出生率の総和はどれか。"
            GoTo S1000
        ElseIf mm = 1096037 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->インフルエンザ"
            w1(1) = "<! 2 Off ->後天性免疫不全症候群"
            w1(2) = "<! 3 Off ->腸管出血性大腸菌感染症"
            w1(3) = "<! 4 On ->重症急性呼吸器症候群（SARSコロナウイルスであるもの）"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 37 $Kot 4 $no 1096037 ->"
            w2(1) = "<! 0 ->感染症の予防及び感染症の患者に対する医療に関する法律で平成１５年（２００３年）に感染症として追加されたのはどれか。"
            GoTo S1000
        ElseIf mm = 1096038 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->一般廃棄物"
            w1(1) = "<! 2 Off ->産業廃棄物"
            w1(2) = "<! 3 Off ->放射性廃棄物"
            w1(3) = "<! 4 On ->感染性一般廃棄物"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 38 $Kot 4 $no 1096038 ->"
            w2(1) = "<! 0 ->医療機関から廃棄される血液の付着したガーゼが該当するのはどれか。"
            GoTo S1000
        ElseIf mm = 1096039 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->診断書の作成"
            w1(1) = "<! 2 Off ->内服薬の調剤"
            w1(2) = "<! 3 On ->静脈内注射の実施"
            w1(3) = "<! 4 Off ->人体への放射線照射"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 39 $Kot 3 $no 1096039 ->"
            w2(1) = "<! 0 ->医師の指示のもとに看護師が行うことができるのはどれか。"
            GoTo S1000
        ElseIf mm = 1096040 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->環境と相互作用する。"
            w1(1) = "<! 2 Off ->共通性と個別性をもつ。"
            w1(2) = "<! 3 Off ->身体と精神は互いに影響しあう。"
            w1(3) = "<! 4 On ->生涯同じ速さで成長・発達する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 40 $Kot 4 $no 1096040 ->"
            w2(1) = "<! 0 ->看護における人間のとらえ方で適切でないのはどれか。"
            GoTo S1000
        ElseIf mm = 1096041 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->社会復帰への支援"
            w1(1) = "<! 2 Off ->疾病の早期発見と治療"
            w1(2) = "<! 3 On ->健全な生活習慣づくり"
            w1(3) = "<! 4 Off ->低下した生活能力への援助"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 41 $Kot 3 $no 1096041 ->"
            w2(1) = "<! 0 ->一次予防はどれか。"
            GoTo S1000
        ElseIf mm = 1096042 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            ' This is a negatively worded question with its first choice flagged, so com = 3
            ' returns "1". The scan never reads the question text, only the flag in each choice.
            w1(0) = "<! 1 On ->経営利益を上げる努力"
            w1(1) = "<! 2 Off ->患者への情報提供の責任"
            w1(2) = "<! 3 Off ->専門職としての品位の保持"
            w1(3) = "<! 4 Off ->専門的知識・技術の適正な使用"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 42 $Kot 1 $no 1096042 ->"
            w2(1) = "<! 0 ->看護師の倫理に含まれないのはどれか。"
            GoTo S1000
        ElseIf mm = 1096043 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->評価指標を用いて達成度を判定する。"
            w1(1) = "<! 2 Off ->受持ち看護師の満足度で評価する。"
            w1(2) = "<! 3 Off ->最初に設定した評価日は変更しない。"
            w1(3) = "<! 4 Off ->数値化できないものは評価に用いない。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 43 $Kot 1 $no 1096043 ->"
            w2(1) = "<! 0 ->看護計画の目標達成の評価で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096044 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->信頼し合う関係"
            w1(1) = "<! 2 Off ->言語を用いない表現"
            w1(2) = "<! 3 Off ->侵されたくない空間"
            w1(3) = "<! 4 Off ->意図的な身体への接触"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 44 $Kot 1 $no 1096044 ->"
            w2(1) = "<! 0 ->コミュニケーションにおけるラポールはどれか。"
            GoTo S1000
        ElseIf mm = 1096045 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->参加者個々への助言がしやすい。"
            w1(1) = "<! 2 On ->参加者の持つ体験を活用しやすい。"
            w1(2) = "<! 3 Off ->参加者との深い関係をつくりやすい。"
            w1(3) = "<! 4 Off ->参加者の目標達成度を評価しやすい。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 45 $Kot 2 $no 1096045 ->"
            w2(1) = "<! 0 ->個別指導と比較したグループワークを用いた指導の利点はどれか。"
            GoTo S1000
        ElseIf mm = 1096046 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->インシデント報告を分析して問題を抽出する。"
            w1(1) = "<! 2 Off ->事故につながりやすい業務上の要因を明らかにする。"
            w1(2) = "<! 3 Off ->異なる職種間で情報を共有できるシステムを構築する。"
            w1(3) = "<! 4 On ->発生した事故はその日病棟に勤務している看護師で解決する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 46 $Kot 4 $no 1096046 ->"
            w2(1) = "<! 0 ->病院内の医療安全管理で誤っているのはどれか。"
            GoTo S1000
        ElseIf mm = 1096047 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->口腔ケア時にはカフ圧を下げる。"
            w1(1) = "<! 2 Off ->加温加湿器には水道水を補給する。"
            w1(2) = "<! 3 On ->アンビューバッグをそばに置いておく。"
            w1(3) = "<! 4 Off ->誤作動が続く時はアラームを消音にする。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 47 $Kot 3 $no 1096047 ->"
            w2(1) = "<! 0 ->人工呼吸器装着中の管理で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096048 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->血圧計を床頭台に置いて測る。"
            w1(1) = "<! 2 On ->幅の狭いマンシェットを用いる。"
            w1(2) = "<! 3 Off ->巻き上げた袖が腕を圧迫している。"
            w1(3) = "<! 4 Off ->減圧を１０mmHg/秒で行う。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 48 $Kot 2 $no 1096048 ->"
            w2(1) = "<! 0 ->血圧測定で収縮期血圧が本来の値より高く測定されるのはどれか。"
            GoTo S1000
        ElseIf mm = 1096049 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->質問の順序はどんな状況でも変えない。"
            w1(1) = "<! 2 Off ->質問は専門用語を用いるようにする。"
            w1(2) = "<! 3 Off ->閉ざされた質問で聴取するように心がける。"
            w1(3) = "<! 4 On ->観察した非言語的な行動も情報になる。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 49 $Kot 4 $no 1096049 ->"
            w2(1) = "<! 0 ->情報収集で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096050 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->全身清拭"
            w1(1) = "<! 2 Off ->高圧浣腸"
            w1(2) = "<! 3 Off ->口腔吸引"
            w1(3) = "<! 4 On ->腰椎穿刺"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 50 $Kot 4 $no 1096050 ->"
            w2(1) = "<! 0 ->実施時に最も高い照度を必要とするのはどれか。"
            GoTo S1000
        ElseIf mm = 1096051 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->固い食材は細かく刻む。"
            w1(1) = "<! 2 On ->汁物には増粘剤を加える。"
            w1(2) = "<! 3 Off ->冷菜は人肌程度に温める。"
            w1(3) = "<! 4 Off ->一口量はティースプーン半分を目安にする。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 51 $Kot 2 $no 1096051 ->"
            w2(1) = "<! 0 ->嚥下障害のある患者の食事の工夫で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096052 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            ' Image layout again, selected by "$oi" in w1(0). With the spacer body line in w2(2),
            ' page mode shows the question, a blank row, the extra <BR> written before image
            ' choices, and then four labelled pictures. The third picture, 096am052_2.jpg, is the
            ' flagged one, so com = 3 returns "3".
            w1(0) = "<! 1 Off $zu -><IMG SRC=@$oi\096\096am052_0.jpg@ align=@center@ >"
            w1(1) = "<! 2 Off $zu -><IMG SRC=@$oi\096\096am052_1.jpg@ align=@center@ >"
            w1(2) = "<! 3 On $zu -><IMG SRC=@$oi\096\096am052_2.jpg@ align=@center@ >"
            w1(3) = "<! 4 Off $zu -><IMG SRC=@$oi\096\096am052_3.jpg@ align=@center@ >"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 52 $Kot 3 $no 1096052 ->"
            w2(1) = "<! 0 ->女性患者の床上排泄における便器のあて方で適切なのはどれか。"
            w2(2) = "<! 0 ->"
            GoTo S1000
        ElseIf mm = 1096053 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->立　位"
            w1(1) = "<! 2 Off ->側臥位"
            w1(2) = "<! 3 Off ->仰臥位"
            w1(3) = "<! 4 Off ->シムス位"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 53 $Kot 1 $no 1096053 ->"
            w2(1) = "<! 0 ->グリセリン浣腸時の体位で腸管穿孔の危険性が最も高いのはどれか。"
            GoTo S1000
        ElseIf mm = 1096054 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            ' The long dashes and full-width spaces only line up the two halves of each pairing on
            ' screen. No code splits a choice at the dash, so both halves always appear together
            ' in one list item.
            w1(0) = "<! 1 Off ->コーナー　───　大車輪を浮かせて曲がる。"
            w1(1) = "<! 2 On ->段　差　────　前輪を浮かせて上がる。"
            w1(2) = "<! 3 Off ->急な下り坂　──　前向きにまっすぐ下る。"
            w1(3) = "<! 4 Off ->電車内　────　車内の座席に移乗する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 54 $Kot 2 $no 1096054 ->"
            w2(1) = "<! 0 ->車いすでの移送で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096055 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->処置には家族を参加させない。"
            w1(1) = "<! 2 Off ->処置には死亡診断書が必要である。"
            w1(2) = "<! 3 On ->腹部を圧迫して排泄物を排出する。"
            w1(3) = "<! 4 Off ->挿入中のチューブ類は束ねてガーゼで覆う。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 55 $Kot 3 $no 1096055 ->"
            w2(1) = "<! 0 ->死後の処置で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096056 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->３０"
            w1(1) = "<! 2 On ->６０"
            w1(2) = "<! 3 Off ->１２０"
            w1(3) = "<! 4 Off ->１８０"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 56 $Kot 2 $no 1096056 ->"
            ' Worked value: 500 ml × 15 drops per ml = 7,500 drops over 120 minutes, which is 62.5
            ' drops per minute. The nearest choice is 60, choice 2, which carries "On".
            w2(1) = "<! 0 ->点滴静脈内注射５００ｍl/２時間の指示があった。"
            w2(2) = "<! 0 ->１５滴で約１ｍlの輸液セットを使用した場合、１分間の滴下数で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096057 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->腹式呼吸を促す。"
            w1(1) = "<! 2 On ->排液を中止する。"
            w1(2) = "<! 3 Off ->頭の位置を高くする。"
            w1(3) = "<! 4 Off ->排液チューブをミルキングする。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 57 $Kot 2 $no 1096057 ->"
            w2(1) = "<! 0 ->腹腔穿刺で腹水排液中に患者が顔面蒼白になった。"
            ' With two body lines, each gets its own indent and <BR>, so the situation and the
            ' question appear on separate lines. The body loop stops at w2(3), the first empty
            ' slot.
            w2(2) = "<! 0 ->対応で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096058 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            ' The first choice is flagged, so com = 3 returns "1". Because w1(0) also holds "$oi",
            ' this one slot decides two things: the image layout of all four choices and, through
            ' its flag, the answer.
            w1(0) = "<! 1 On $zu -><IMG SRC=@$oi\096\096am058_0.jpg@ align=@center@ >"
            w1(1) = "<! 2 Off $zu -><IMG SRC=@$oi\096\096am058_1.jpg@ align=@center@ >"
            w1(2) = "<! 3 Off $zu -><IMG SRC=@$oi\096\096am058_2.jpg@ align=@center@ >"
            w1(3) = "<! 4 Off $zu -><IMG SRC=@$oi\096\096am058_3.jpg@ align=@center@ >"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 58 $Kot 1 $no 1096058 ->"
            w2(1) = "<! 0 ->三角巾による堤肘固定で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096059 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->温熱作用"
            w1(1) = "<! 2 Off ->浮力作用"
            w1(2) = "<! 3 Off ->発汗作用"
            w1(3) = "<! 4 On ->静水圧作用"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 59 $Kot 4 $no 1096059 ->"
            w2(1) = "<! 0 ->全身浴と比較して半身浴で循環機能の負担が軽減される理由はどれか。"
            GoTo S1000
        ElseIf mm = 1096060 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->電極はかぶれ予防シールの上に装着する。"
            w1(1) = "<! 2 On ->双極誘導法では電極は３か所に装着する。"
            w1(2) = "<! 3 Off ->モニター中は仰臥位を保持する。"
            w1(3) = "<! 4 Off ->交流波形が出た時は力を抜くように促す。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 60 $Kot 2 $no 1096060 ->"
            w2(1) = "<! 0 ->心電図モニターの管理で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096061 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->黒"
            ' Single-character choices go through the same list code as long ones. The full-width
            ' space written after each <li> keeps a colour name such as 赤 from sitting against the
            ' list number.
            w1(1) = "<! 2 On ->赤"
            w1(2) = "<! 3 Off ->黄"
            w1(3) = "<! 4 Off ->緑"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 61 $Kot 2 $no 1096061 ->"
            w2(1) = "<! 0 ->災害時のトリアージカラーで最優先治療群はどれか。"
            GoTo S1000
        ElseIf mm = 1096062 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->モジュール型── １人の看護師が毎日異なる患者を担当する。"
            w1(1) = "<! 2 Off ->チームナーシング── 看護に必要な業務を係を決めて割り当てる。"
            w1(2) = "<! 3 Off ->機能別看護── １つの看護単位がリーダーの下で看護を行う。"
            w1(3) = "<! 4 On ->プライマリナーシング── １人の看護師が特定の患者を継続的に担当する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 62 $Kot 4 $no 1096062 ->"
            w2(1) = "<! 0 ->看護方式とその説明との組合せで正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096063 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->無料での職業紹介"
            w1(1) = "<! 2 Off ->病院等への財政上の助成"
            w1(2) = "<! 3 Off ->看護師等確保推進者の設置"
            w1(3) = "<! 4 Off ->看護師等就業協力員の委嘱"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 63 $Kot 1 $no 1096063 ->"
            w2(1) = "<! 0 ->都道府県ナースセンターの事業はどれか。"
            GoTo S1000
        ElseIf mm = 1096064 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->糖尿病"
            w1(1) = "<! 2 Off ->骨粗鬆症"
            w1(2) = "<! 3 On ->脳血管疾患"
            w1(3) = "<! 4 Off ->統合失調症"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 64 $Kot 3 $no 1096064 ->"
            w2(1) = "<! 0 ->訪問看護ステーションの利用理由で最も多い疾患はどれか。"
            GoTo S1000
        ElseIf mm = 1096065 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->要介護認定の申請"
            w1(1) = "<! 2 Off ->介護用ベッドの購入"
            w1(2) = "<! 3 Off ->かかりつけ医の決定"
            w1(3) = "<! 4 On ->介護力の査定"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 65 $Kot 4 $no 1096065 ->"
            ' A long stem can stay in one body slot. The page code adds no breaks inside a line,
            ' so wrapping is left to the display. A separate slot is needed only where a forced
            ' line break is wanted.
            w2(1) = "<! 0 ->自宅への退院が予定されている全介助が必要な９５歳の女性。７０歳の娘と２人暮らし。退院前のカンファレンスに訪問看護師が参加した。訪問看護師が行うのはどれか。"
            GoTo S1000
        ElseIf mm = 1096066 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->療養者のケアには手袋を用いる。"
            w1(1) = "<! 2 Off ->入浴はデイサービスを利用する。"
            w1(2) = "<! 3 Off ->衣類は家族の物と一緒に洗ってよい。"
            w1(3) = "<! 4 Off ->かゆみには副腎皮質ステロイド剤を塗布する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 66 $Kot 1 $no 1096066 ->"
            w2(1) = "<! 0 ->ノルウェー疥癬と診断された在宅療養者。"
            w2(2) = "<! 0 ->介護者への指導で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096067 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->夫への不満"
            w1(1) = "<! 2 On ->強度の身心の疲労"
            w1(2) = "<! 3 Off ->母への身体的虐待"
            w1(3) = "<! 4 Off ->オムツを購入できない経済状況"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 67 $Kot 2 $no 1096067 ->"
            w2(1) = "<! 0 ->娘夫婦と３人暮らしの寝たきり高齢者。会話は可能。介護している娘は交換後のオムツをベッド上に放置している。娘は「最近世話をしているとイライラする。夫とろくに話をする時間がない。もう母の顔も見たくない」と訪問看護師に訴えた。"
            w2(2) = "<! 0 ->介護者の状況で最も考えられるのはどれか。"
            GoTo S1000
        ElseIf mm = 1096068 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->廊下に物を置かない。"
            w1(1) = "<! 2 Off ->玄関にマットを敷く。"
            w1(2) = "<! 3 Off ->室内ではスリッパを履く。"
            w1(3) = "<! 4 Off ->室内では４点杖は使わない。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 68 $Kot 1 $no 1096068 ->"
            w2(1) = "<! 0 ->左片麻痺で、杖歩行している在宅高齢者。"
            w2(2) = "<! 0 ->転倒予防のための家族への指導で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096069 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->事前の呼吸訓練"
            w1(1) = "<! 2 On ->携帯用酸素ボンベの使用"
            w1(2) = "<! 3 Off ->自家発電器の購入"
            w1(3) = "<! 4 Off ->医療機関への入院"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 69 $Kot 2 $no 1096069 ->"
            w2(1) = "<! 0 ->在宅酸素療法（２l/分２４時間）を行っている療養者の居住地域で１週後に日中３時間の停電が予定されている。"
            w2(2) = "<! 0 ->停電への対応で最も適切なのはどれか。"
            ' This line holds only a full-width space after the tag. It is non-empty, so it still
            ' prints and adds a blank row after the question.
            w2(3) = "<! 0 ->　"
            GoTo S1000
        ElseIf mm = 1096070 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->輸液中は体動を制限する。"
            w1(1) = "<! 2 Off ->療養者の入浴は行わない。"
            w1(2) = "<! 3 On ->滴下しているのを確認する。"
            w1(3) = "<! 4 Off ->カテーテル刺入部の消毒は月１回行う。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 70 $Kot 3 $no 1096070 ->"
            w2(1) = "<! 0 ->在宅中心静脈栄養を行っている療養者。"
            w2(2) = "<! 0 ->介護者への指導で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096071 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->毎日交換する。"
            w1(1) = "<! 2 Off ->滅菌操作で交換する。"
            w1(2) = "<! 3 On ->腹壁を伸展させて貼付する。"
            w1(3) = "<! 4 Off ->人工肛門より小さめにカットする。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 71 $Kot 3 $no 1096071 ->"
            w2(1) = "<! 0 ->人工肛門を造設している寝たきりの在宅高齢者。"
            w2(2) = "<! 0 ->介護者への皮膚保護シート（人工肛門周囲に装着する皮膚保護材）についての指導で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096072 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->知識の程度を点数化する。"
            w1(1) = "<! 2 Off ->情報は一括して提示する。"
            w1(2) = "<! 3 On ->本人の自己決定を支援する。"
            w1(3) = "<! 4 Off ->目標の達成度を集団で競わせる。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 72 $Kot 3 $no 1096072 ->"
            w2(1) = "<! 0 ->保健行動を促す援助はどれか。"
            GoTo S1000
        ElseIf mm = 1096073 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->体　重"
            w1(1) = "<! 2 Off ->胸　囲"
            w1(2) = "<! 3 On ->腹　囲"
            w1(3) = "<! 4 Off ->皮下脂肪厚"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 73 $Kot 3 $no 1096073 ->"
            w2(1) = "<! 0 ->メタボリックシンドローム（内臓脂肪症候群）の判定項目に含まれるのはどれか。"
            GoTo S1000
        ElseIf mm = 1096074 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->失　行"
            w1(1) = "<! 2 Off ->羞　明"
            w1(2) = "<! 3 On ->めまい"
            w1(3) = "<! 4 Off ->しびれ"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 74 $Kot 3 $no 1096074 ->"
            w2(1) = "<! 0 ->平衡機能検査を必要とするのはどれか。"
            GoTo S1000
        ElseIf mm = 1096075 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->「異常はないのですから気のせいです」"
            w1(1) = "<! 2 Off ->「仕事に打ち込んでみてください」"
            w1(2) = "<! 3 Off ->「入院して経過をみてはどうでしょうか」"
            ' Choices written as quoted speech use full-width 「」 brackets, which are ordinary
            ' characters and not markup. The page builder changes only "$oi" and "@" and escapes
            ' nothing else, so these reach the page unchanged.
            w1(3) = "<! 4 On ->「痛みが起こる時の状況を記録してみましょう」"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 75 $Kot 4 $no 1096075 ->"
            w2(1) = "<! 0 ->頭痛の検査で外来受診した女性。異常は認められないと医師から説明されたが、「このままでは職場に行っても仕事がはかどらない」と看護師に話した。"
            w2(2) = "<! 0 ->対応で最も適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096076 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->腋窩神経"
            w1(1) = "<! 2 Off ->肋間神経"
            w1(2) = "<! 3 Off ->坐骨神経"
            w1(3) = "<! 4 On ->腓骨神経"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 76 $Kot 4 $no 1096076 ->"
            ' The question refers to a figure stored in w2(2). In page mode the figure appears
            ' under this line and above the ordered list of four text choices. After the
            ' replacements, its source is the working directory followed by \096\096am076_B.jpg,
            ' inside double quotes.
            w2(1) = "<! 0 ->図の術中体位で麻痺が最も起こりやすいのはどれか。"
            ' A body line can carry an image too. "$oi" is replaced anywhere in the page, so this
            ' path resolves the same way as choice images. The choices of this question have no
            ' "$oi", so they are still drawn as a list.
            w2(2) = "<! 0 2 $zu -><IMG SRC=@$oi\096\096am076_B.jpg@ align=@center@ >"
            GoTo S1000
        ElseIf mm = 1096077 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->嘔　気"
            w1(1) = "<! 2 Off ->倦怠感"
            w1(2) = "<! 3 On ->刺入部痛"
            w1(3) = "<! 4 Off ->食欲不振"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 77 $Kot 3 $no 1096077 ->"
            w2(1) = "<! 0 ->抗癌薬を末稍から点滴静脈内注射している患者の訴えで、緊急度が最も高いのはどれか。"
            GoTo S1000
        ElseIf mm = 1096078 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->転院施設を探す。"
            w1(1) = "<! 2 Off ->上肢の運動で浸出液の排出を促す。"
            w1(2) = "<! 3 Off ->夫の退院への同意を確認する。"
            w1(3) = "<! 4 On ->ガーゼ交換方法の習得状況を確認する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 78 $Kot 4 $no 1096078 ->"
            w2(1) = "<! 0 ->３５歳の乳癌手術後の患者。夫と２人暮らし。医師から退院の許可が出たが、少量の浸出液の漏出があり患者は不安に感じている。"
            w2(2) = "<! 0 ->退院の準備で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096079 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->白杖の先端は、つま先の直前になるように位置する。"
            w1(1) = "<! 2 On ->手引き歩行では、誘導者の肘の上を片手で軽く握る。"
            w1(2) = "<! 3 Off ->壁に伝い歩きをする時は、肩を壁面にすべらせて歩く。"
            w1(3) = "<! 4 Off ->顔の高さに障害物がある時は、手のひらで顔を覆って歩く。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 79 $Kot 2 $no 1096079 ->"
            w2(1) = "<! 0 ->中途視覚障害者の歩行訓練で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096080 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->自尊感情の低下で自己概念が揺らぐ。"
            w1(1) = "<! 2 Off ->無力感はエンパワメントから生じる。"
            w1(2) = "<! 3 Off ->自己効力感は失敗体験により培われる。"
            w1(3) = "<! 4 Off ->アドヒアランスは知識不足が促進要因となる。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 80 $Kot 1 $no 1096080 ->"
            w2(1) = "<! 0 ->成人の健康行動の特徴はどれか。"
            GoTo S1000
        ElseIf mm = 1096081 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->水分を制限する。"
            w1(1) = "<! 2 Off ->塩分を制限する。"
            w1(2) = "<! 3 Off ->定期的に鼻をかむ。"
            w1(3) = "<! 4 On ->排尿量を記録する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 81 $Kot 4 $no 1096081 ->"
            w2(1) = "<! 0 ->術後４日の下垂体腫瘍切除術後の患者への指導で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096082 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->全人的苦痛としてとらえる。"
            w1(1) = "<! 2 Off ->がん患者以外には適用しない。"
            w1(2) = "<! 3 Off ->スピリチュアルペインは含まない。"
            w1(3) = "<! 4 Off ->鎮痛薬でコントロールできるものが対象である。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 82 $Kot 1 $no 1096082 ->"
            w2(1) = "<! 0 ->トータルペインで適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096083 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->抗ヒスタミン薬の内服"
            w1(1) = "<! 2 On ->塩酸モルヒネ水の内服"
            w1(2) = "<! 3 Off ->フェンタニルの皮膚貼用"
            w1(3) = "<! 4 Off ->ペンタゾシンの筋肉内注射"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 83 $Kot 2 $no 1096083 ->"
            w2(1) = "<! 0 ->癌性疼痛で硫酸モルヒネ徐放薬を内服している患者。内服予定時刻の２時間前に疼痛を訴えた。"
            w2(2) = "<! 0 ->この時点に最も適している薬剤とその与薬方法はどれか。"
            GoTo S1000
        ElseIf mm = 1096084 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->喉頭直下の上胸部（胸骨上部）"
            w1(1) = "<! 2 Off ->肋骨縁と鎖骨中線の交差部位"
            w1(2) = "<! 3 Off ->第２肋間と鎖骨中線の交差部位"
            w1(3) = "<! 4 Off ->第４胸椎正中から肩甲骨部"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 84 $Kot 1 $no 1096084 ->"
            w2(1) = "<! 0 ->聴診器を用いた気管呼吸音の聴取部位で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096085 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->服の上からでも実施可能である。"
            w1(1) = "<! 2 Off ->医師の指示を得てから実施する。"
            w1(2) = "<! 3 Off ->動かないよう肩を抑える。"
            w1(3) = "<! 4 On ->施行者に制限はない。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 85 $Kot 4 $no 1096085 ->"
            w2(1) = "<! 0 ->緊急時の自動体外式除細動器（AED）の使用で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096086 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->油性と水性では油性を先に点眼する。"
            w1(1) = "<! 2 Off ->容器の先端が睫毛に接したら点眼する。"
            w1(2) = "<! 3 Off ->点眼後は乾燥するまでまばたきをしない。"
            w1(3) = "<! 4 On ->点眼後はふき綿で涙嚢部を軽く圧迫する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 86 $Kot 4 $no 1096086 ->"
            w2(1) = "<! 0 ->点眼指導で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096087 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->肩枕を入れる。"
            w1(1) = "<! 2 On ->起坐位にする。"
            w1(2) = "<! 3 Off ->下肢を挙上する。"
            w1(3) = "<! 4 Off ->ヴァルサルヴァ法を実施する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 87 $Kot 2 $no 1096087 ->"
            w2(1) = "<! 0 ->左心不全で入院中の片麻痺患者。夜間に呼吸が苦しくなり顔色不良となった。"
            w2(2) = "<! 0 ->対応で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096088 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            ' The first question of this case flags its first choice, so com = 3 returns "1". In
            ' page mode, three body lines come before the list: the lead sentence, the case text
            ' and the question.
            w1(0) = "<! 1 On ->肺　炎"
            w1(1) = "<! 2 Off ->乳び胸"
            w1(2) = "<! 3 Off ->後出血"
            w1(3) = "<! 4 Off ->反回神経麻痺"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 88 $Kot 1 $no 1096088 ->"
            ' The same lead-plus-case layout is used for 1096088 to 1096090. The case text is
            ' copied into each of the three questions, so a change has to be made in all three.
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->５２歳の男性。会社員。９年前にアルコール依存症のために入院し、３か月のアルコール依存症リハビリテーションプログラムを受け退院した。退院後は自助グループに参加しながら順調に断酒を続けていたが、最近の半年間は参加していなかった。５日前から連続飲酒を始め、やめることができずに家族に付き添われて精神科病院を受診した。患者は、医師の説得に応じて２度目の入院をした。"
            w2(3) = "<! 0 ->食道癌術後合併症のうち早期離床で予防できるのはどれか。"
            GoTo S1000
        ElseIf mm = 1096089 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->脂　肪"
            w1(1) = "<! 2 Off ->蛋白質"
            w1(2) = "<! 3 Off ->カリウム"
            w1(3) = "<! 4 Off ->脂溶性ビタミン"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 89 $Kot 1 $no 1096089 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->５２歳の男性。会社員。９年前にアルコール依存症のために入院し、３か月のアルコール依存症リハビリテーションプログラムを受け退院した。退院後は自助グループに参加しながら順調に断酒を続けていたが、最近の半年間は参加していなかった。５日前から連続飲酒を始め、やめることができずに家族に付き添われて精神科病院を受診した。患者は、医師の説得に応じて２度目の入院をした。"
            w2(3) = "<! 0 ->慢性膵炎患者の食事療法で制限が必要なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096090 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->血糖値の上昇"
            w1(1) = "<! 2 Off ->ケトン体の増加"
            w1(2) = "<! 3 Off ->血漿浸透圧の上昇"
            w1(3) = "<! 4 On ->血中アンモニア値の上昇"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 90 $Kot 4 $no 1096090 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->５２歳の男性。会社員。９年前にアルコール依存症のために入院し、３か月のアルコール依存症リハビリテーションプログラムを受け退院した。退院後は自助グループに参加しながら順調に断酒を続けていたが、最近の半年間は参加していなかった。５日前から連続飲酒を始め、やめることができずに家族に付き添われて精神科病院を受診した。患者は、医師の説得に応じて２度目の入院をした。"
            w2(3) = "<! 0 ->肝硬変患者の意識が混濁し始めた。"
            ' This block has four body lines where its two neighbours have three: lead sentence,
            ' shared case, new situation and question. The body loop prints them in slot order and
            ' stops at the empty w2(5).
            w2(4) = "<! 0 ->アセスメントで最も重要なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096091 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->結膜出血"
            w1(1) = "<! 2 Off ->甲状腺肥大"
            w1(2) = "<! 3 On ->下肢の知覚鈍麻"
            w1(3) = "<! 4 Off ->アキレス腱反射亢進"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 91 $Kot 3 $no 1096091 ->"
            w2(1) = "<! 0 ->糖尿病患者に合併しやすいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096092 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->緑　茶"
            w1(1) = "<! 2 On ->レバー"
            w1(2) = "<! 3 Off ->バナナ"
            w1(3) = "<! 4 Off ->もずく"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 92 $Kot 2 $no 1096092 ->"
            w2(1) = "<! 0 ->４５歳の男性。身長１６５cm、体重７０kg。ビールを毎晩２l程度飲んでいる。ある夜、左足の第一趾に激痛が起こり、赤く腫れていた。"
            w2(2) = "<! 0 ->ビール以外に控える食品はどれか。"
            GoTo S1000
        ElseIf mm = 1096093 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->カリウム制限が激しい。"
            w1(1) = "<! 2 On ->シャント造設が必要ない。"
            w1(2) = "<! 3 Off ->週あたりの透析回数が少ない。"
            w1(3) = "<! 4 Off ->不均衡症候群が出現しやすい。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 93 $Kot 2 $no 1096093 ->"
            w2(1) = "<! 0 ->血液透析と比較した連続携行式腹膜灌流法（CAPD）の特徴はどれか。"
            GoTo S1000
        ElseIf mm = 1096094 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->頻　尿"
            w1(1) = "<! 2 Off ->浮　腫"
            w1(2) = "<! 3 On ->頻　脈"
            w1(3) = "<! 4 Off ->血圧上昇"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 94 $Kot 3 $no 1096094 ->"
            w2(1) = "<! 0 ->炎天下で運動していた青年がめまい、頭痛および嘔気を訴えた。"
            w2(2) = "<! 0 ->他に出現しやすいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096095 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->傷口を口で吸う。"
            w1(1) = "<! 2 On ->流水と石けんで洗う。"
            w1(2) = "<! 3 Off ->γ-グロブリンの投与を受ける。"
            w1(3) = "<! 4 Off ->インターフェロンの投与を受ける。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 95 $Kot 2 $no 1096095 ->"
            w2(1) = "<! 0 ->C型肝炎ウイルスに汚染された針で針刺し事故を起こした直後に行う対応で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096096 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->胸式の深呼吸をする。"
            w1(1) = "<! 2 Off ->口すぼめ呼吸をする。"
            w1(2) = "<! 3 On ->創部を押さえて咳嗽する。"
            w1(3) = "<! 4 Off ->浅く短い咳嗽を繰り返す。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 96 $Kot 3 $no 1096096 ->"
            w2(1) = "<! 0 ->肺癌で斜切開による右上葉切除、リンパ節郭清術後１日。呼吸数２０/分、経皮的動脈血酸素飽和度（SpO２）９０％。主気管支で痰の貯留音を聴取した。"
            w2(2) = "<! 0 ->患者に促すのはどれか。"
            GoTo S1000
        ElseIf mm = 1096097 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->「何を食べたいですか」"
            w1(1) = "<! 2 Off ->「目を閉じてください」"
            w1(2) = "<! 3 On ->「今日は何月何日ですか」"
            w1(3) = "<! 4 Off ->「１０から３を引いてください」"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 97 $Kot 3 $no 1096097 ->"
            w2(1) = "<! 0 ->見当識障害の評価として適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096098 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->半年に一度実施する。"
            w1(1) = "<! 2 Off ->測定にはノギスを用いる。"
            w1(2) = "<! 3 On ->他動運動による範囲も含める。"
            w1(3) = "<! 4 Off ->麻痺側拘縮部は健側より大きな値となる。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 98 $Kot 3 $no 1096098 ->"
            w2(1) = "<! 0 ->麻酔のある患者の関節可動域の評価で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096099 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->つま先から着地するように歩く。"
            w1(1) = "<! 2 On ->歩幅にあわせた線またぎ歩行をする。"
            w1(2) = "<! 3 Off ->こきざみ歩行では加速しながら歩幅を広げる。"
            w1(3) = "<! 4 Off ->重心が前にある場合は後ろに回りこんで支える。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 99 $Kot 2 $no 1096099 ->"
            w2(1) = "<! 0 ->ヤールのステージⅢ度にあたるパーキンソン病患者の歩行訓練で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096100 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->尿比重はスティック状試験紙で測定する。"
            w1(1) = "<! 2 Off ->フィッシュバーグ濃縮試験は飲水後に行う。"
            w1(2) = "<! 3 Off ->PSP試験での初回排尿は注射後３０分である。"
            w1(3) = "<! 4 On ->クレアチニンクリアランスは計算式で求める。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 100 $Kot 4 $no 1096100 ->"
            w2(1) = "<! 0 ->腎機能検査で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096101 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->穿刺は半坐位で腕を挙上する。"
            w1(1) = "<! 2 Off ->局所麻酔により骨痛は生じない。"
            w1(2) = "<! 3 Off ->骨髄液の吸引中は息を止める。"
            w1(3) = "<! 4 On ->穿刺後は止血するまで安静にする。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 101 $Kot 4 $no 1096101 ->"
            w2(1) = "<! 0 ->成人の腸骨骨髄穿刺で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096102 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->単独世帯"
            w1(1) = "<! 2 On ->夫婦のみの世帯"
            w1(2) = "<! 3 Off ->夫婦と未婚の子の世帯"
            w1(3) = "<! 4 Off ->三世代世帯"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 102 $Kot 2 $no 1096102 ->"
            w2(1) = "<! 0 ->平成１６年（２００４年）の高齢者の世帯数で最も多いのはどれか。"
            GoTo S1000
        ElseIf mm = 1096103 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->窒　息"
            w1(1) = "<! 2 Off ->交通事故"
            w1(2) = "<! 3 Off ->転倒・転落"
            w1(3) = "<! 4 Off ->溺死及び溺水"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 103 $Kot 1 $no 1096103 ->"
            w2(1) = "<! 0 ->平成１５年（２００３年）の年齢階級別にみた不慮の事故による死亡状況で後期高齢者に最も多いのはどれか。"
            GoTo S1000
        ElseIf mm = 1096104 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->肝臓の肥大"
            w1(1) = "<! 2 Off ->皮下脂肪の増加"
            w1(2) = "<! 3 On ->収縮期血圧の上昇"
            w1(3) = "<! 4 Off ->胃の塩酸分泌の増加"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 104 $Kot 3 $no 1096104 ->"
            w2(1) = "<! 0 ->高齢者の身体的変化で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096105 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->心拍出量の減少"
            w1(1) = "<! 2 On ->尿濃縮機能の低下"
            w1(2) = "<! 3 Off ->渇中枢の感受性上昇"
            w1(3) = "<! 4 Off ->蛋白質摂取量の減少"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 105 $Kot 2 $no 1096105 ->"
            w2(1) = "<! 0 ->高齢者が脱水にないやすい原因はどれか。"
            GoTo S1000
        ElseIf mm = 1096106 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->経済的な自立をめざす。"
            w1(1) = "<! 2 Off ->社会的地位を固持する。"
            w1(2) = "<! 3 On ->体力の低下に適応する。"
            w1(3) = "<! 4 Off ->地域活動の主たる責任者となる。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 106 $Kot 3 $no 1096106 ->"
            w2(1) = "<! 0 ->老年期の発達課題で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096107 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->Ca拮抗薬　───尿失禁"
            w1(1) = "<! 2 On ->催眠薬　────ふらつき"
            w1(2) = "<! 3 Off ->利尿薬　────視力低下"
            w1(3) = "<! 4 Off ->β遮断薬　───錯乱状態"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 107 $Kot 2 $no 1096107 ->"
            w2(1) = "<! 0 ->高齢者によく使用する薬と有害事象との組合せで適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096108 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->流　涙"
            w1(1) = "<! 2 Off ->かゆみ"
            w1(2) = "<! 3 Off ->飛蚊症"
            w1(3) = "<! 4 On ->視野異常"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 108 $Kot 4 $no 1096108 ->"
            w2(1) = "<! 0 ->老人性白内障による水晶体摘出術後の観察で重要なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096109 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->抗インフルエンザウイルス薬を予防的に投与する。"
            w1(1) = "<! 2 Off ->メチシリン耐性黄色ブドウ球菌皮膚保菌者は隔離する。"
            w1(2) = "<! 3 Off ->緑膿菌が検出された褥瘡部のケア時はマスクを着用する。"
            w1(3) = "<! 4 On ->ノロウイルス食中毒患者の排泄ケア後は衛生的手洗いを行う。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 109 $Kot 4 $no 1096109 ->"
            w2(1) = "<! 0 ->高齢者の多い病棟の院内感染防止対策で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096110 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->使用は短時間から始める。"
            w1(1) = "<! 2 Off ->最大の音量から慣らす。"
            w1(2) = "<! 3 Off ->騒音の多い場所で使用する。"
            w1(3) = "<! 4 Off ->補聴器の近くで大きな声で話す。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 110 $Kot 1 $no 1096110 ->"
            w2(1) = "<! 0 ->補聴器を使用し始めた難聴の高齢者への援助で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096111 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->間欠的導尿を行う。"
            w1(1) = "<! 2 On ->定期的にトイレに誘導する。"
            w1(2) = "<! 3 Off ->日中の水分摂取を制限する。"
            w1(3) = "<! 4 Off ->きつめのガードルの着用を勧める。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 111 $Kot 2 $no 1096111 ->"
            w2(1) = "<! 0 ->機能性尿失禁のある女性高齢者への援助で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096112 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->母親が幼児と接するように話す。"
            w1(1) = "<! 2 Off ->作話があるときは内容を訂正する。"
            w1(2) = "<! 3 On ->興奮状態の時は安全を確認して一旦席をはずす。"
            w1(3) = "<! 4 Off ->同じ内容を繰り返す場合は会話をすぐに打ち切る。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 112 $Kot 3 $no 1096112 ->"
            w2(1) = "<! 0 ->認知症患者とのコミュニケーションで適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096113 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->飲水を控えるよう説明する。"
            w1(1) = "<! 2 On ->しばらく患者の話を聴く。"
            w1(2) = "<! 3 Off ->昼間に２時間の午睡を勧める。"
            w1(3) = "<! 4 Off ->夜中なので部屋に戻るよう伝える。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 113 $Kot 2 $no 1096113 ->"
            w2(1) = "<! 0 ->入院２日の高齢者。深夜２時ごろナースステーションに来て、看護師に「トイレに行ったら目が覚めて、寝付けなくなった」と話しかけてきた。"
            w2(2) = "<! 0 ->対応で最も適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096114 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->家庭裁判所は保佐人を選任できない。"
            w1(1) = "<! 2 Off ->施設入所の契約は後見人に依頼できない。"
            w1(2) = "<! 3 On ->判断能力のあるうちに後見人を指定できる。"
            w1(3) = "<! 4 Off ->寝たきり高齢者の増加によって設けられた制度である。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 114 $Kot 3 $no 1096114 ->"
            w2(1) = "<! 0 ->成年後見制度で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096115 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->要介護認定は市町村が行う。"
            w1(1) = "<! 2 Off ->費用の３割は利用者が負担する。"
            w1(2) = "<! 3 Off ->利用者はケアプランが作成できない。"
            w1(3) = "<! 4 Off ->要介護更新認定の申請は不要である。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 115 $Kot 1 $no 1096115 ->"
            w2(1) = "<! 0 ->介護保険制度で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096116 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->要介護認定に必要な調査を行う。"
            w1(1) = "<! 2 Off ->家族介護者の役割分担を決定する。"
            w1(2) = "<! 3 Off ->訪問看護指示書を作成できる。"
            w1(3) = "<! 4 Off ->看護師免許は介護支援専門員資格を兼ねる。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 116 $Kot 1 $no 1096116 ->"
            w2(1) = "<! 0 ->介護保険制度における介護支援専門員（ケアマネジャー）で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096117 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->意見書を書いた医師"
            w1(1) = "<! 2 Off ->介護支援専門員"
            ' The flag is on the third slot, so com = 3 returns "3". The extra $p text in the
            ' header below does not change this, because only the choice slots are scanned.
            w1(2) = "<! 3 On ->介護保険審査会"
            w1(3) = "<! 4 Off ->簡易裁判所"
            If com = 3 Then GoTo S1000
            ' Anything added inside the header tag, such as the "$p" note here, is written out
            ' unchanged with the tag ahead of <html>. It is not read by the answer scan.
            w2(0) = "<! $Da 96 $am $mon 117 $Kot 3 $no 1096117 $p 仮問題 94年 の問題を仮使用した。->"
            w2(1) = "<! 0 ->介護保険制度における要介護認定で不服申立てをする窓口はどれか。"
            ' The $p note in the header stays inside the hidden tag. This note is an ordinary body
            ' line, so it is shown to the reader under the question.
            w2(2) = "<! 0 ->（９６年度の出題に難があり、９４年の問題を使用した）"
            GoTo S1000
        ElseIf mm = 1096118 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->４０ｍl"
            w1(1) = "<! 2 Off ->６０ｍl"
            w1(2) = "<! 3 On ->１００ｍl"
            w1(3) = "<! 4 Off ->１５０ｍl"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 118 $Kot 3 $no 1096118 ->"
            w2(1) = "<! 0 ->幼児が１日に必要とする体重１kg当たりの水分量はどれか。"
            GoTo S1000
        ElseIf mm = 1096119 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->麻　疹"
            w1(1) = "<! 2 Off ->水　痘"
            w1(2) = "<! 3 Off ->インフルエンザ"
            w1(3) = "<! 4 Off ->流行性耳下腺炎"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 119 $Kot 1 $no 1096119 ->"
            w2(1) = "<! 0 ->定期予防接種の対象になっている疾患はどれか。"
            GoTo S1000
        ElseIf mm = 1096120 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->６％"
            w1(1) = "<! 2 Off ->１２％"
            w1(2) = "<! 3 On ->２０％"
            w1(3) = "<! 4 Off ->３６％"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 120 $Kot 3 $no 1096120 ->"
            ' Worked value: (36.0 − 30.0) ÷ 30.0 × 100 = 20 %, choice 3, which carries "On".
            w2(1) = "<! 0 ->９歳の男児。体重３６.０kg。"
            w2(2) = "<! 0 ->標準体重を３０.０kgとした場合の肥満度はどれか。"
            GoTo S1000
        ElseIf mm = 1096121 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->発音をまねる。"
            w1(1) = "<! 2 Off ->コップから飲む。"
            w1(2) = "<! 3 On ->支えなしで座れる。"
            w1(3) = "<! 4 Off ->自発的ななぐり書きをする。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 121 $Kot 3 $no 1096121 ->"
            w2(1) = "<! 0 ->日本版デンバー式発達スクリーニング検査で、９か月児の９０％ができるのはどれか。"
            GoTo S1000
        ElseIf mm = 1096122 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->「病棟の規則に従ってください」"
            w1(1) = "<! 2 On ->「もう少しAちゃんのそばにいてあげてください」"
            w1(2) = "<! 3 Off ->「すぐに戻ってくると言ってそのまま帰ってください」"
            w1(3) = "<! 4 Off ->「言うことを聞かないと明日は来ないと話してください」"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 122 $Kot 2 $no 1096122 ->"
            w2(1) = "<! 0 ->Aちゃん、４歳。初めて入院した。面会時間終了時に母親から「ママは病院には泊まれないと言い聞かせ、Aはわかったと言っていたのですが、帰ろうとしたら、一人でお泊まりするのはいやだとひどく泣いて困っています」と看護師に相談があった。"
            w2(2) = "<! 0 ->対応で最も適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096123 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->処置の説明は子どもに行わない。"
            w1(1) = "<! 2 Off ->鎮静薬は使用しない。"
            w1(2) = "<! 3 Off ->抑制帯を使用する。"
            w1(3) = "<! 4 On ->身体の露出は必要最小限にする。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 123 $Kot 4 $no 1096123 ->"
            w2(1) = "<! 0 ->子どもへの処置時の対応で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096124 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->おくるみ"
            w1(1) = "<! 2 Off ->指なし手袋"
            w1(2) = "<! 3 On ->肘関節抑制帯"
            w1(3) = "<! 4 Off ->体幹ジャケット"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 124 $Kot 3 $no 1096124 ->"
            w2(1) = "<! 0 ->４か月の乳児。口唇裂の術後１日。"
            w2(2) = "<! 0 ->創部を保護するために最も適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096125 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->ダウン症候群──筋緊張低下"
            w1(1) = "<! 2 Off ->ターナー症候群──高身長"
            w1(2) = "<! 3 Off ->１３トリソミー症候群──低身長"
            w1(3) = "<! 4 Off ->クラインフェルター症候群──内眼角贅皮"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 125 $Kot 1 $no 1096125 ->"
            w2(1) = "<! 0 ->染色体異常と症状との組合せで正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096126 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->固形物は摂取しない。"
            w1(1) = "<! 2 Off ->シャワーは浴びてよい。"
            w1(2) = "<! 3 Off ->幼稚園に行ってよい。"
            w1(3) = "<! 4 On ->発熱時は病院に連絡をする。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 126 $Kot 4 $no 1096126 ->"
            w2(1) = "<! 0 ->５歳児。幼稚園に通っている。鼠径ヘルニアの日帰り手術を受けた。２日後に外来を受診する予定である。"
            w2(2) = "<! 0 ->外来受診までの母親への指導で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096127 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->食　道"
            w1(1) = "<! 2 Off ->噴　門"
            w1(2) = "<! 3 On ->幽　門"
            w1(3) = "<! 4 Off ->回　腸"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 127 $Kot 3 $no 1096127 ->"
            w2(1) = "<! 0 ->１か月の乳児。噴水状に嘔吐している。"
            w2(2) = "<! 0 ->児の消化管の狭窄部位はどれか。"
            GoTo S1000
        ElseIf mm = 1096128 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->下剤を与薬する。"
            w1(1) = "<! 2 Off ->催吐薬を与薬する。"
            w1(2) = "<! 3 On ->内視鏡で除去する。"
            w1(3) = "<! 4 Off ->自然排泄を待つ。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 128 $Kot 3 $no 1096128 ->"
            w2(1) = "<! 0 ->１歳児。４～５時間前に１０円硬貨を誤飲した疑いで来院した。胸部エックス線撮影で食道に停滞しているのが確認された。"
            w2(2) = "<! 0 ->適切な処置はどれか。"
            GoTo S1000
        ElseIf mm = 1096129 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->結婚するまでは職業を持つ方がよい。"
            w1(1) = "<! 2 Off ->子どもができるまでは職業を持つ方がよい。"
            w1(2) = "<! 3 Off ->子どもができたら職業を辞め成長後に復帰する方がよい。"
            w1(3) = "<! 4 On ->子どもができてもずっと職業を続ける方がよい。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 129 $Kot 4 $no 1096129 ->"
            w2(1) = "<! 0 ->平成４年（１９９２年）以降の男女共同参画社会に関する世論調査で、女性が職業を持つことについて、男女ともに増加している考えはどれか。"
            GoTo S1000
        ElseIf mm = 1096130 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->産前産後の休業"
            w1(1) = "<! 2 Off ->育児休業の申出"
            w1(2) = "<! 3 Off ->受胎調節の実地指導"
            w1(3) = "<! 4 On ->母子健康手帳の交付"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 130 $Kot 4 $no 1096130 ->"
            w2(1) = "<! 0 ->母子保健法で規定されているのはどれか。"
            GoTo S1000
        ElseIf mm = 1096131 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->禁　煙"
            w1(1) = "<! 2 Off ->有酸素運動"
            w1(2) = "<! 3 On ->カロリー制限"
            w1(3) = "<! 4 Off ->ビタミンDの摂取"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 131 $Kot 3 $no 1096131 ->"
            w2(1) = "<! 0 ->更年期女性の骨粗鬆症の予防で適切でないのはどれか。"
            GoTo S1000
        ElseIf mm = 1096132 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->血色素量"
            w1(1) = "<! 2 Off ->血小板数"
            w1(2) = "<! 3 On ->不規則抗体"
            w1(3) = "<! 4 Off ->総ビリルビン値"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 132 $Kot 3 $no 1096132 ->"
            w2(1) = "<! 0 ->血液型O型Rh（D）陰性の経産婦。夫の血液型はA型Rh（D）陽性である。"
            w2(2) = "<! 0 ->妊婦の血液検査で最も留意する項目はどれか。"
            GoTo S1000
        ElseIf mm = 1096133 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->妊婦体操は中止する。"
            w1(1) = "<! 2 Off ->椅子に座る時は浅く腰かける。"
            w1(2) = "<! 3 Off ->妊婦用ガードルの使用は避ける。"
            w1(3) = "<! 4 On ->靴のヒールの高さを２～３cmにする。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 133 $Kot 4 $no 1096133 ->"
            w2(1) = "<! 0 ->妊婦の腰痛を緩和する指導で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096134 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->起坐位にする。"
            w1(1) = "<! 2 Off ->酸素吸入を行う。"
            w1(2) = "<! 3 On ->左側臥位にする。"
            w1(3) = "<! 4 Off ->血圧測定を行う。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 134 $Kot 3 $no 1096134 ->"
            w2(1) = "<! 0 ->妊娠３７週の妊婦。健康診査でレオポルド触診に続いて、子宮底長や腹囲の計測を受けている際に、「気分が悪くなってきました」と訴えた。"
            w2(2) = "<! 0 ->最も優先するのはどれか。"
            GoTo S1000
        ElseIf mm = 1096135 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->マッサージ法を指導する。"
            w1(1) = "<! 2 Off ->産婦と一緒に呼吸法を行う。"
            w1(2) = "<! 3 On ->安静に臥床するよう指導する。"
            w1(3) = "<! 4 Off ->腰部の温罨法を行う。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 135 $Kot 3 $no 1096135 ->"
            w2(1) = "<! 0 ->分娩経過が正常な産婦の産痛緩和で適切でないのはどれか。"
            GoTo S1000
        ElseIf mm = 1096136 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->母親の清拭"
            w1(1) = "<! 2 Off ->新生児の沐浴"
            w1(2) = "<! 3 Off ->新生児の身体計測"
            w1(3) = "<! 4 On ->母子のスキンシップ"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 136 $Kot 4 $no 1096136 ->"
            w2(1) = "<! 0 ->正期産で正常分娩した分娩直後の母子への対応で優先するのはどれか。"
            GoTo S1000
        ElseIf mm = 1096137 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->左下腿の疼痛"
            w1(1) = "<! 2 Off ->乳房緊満なし"
            w1(2) = "<! 3 Off ->授乳時の後陣痛"
            w1(3) = "<! 4 Off ->子宮底の高さが臍下２横指"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 137 $Kot 1 $no 1096137 ->"
            w2(1) = "<! 0 ->正常分娩した産褥２日の褥婦で留意するのはどれか。"
            GoTo S1000
        ElseIf mm = 1096138 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->「すぐに医師に精神科の受診を相談します」"
            w1(1) = "<! 2 Off ->「Aさんが休養できるよう面会を中止してください」"
            w1(2) = "<! 3 On ->「Aさんの不安な気持ちを十分聞いてあげてください」"
            w1(3) = "<! 4 Off ->「産後は神経質になってはいけないとAさんに言ってください」"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 138 $Kot 3 $no 1096138 ->"
            w2(1) = "<! 0 ->Aさん、３０歳の初産婦。産褥３日。面会に来た夫から「妻が子育てができるか不安だと泣き出しました。どうしたらいいですか」と看護師に相談があった。"
            w2(2) = "<! 0 ->夫への対応で最も適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096139 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->入浴時は石けんを用いて乳頭を洗う。"
            w1(1) = "<! 2 On ->児が欲しがるときはいつでも授乳してよい。"
            w1(2) = "<! 3 Off ->体重増加量が３０g/日以下の場合はミルクを足す。"
            w1(3) = "<! 4 Off ->授乳前の乳房緊満感がない場合は母乳不足である。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 139 $Kot 2 $no 1096139 ->"
            w2(1) = "<! 0 ->母乳栄養を希望する褥婦の退院指導で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096140 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->リチウム"
            w1(1) = "<! 2 On ->ドーパミン"
            w1(2) = "<! 3 Off ->グルタミン"
            w1(3) = "<! 4 Off ->マグネシウム"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 140 $Kot 2 $no 1096140 ->"
            w2(1) = "<! 0 ->抗精神病薬服用時の錐体外路症状に関与するのはどれか。"
            GoTo S1000
        ElseIf mm = 1096141 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->何も暴れていないと伝える。"
            w1(1) = "<! 2 Off ->食べすぎではないかと尋ねる。"
            w1(2) = "<! 3 On ->患者の了解を得て腹部を触診する。"
            w1(3) = "<! 4 Off ->処方されている鎮痛剤を服薬させる。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 141 $Kot 3 $no 1096141 ->"
            w2(1) = "<! 0 ->妄想的な発言を繰り返す統合失調症の患者。腹部を押さえ「お腹の中で何かが暴れている」と看護師に訴えた。患者の顔色は蒼白で、発汗していた。"
            w2(2) = "<! 0 ->対応で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 1096142 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->意識障害である。"
            w1(1) = "<! 2 Off ->内因性精神障害である。"
            w1(2) = "<! 3 Off ->見当識障害を伴わない。"
            w1(3) = "<! 4 Off ->身体疾患と関連がない。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 142 $Kot 1 $no 1096142 ->"
            w2(1) = "<! 0 ->せん妄で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 1096143 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->連合弛緩"
            w1(1) = "<! 2 Off ->観念奔逸"
            w1(2) = "<! 3 Off ->思考途絶"
            w1(3) = "<! 4 On ->強迫観念"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 143 $Kot 4 $no 1096143 ->"
            w2(1) = "<! 0 ->歩道を歩いている途中で立ち止まってしまったAさん。「ブロックの継ぎ目を踏んではいけないという考えが、頭のなかで繰り返され動けない」と言う。"
            w2(2) = "<! 0 ->Aさんの症状はどれか。"
            GoTo S1000
        ElseIf mm = 1096144 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->便　秘"
            w1(1) = "<! 2 On ->起立性低血圧"
            w1(2) = "<! 3 Off ->静座不能（アカシジア）"
            w1(3) = "<! 4 Off ->遅発性ジスキネジア"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 144 $Kot 2 $no 1096144 ->"
            w2(1) = "<! 0 ->抗不安薬を服用開始直後の患者で最も注意するのはどれか。"
            GoTo S1000
        ElseIf mm = 1096145 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->うつ病"
            w1(1) = "<! 2 Off ->悪性症候群"
            w1(2) = "<! 3 Off ->見当識障害"
            w1(3) = "<! 4 Off ->パーキンソン症候群"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 145 $Kot 1 $no 1096145 ->"
            w2(1) = "<! 0 ->電気けいれん療法の適応となるのはどれか。"
            GoTo S1000
        ElseIf mm = 1096146 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->過眠症"
            w1(1) = "<! 2 Off ->自閉症"
            w1(2) = "<! 3 Off ->躁状態"
            w1(3) = "<! 4 On ->薬物依存症"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 146 $Kot 4 $no 1096146 ->"
            w2(1) = "<! 0 ->集団精神療法の効果が最も期待できるのはどれか。"
            GoTo S1000
        ElseIf mm = 1096147 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->a、b"
            w1(1) = "<! 2 Off ->a、d"
            ' As in 1096033, the choice only names letters. The flag on the third slot yields "3",
            ' and the a to d items that give b、c its meaning appear as later body lines.
            w1(2) = "<! 3 On ->b、c"
            w1(3) = "<! 4 Off ->c、d"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 147 $Kot 3 $no 1096147 ->"
            w2(1) = "<! 0 ->統合失調症で長期入院している患者。体格はやせ型で中背、活動性はやや低下している。状態が安定し退院が予定され、受け持ち看護師を中心とした支援チームが作られた。"
            w2(2) = "<! 0 ->参加を求める職種で優先度の高いのはどれか。"
            ' Here the a to d items sit in w2(3) to w2(6) because the case text takes w2(2).
            w2(3) = "<! 0 ->a.　管理栄養士"
            w2(4) = "<! 0 ->b.　精神保健福祉士"
            w2(5) = "<! 0 ->c.　作業療法士"
            w2(6) = "<! 0 ->d.　理学療法士"
            GoTo S1000
        ElseIf mm = 1096148 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->ベルト"
            w1(1) = "<! 2 Off ->石けん"
            w1(2) = "<! 3 Off ->歯ブラシ"
            w1(3) = "<! 4 Off ->ロッカーの鍵"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 148 $Kot 1 $no 1096148 ->"
            w2(1) = "<! 0 ->閉鎖病棟入院中の男性入院患者が、「お前はこの世からいなくなった方がいい。消えてしまえと放送で言っている」と訴え始めた。"
            w2(2) = "<! 0 ->最も注意すべき持ち物はどれか。"
            GoTo S1000
        ElseIf mm = 1096149 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->個人情報の有用性に配慮しつつ個人の権利利益を保護する。"
            w1(1) = "<! 2 Off ->心神喪失等の状態で他害行為を行った者の観察を行う。"
            w1(2) = "<! 3 Off ->国民の医療と保護を行い社会経済活動への参加を促進する。"
            w1(3) = "<! 4 On ->精神障害者の福祉の増進及び国民の精神保健の向上を図る。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 149 $Kot 4 $no 1096149 ->"
            w2(1) = "<! 0 ->精神保健及び精神障害者福祉に関する法律の目的はどれか。"
            GoTo S1000
        ElseIf mm = 1096150 Then
            ' 1096150 is the last morning block. The next test is for 2096001, so any mm from
            ' 1096151 up to 2096000 matches nothing and reaches S1000 with the label "?" and no
            ' choices.
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->アパート"
            w1(1) = "<! 2 Off ->福祉ホーム"
            w1(2) = "<! 3 On ->グループホーム"
            w1(3) = "<! 4 Off ->介護老人保健施設"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $am $mon 150 $Kot 3 $no 1096150 ->"
            w2(1) = "<! 0 ->５０歳の女性。うつ病で入退院を繰り返している。これまで単身生活をしていた。症状は改善したが、１人でいる不安や寂しさが強く退院に踏み切れない。"
            w2(2) = "<! 0 ->適切な退院先はどれか。"
            GoTo S1000
            ' 午後
        ElseIf mm = 2096001 Then
            ' Afternoon questions restart the question number at 1 under the leading digit 2.
            ' 2096001 carries "$pm $mon 1".
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->脳波上徐波を示す。"
            ' The afternoon scan works the same way. 2096001 flags its second slot, so com = 3
            ' returns "2", the same digit as for 1096001. The answer string does not say which
            ' session it came from; only mm does.
            w1(1) = "<! 2 On ->骨格筋は弛緩する。"
            w1(2) = "<! 3 Off ->心拍数は安定する。"
            w1(3) = "<! 4 Off ->高齢になると増加する。"
            If com = 3 Then GoTo S1000
            ' The afternoon header carries $pm and restarts $mon at 1. $no keeps the full
            ' seven-digit mm, so the page header still tells 1096001 and 2096001 apart.
            w2(0) = "<! $Da 96 $pm $mon 1 $Kot 2 $no 2096001 ->"
            w2(1) = "<! 0 ->レム睡眠で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 2096002 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->酸素運搬量が減少する。"
            w1(1) = "<! 2 Off ->赤血球の寿命が短縮する。"
            w1(2) = "<! 3 Off ->核酸の合成酸素が不足する。"
            w1(3) = "<! 4 Off ->白血球の分化が抑制される。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 2 $Kot 1 $no 2096002 ->"
            w2(1) = "<! 0 ->鉄の摂取不足によって起こるのはどれか。"
            GoTo S1000
        ElseIf mm = 2096003 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->細菌性赤痢"
            w1(1) = "<! 2 Off ->多発性硬化症"
            w1(2) = "<! 3 On ->食道カンジダ症"
            w1(3) = "<! 4 Off ->急性糸球体腎炎"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 3 $Kot 3 $no 2096003 ->"
            w2(1) = "<! 0 ->細胞性免疫の低下で起こりやすいのはどれか。"
            GoTo S1000
        ElseIf mm = 2096004 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->血圧が高い。"
            w1(1) = "<! 2 Off ->血管壁が厚い。"
            w1(2) = "<! 3 Off ->血中酸素分圧が高い。"
            w1(3) = "<! 4 On ->塞栓症が起こりやすい。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 4 $Kot 4 $no 2096004 ->"
            w2(1) = "<! 0 ->大動脈系と比較した肺動脈系の特徴はどれか。"
            GoTo S1000
        ElseIf mm = 2096005 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->過剰な組織液を回収する。"
            w1(1) = "<! 2 Off ->リンパに脂肪成分は含まれない。"
            w1(2) = "<! 3 Off ->胸管のリンパは動脈系へ直接流入する。"
            w1(3) = "<! 4 Off ->健常成人のリンパ流量は７～１０l/日である。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 5 $Kot 1 $no 2096005 ->"
            w2(1) = "<! 0 ->リンパ系で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 2096006 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->視神経────複視"
            w1(1) = "<! 2 On ->舌下神経────舌の偏位"
            w1(2) = "<! 3 Off ->動眼神経────眼球の外転不能"
            w1(3) = "<! 4 Off ->三叉神経────額のしわ寄せ不能"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 6 $Kot 2 $no 2096006 ->"
            w2(1) = "<! 0 ->脳神経とその障害による症状との組合せで正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 2096007 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->表在痛"
            w1(1) = "<! 2 Off ->深部痛"
            w1(2) = "<! 3 Off ->内臓痛"
            w1(3) = "<! 4 On ->関連痛"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 7 $Kot 4 $no 2096007 ->"
            w2(1) = "<! 0 ->心筋梗塞で左上腕内側と左肩とに痛みを感じた。"
            w2(2) = "<! 0 ->この痛みはどれか。"
            GoTo S1000
        ElseIf mm = 2096008 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->血糖値の上昇────グルカゴン"
            w1(1) = "<! 2 Off ->血清カリウム値の低下────アルドステロン"
            w1(2) = "<! 3 Off ->血清コレステロール値の上昇────甲状腺ホルモン"
            w1(3) = "<! 4 On ->血清カルシウム値の低下────副甲状腺ホルモン"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 8 $Kot 4 $no 2096008 ->"
            w2(1) = "<! 0 ->体の変化とそれによって増加するホルモンとの組合せで正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 2096009 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->骨芽細胞は骨の吸収を行う。"
            w1(1) = "<! 2 Off ->カルシトニンは骨破壊を促す。"
            w1(2) = "<! 3 Off ->長管骨の成長は骨膜で行われる。"
            w1(3) = "<! 4 On ->血清カルシウム値の調節に関わる。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 9 $Kot 4 $no 2096009 ->"
            w2(1) = "<! 0 ->骨で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 2096010 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->大胸筋"
            w1(1) = "<! 2 On ->三角筋"
            w1(2) = "<! 3 Off ->上腕二頭筋"
            w1(3) = "<! 4 Off ->上腕三頭筋"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 10 $Kot 2 $no 2096010 ->"
            w2(1) = "<! 0 ->上腕を外転させる筋肉はどれか。"
            GoTo S1000
        ElseIf mm = 2096011 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->胸腔内圧は呼気時に陽圧となる。"
            w1(1) = "<! 2 Off ->呼吸筋は主に吸気に用いられる。"
            w1(2) = "<! 3 Off ->腹式呼吸は胸式呼吸より呼吸容積が大きい。"
            w1(3) = "<! 4 Off ->動脈血二酸化炭素分圧の低下は呼吸運動を促進する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 11 $Kot 1 $no 2096011 ->"
            w2(1) = "<! 0 ->成人の呼吸運動で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 2096012 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->粘　液───蛋白質の消化"
            w1(1) = "<! 2 Off ->内因子───胃粘膜の保護"
            w1(2) = "<! 3 Off ->ガストリン───胃液の分泌抑制"
            w1(3) = "<! 4 On ->塩　酸───ペプシノゲンの活性化"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 12 $Kot 4 $no 2096012 ->"
            w2(1) = "<! 0 ->胃粘膜からの分泌物とのその機能との組合せで正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 2096013 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->中心静脈圧"
            w1(1) = "<! 2 Off ->レニン分泌量"
            w1(2) = "<! 3 Off ->血清総蛋白量"
            w1(3) = "<! 4 Off ->ヘモグロビン濃度"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 13 $Kot 1 $no 2096013 ->"
            w2(1) = "<! 0 ->脱水で低下するのはどれか。"
            GoTo S1000
        ElseIf mm = 2096014 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->精子は精細管で作られる。"
            w1(1) = "<! 2 Off ->精索は血管と神経からなる。"
            w1(2) = "<! 3 Off ->陰茎には軟骨様組織がある。"
            w1(3) = "<! 4 Off ->前立腺はホルモンを分泌する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 14 $Kot 1 $no 2096014 ->"
            w2(1) = "<! 0 ->男性生殖器で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 2096015 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->食道静脈瘤"
            w1(1) = "<! 2 Off ->萎縮性胃炎"
            w1(2) = "<! 3 On ->急性膵炎"
            w1(3) = "<! 4 Off ->劇症肝炎"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 15 $Kot 3 $no 2096015 ->"
            w2(1) = "<! 0 ->強い心窩部痛を起こすのはどれか。"
            GoTo S1000
        ElseIf mm = 2096016 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->相加作用"
            w1(1) = "<! 2 Off ->相乗作用"
            w1(2) = "<! 3 On ->拮抗作用"
            w1(3) = "<! 4 Off ->有害作用"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 16 $Kot 3 $no 2096016 ->"
            w2(1) = "<! 0 ->ワルファリンとビタミンKとの関係はどれか。"
            GoTo S1000
        ElseIf mm = 2096017 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->塞栓症───潜水病（減圧症）"
            w1(1) = "<! 2 Off ->充　血───静脈炎"
            w1(2) = "<! 3 Off ->虚　血───紫斑病"
            w1(3) = "<! 4 Off ->うっ血───動脈硬化症"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 17 $Kot 1 $no 2096017 ->"
            w2(1) = "<! 0 ->循環障害とそれに関わる疾患との組合せで正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 2096018 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->急性虫垂炎"
            w1(1) = "<! 2 Off ->クローン病"
            w1(2) = "<! 3 Off ->十二指腸潰瘍"
            w1(3) = "<! 4 On ->逆流性食道炎"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 18 $Kot 4 $no 2096018 ->"
            w2(1) = "<! 0 ->高齢者で発症頻度が増加するのはどれか。"
            GoTo S1000
        ElseIf mm = 2096019 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->脳出血"
            w1(1) = "<! 2 Off ->くも膜下出血"
            w1(2) = "<! 3 Off ->急性硬膜外血腫"
            w1(3) = "<! 4 On ->慢性硬膜下血腫"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 19 $Kot 4 $no 2096019 ->"
            w2(1) = "<! 0 ->６５歳の男性。数日前から軽い頭痛があり来院した。若い頃から飲酒の習慣がある。１か月前に酔って転倒し頭を打ったと言う。高血圧の既往はない。"
            w2(2) = "<! 0 ->最も考えられる疾患はどれか。"
            GoTo S1000
        ElseIf mm = 2096020 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->老　化"
            w1(1) = "<! 2 On ->鼓膜穿孔"
            w1(2) = "<! 3 Off ->騒音下での作業"
            w1(3) = "<! 4 Off ->ストレプトマイシンの使用"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 20 $Kot 2 $no 2096020 ->"
            w2(1) = "<! 0 ->伝音性難聴を起こすのはどれか。"
            GoTo S1000
        ElseIf mm = 2096021 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->１秒率"
            w1(1) = "<! 2 On ->残気量"
            w1(2) = "<! 3 Off ->％肺活量"
            w1(3) = "<! 4 Off ->肺拡散能"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 21 $Kot 2 $no 2096021 ->"
            w2(1) = "<! 0 ->肺気腫患者の肺機能検査で増加するのはどれか。"
            GoTo S1000
        ElseIf mm = 2096022 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->早期から黄疸が出現する。"
            w1(1) = "<! 2 On ->肝硬変を併発していることが多い。"
            w1(2) = "<! 3 Off ->特異性の高い腫瘍マーカーはCEAである。"
            w1(3) = "<! 4 Off ->我が国ではB型肝炎ウイルスに起因するものが最も多い。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 22 $Kot 2 $no 2096022 ->"
            w2(1) = "<! 0 ->肝細胞癌で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 2096023 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->ビリルビン"
            w1(1) = "<! 2 Off ->アルブミン"
            w1(2) = "<! 3 On ->ヘモグロビン"
            w1(3) = "<! 4 Off ->ウロビリノーゲン"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 23 $Kot 3 $no 2096023 ->"
            w2(1) = "<! 0 ->尿潜血反応が陽性の時、尿中に存在するのはどれか。"
            GoTo S1000
        ElseIf mm = 2096024 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->壮年期男性に多い。"
            w1(1) = "<! 2 Off ->甲状腺は萎縮する。"
            w1(2) = "<! 3 On ->自己免疫疾患である。"
            w1(3) = "<! 4 Off ->甲状腺機能が慢性的に亢進する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 24 $Kot 3 $no 2096024 ->"
            w2(1) = "<! 0 ->慢性甲状腺炎（橋本病）で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 2096025 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->嘔　吐"
            w1(1) = "<! 2 Off ->下　痢"
            w1(2) = "<! 3 Off ->腎不全"
            w1(3) = "<! 4 Off ->飢　餓"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 25 $Kot 1 $no 2096025 ->"
            w2(1) = "<! 0 ->代謝性アルカローシスになるのはどれか。"
            GoTo S1000
        ElseIf mm = 2096026 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->関節滑膜から病変が始まる。"
            w1(1) = "<! 2 Off ->片側から出現し反対側に及ぶ。"
            w1(2) = "<! 3 Off ->膝関節で起こるとO脚になる。"
            w1(3) = "<! 4 Off ->運動すると関節のこわばりが出現する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 26 $Kot 1 $no 2096026 ->"
            w2(1) = "<! 0 ->関節リウマチで正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 2096027 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->水疱はできない。"
            w1(1) = "<! 2 Off ->金属によるものは冬に症状が強い。"
            w1(2) = "<! 3 Off ->スクラッチテストで原因を検索する。"
            w1(3) = "<! 4 On ->原因物質に接触した部位に限局して起こる。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 27 $Kot 4 $no 2096027 ->"
            w2(1) = "<! 0 ->アレルギー性接触皮膚炎で正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 2096028 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->摂食障害"
            w1(1) = "<! 2 On ->下垂体腫瘍"
            w1(2) = "<! 3 Off ->過剰な運動習慣"
            w1(3) = "<! 4 Off ->頻回の子宮内膜掻爬"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 28 $Kot 2 $no 2096028 ->"
            w2(1) = "<! 0 ->２８歳の女性。無月経で受診した。妊娠反応は陰性で、血中プロラクチン値の顕著な上昇が認められた。薬物は使用していない。"
            w2(2) = "<! 0 ->最も考えられる原因はどれか。"
            GoTo S1000
        ElseIf mm = 2096029 Then
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->個人の対人関係調整力"
            w1(1) = "<! 2 Off ->障害者の社会復帰訓練"
            w1(2) = "<! 3 Off ->社会福祉職の専門業務"
            w1(3) = "<! 4 On ->社会的なつながりによる援助"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 29 $Kot 4 $no 2096029 ->"
            w2(1) = "<! 0 ->ソーシャルサポートネットワークで正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 2096030 Then
            ' 2096030 is the last block labelled 一般問題. From 2096031 on, every block carries the
            ' third label.
            Midasi = "一般問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->社会的自立の促進"
            w1(1) = "<! 2 Off ->安全な暮らしの確保"
            w1(2) = "<! 3 On ->障害者の施設への入所"
            w1(3) = "<! 4 Off ->バリアフリー化の促進"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 30 $Kot 3 $no 2096030 ->"
            w2(1) = "<! 0 ->ノーマライゼーションの考え方に含まれないのはどれか。"
            GoTo S1000
        ElseIf mm = 2096031 Then
            ' From 2096031 on, the section is 状況設定問題. Each case text is shared by three
            ' consecutive questions, each holding its own copy.
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->顔　色"
            w1(1) = "<! 2 Off ->見当識"
            w1(2) = "<! 3 On ->呼吸音"
            w1(3) = "<! 4 Off ->排便回数"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 31 $Kot 3 $no 2096031 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            ' Case questions use w2(1) for the lead sentence, w2(2) for the shared case text, and
            ' later slots for any follow-up text and the question. Each of the three questions of
            ' a case holds its own copy of the case text (here 2096031 to 2096033). An edit to the
            ' case must be repeated in every copy.
            w2(2) = "<! 0 ->Aさん、７０歳の女性。７２歳の夫と２人暮らしである。脳梗塞の既往と神経痛のため上肢の動きに制限がある。伝い歩きが可能である。数日微熱が続き、肺炎と診断されたため入院したが抗菌薬の治療で軽快し退院した。食事は夫の介助で摂取し、時々むせがみられる。排泄も夫の介助でトイレで行っている。"
            ' In this case the question follows the case text directly in w2(3). In 2096032 and
            ' 2096033 a situation update takes w2(3) and the question moves to w2(4), so those
            ' pages print one more body line.
            w2(3) = "<! 0 ->訪問看護師の初回訪問時のアセスメントで最も優先されるのはどれか。"
            GoTo S1000
        ElseIf mm = 2096032 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->Aさんの好む姿勢にする。"
            w1(1) = "<! 2 On ->食事時はAさんを坐位にする。"
            w1(2) = "<! 3 Off ->嚥下する時は下顎を挙上させる。"
            w1(3) = "<! 4 Off ->介助時はAさんの顔を横に向ける。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 32 $Kot 2 $no 2096032 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、７０歳の女性。７２歳の夫と２人暮らしである。脳梗塞の既往と神経痛のため上肢の動きに制限がある。伝い歩きが可能である。数日微熱が続き、肺炎と診断されたため入院したが抗菌薬の治療で軽快し退院した。食事は夫の介助で摂取し、時々むせがみられる。排泄も夫の介助でトイレで行っている。"
            ' The update line belongs to this question alone. Only the case text in w2(2) is
            ' repeated from 2096031.
            w2(3) = "<! 0 ->夫はAさんの好きな食品を遠くまで行って買い求め、食事ごとに用意している。食事時は、Aさんが「起き上がるのが面倒くさい」と言うため、仰臥位のまま介助している。"
            w2(4) = "<! 0 ->夫への食事介助の指導で最も適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096033 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->社会的孤立"
            w1(1) = "<! 2 Off ->介護量の不足"
            w1(2) = "<! 3 Off ->家族内の不和"
            w1(3) = "<! 4 On ->夫自身の疲労"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 33 $Kot 4 $no 2096033 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、７０歳の女性。７２歳の夫と２人暮らしである。脳梗塞の既往と神経痛のため上肢の動きに制限がある。伝い歩きが可能である。数日微熱が続き、肺炎と診断されたため入院したが抗菌薬の治療で軽快し退院した。食事は夫の介助で摂取し、時々むせがみられる。排泄も夫の介助でトイレで行っている。"
            w2(3) = "<! 0 ->夫は「妻には世話になったし恩返しのつもりです」と、家事と介護の手を休めない。近県に住む娘の手伝いや訪問看護師のヘルパー導入の提案をかたくなに断り続けている。話をしていても居眠りをすることがある。"
            w2(4) = "<! 0 ->夫に最も気づきを促す必要があるのはどれか。"
            GoTo S1000
        ElseIf mm = 2096034 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->実母の手話の習得"
            w1(1) = "<! 2 Off ->実母の補聴器の使用"
            w1(2) = "<! 3 Off ->Aさんの拡声器の使用"
            w1(3) = "<! 4 On ->単語カードの補助的活用"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 34 $Kot 4 $no 2096034 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、５５歳の女性。身長１５５cm、体重４０kg。５７歳の夫（会社員）と７５歳の実母との３人暮らし。３年前に筋萎縮性側索硬化症と診断された。半年前より言語が不明瞭である。嚥下が徐々に困難になり半固形物を摂取、体重も減少している。寝返りはできない。尿意はあり、排泄は床上で便器を用いて行っている。日中の介護は実母、夜間は夫が行っている。"
            w2(3) = "<! 0 ->Aさんは「最近話すのに時間がかかるようになり、実母は私の言うことをあまり聞いてくれない。私も話していると息が苦しくなる」と訪問看護師にとぎれとぎれに訴えた。"
            w2(4) = "<! 0 ->Aさんと実母とのコミュニケーションを促すために最も適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096035 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->肺換気量の低下"
            w1(1) = "<! 2 Off ->経口摂取量の低下"
            w1(2) = "<! 3 Off ->意識レベルの低下"
            w1(3) = "<! 4 Off ->日常生活動作（ADL）の低下"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 35 $Kot 1 $no 2096035 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、５５歳の女性。身長１５５cm、体重４０kg。５７歳の夫（会社員）と７５歳の実母との３人暮らし。３年前に筋萎縮性側索硬化症と診断された。半年前より言語が不明瞭である。嚥下が徐々に困難になり半固形物を摂取、体重も減少している。寝返りはできない。尿意はあり、排泄は床上で便器を用いて行っている。日中の介護は実母、夜間は夫が行っている。"
            w2(3) = "<! 0 ->３か月後、Aさんは呼吸が苦しいと訴えるようになった。以前に医師から人工呼吸器使用についての説明を受けており、Aさんはその使用を希望している。"
            w2(4) = "<! 0 ->Aさんの人工呼吸器適応が検討される理由はどれか。"
            GoTo S1000
        ElseIf mm = 2096036 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->介護機器"
            w1(1) = "<! 2 On ->介護ヘルパー"
            w1(2) = "<! 3 Off ->配食サービス"
            w1(3) = "<! 4 Off ->緊急通報ブザー"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 36 $Kot 2 $no 2096036 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、５５歳の女性。身長１５５cm、体重４０kg。５７歳の夫（会社員）と７５歳の実母との３人暮らし。３年前に筋萎縮性側索硬化症と診断された。半年前より言語が不明瞭である。嚥下が徐々に困難になり半固形物を摂取、体重も減少している。寝返りはできない。尿意はあり、排泄は床上で便器を用いて行っている。日中の介護は実母、夜間は夫が行っている。"
            w2(3) = "<! 0 ->実母は「年寄りに世話されるAも大変だろうけど、介護している私も大変。以前のように、友人とおしゃべりできるとうれしいけど」と独り言のように話す。"
            w2(4) = "<! 0 ->実母が必要としている社会資源はどれか。"
            GoTo S1000
        ElseIf mm = 2096037 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->「庭に出るには主治医の許可が必要です」"
            w1(1) = "<! 2 On ->「庭に出る時は訪問看護師が付き添います」"
            w1(2) = "<! 3 Off ->「転倒予防教室で訓練した後に考えましょう」"
            w1(3) = "<! 4 Off ->「体力を消耗しますから外に出ないほうがいいですね」"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 37 $Kot 2 $no 2096037 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、４６歳の男性。脳腫瘍で放射線治療を受け退院した。医者から本人と妻に余命半年であることが告げられた。Aさんは自宅で静かに最期を迎えたいと希望している。軽度の右片麻痺があり、トイレ歩行時は妻が介助している。日中はソファーに腰掛けて過ごすことが多い。訪問診療と訪問看護を利用している。"
            w2(3) = "<! 0 ->Aさんは最近「庭の植木を見ていると気持ちが落ち着く。無理してでも少し庭に出てみたいな」と繰り返し話す。妻は「転ぶと大変だから、なるべく家の中にいましょう」と、Aさんと訪問看護師に話す。"
            w2(4) = "<! 0 ->訪問看護師の対応で最も適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096038 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->Aさんに入院を勧める。"
            w1(1) = "<! 2 Off ->親類と話し合うことを勧める。"
            w1(2) = "<! 3 Off ->医師に最終決定してもらうことを提案する。"
            w1(3) = "<! 4 On ->Aさんの予測される状態と対処方法を説明する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 38 $Kot 4 $no 2096038 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、４６歳の男性。脳腫瘍で放射線治療を受け退院した。医者から本人と妻に余命半年であることが告げられた。Aさんは自宅で静かに最期を迎えたいと希望している。軽度の右片麻痺があり、トイレ歩行時は妻が介助している。日中はソファーに腰掛けて過ごすことが多い。訪問診療と訪問看護を利用している。"
            w2(3) = "<! 0 ->Aさんは日中傾眠していることが多くなってきた。妻は「最期はどうなるのかしら。苦しむのでしょうか。今のうちにもう一度入院した方がいいんじゃないかしら」と訪問看護師に相談した。"
            w2(4) = "<! 0 ->対応で最も適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096039 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->「泣いたらAさんが心配しますよ」"
            w1(1) = "<! 2 Off ->「今のうちにAさんに謝りましょう」"
            w1(2) = "<! 3 Off ->「そんなことは考えないほうがいいですよ」"
            w1(3) = "<! 4 On ->「そういう気持ちになるのもよくわかります」"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 39 $Kot 4 $no 2096039 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、４６歳の男性。脳腫瘍で放射線治療を受け退院した。医者から本人と妻に余命半年であることが告げられた。Aさんは自宅で静かに最期を迎えたいと希望している。軽度の右片麻痺があり、トイレ歩行時は妻が介助している。日中はソファーに腰掛けて過ごすことが多い。訪問診療と訪問看護を利用している。"
            w2(3) = "<! 0 ->Aさんの意識が低下し下顎呼吸が始まった。医師から死が近いことを知らされた妻は、訪問看護師に「夫はこのまま死んでしまうのですね。私はもっと何かできたのではないかしら」と訴え涙を流している。"
            w2(4) = "<! 0 ->妻にかける言葉で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096040 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->１２誘導心電図検査"
            w1(1) = "<! 2 Off ->磁気共鳴画像検査"
            w1(2) = "<! 3 Off ->心臓カテーテル検査"
            w1(3) = "<! 4 Off ->胸部エックス線撮影"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 40 $Kot 1 $no 2096040 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->４０歳の男性。会社員。３年前の定期健康診査で徐脈を指摘されていた。３か月前から時折、めまいを感じることがあったが放置していた。本日、会社から帰宅途中に意識消失発作があり、アダムス・ストークス症候群の疑いで入院した。脈拍数３２/分、血圧１２０/８０mmHg。意識は清明。めまいを訴えている。"
            w2(3) = "<! 0 ->診断のために行われる検査で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096041 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->「熱が上がることがあります」"
            w1(1) = "<! 2 On ->「ドキドキするようなら教えてください」"
            w1(2) = "<! 3 Off ->「排尿しづらくなったら教えてください」"
            w1(3) = "<! 4 Off ->「物が二重に見えるので気をつけてください」"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 41 $Kot 2 $no 2096041 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->４０歳の男性。会社員。３年前の定期健康診査で徐脈を指摘されていた。３か月前から時折、めまいを感じることがあったが放置していた。本日、会社から帰宅途中に意識消失発作があり、アダムス・ストークス症候群の疑いで入院した。脈拍数３２/分、血圧１２０/８０mmHg。意識は清明。めまいを訴えている。"
            w2(3) = "<! 0 ->入院時、イソプロテレノール（β刺激薬）が投与された。"
            w2(4) = "<! 0 ->患者に説明する内容で最も適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096042 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->「車の運転は控えましょう」"
            w1(1) = "<! 2 On ->「毎日脈拍を測定しましょう」"
            w1(2) = "<! 3 Off ->「電池交換の必要はありません」"
            w1(3) = "<! 4 Off ->「入浴時は植え込み部位がつからないようにしてください」"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 42 $Kot 2 $no 2096042 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->４０歳の男性。会社員。３年前の定期健康診査で徐脈を指摘されていた。３か月前から時折、めまいを感じることがあったが放置していた。本日、会社から帰宅途中に意識消失発作があり、アダムス・ストークス症候群の疑いで入院した。脈拍数３２/分、血圧１２０/８０mmHg。意識は清明。めまいを訴えている。"
            w2(3) = "<! 0 ->その後、ペースメーカー植え込み術が行われた。退院後は職場復帰を希望している。"
            w2(4) = "<! 0 ->生活指導で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096043 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->肝性昏睡"
            w1(1) = "<! 2 Off ->敗血症性ショック"
            w1(2) = "<! 3 Off ->ケトアシドーシス"
            ' The case gives readings such as blood glucose ９８６mg/dl and plasma osmolality
            ' ３７８mOsm/l, all as display text. The flag on the fourth slot and $Kot 4 agree, so com
            ' = 3 returns "4".
            w1(3) = "<! 4 On ->高浸透圧性非ケトン性昏睡"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 43 $Kot 4 $no 2096043 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->５８歳の男性。２年前に２型糖尿病と診断されたが、週末にスポーツジムに通う以外は生活習慣を変えていなかった。数日前より歯肉の腫れのため疼痛があった。飲酒した翌朝、妻が声をかけても反応しないため、救急車で搬送された。体温３７.８℃。呼吸数２０/分、脈拍数８８/分。血圧１３８/８４mmHg。対光反射（＋）、瞳孔不同（－）、意識レベルはⅢ－１００。白血球１０,０００/μl。血糖９８６mg/dl、アンモニア５６μg/dl。CRP１３.２mg/dl。動脈血pH７.３８。血漿浸透圧３７８mOsm/l。尿ケトン体（±）。"
            w2(3) = "<! 0 ->最も考えられるのはどれか。"
            GoTo S1000
        ElseIf mm = 2096044 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->「歩行運動は食後に行うのが効果的です」"
            ' A slash or a number with a unit in choice text, as in １５０/分, is ordinary text. The
            ' only changes the page builder makes are the "$oi" replacement and turning "@" into a
            ' double quote.
            w1(1) = "<! 2 Off ->「脈拍数が１５０/分を超えるように運動してください」"
            w1(2) = "<! 3 Off ->「朝の血糖値が３００mg/dl以上の時は運動量を増やしましょう」"
            w1(3) = "<! 4 Off ->「毎日行えない場合は週末にスポーツジムでまとめて行ってください」"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 44 $Kot 1 $no 2096044 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->５８歳の男性。２年前に２型糖尿病と診断されたが、週末にスポーツジムに通う以外は生活習慣を変えていなかった。数日前より歯肉の腫れのため疼痛があった。飲酒した翌朝、妻が声をかけても反応しないため、救急車で搬送された。体温３７.８℃。呼吸数２０/分、脈拍数８８/分。血圧１３８/８４mmHg。対光反射（＋）、瞳孔不同（－）、意識レベルはⅢ－１００。白血球１０,０００/μl。血糖９８６mg/dl、アンモニア５６μg/dl。CRP１３.２mg/dl。動脈血pH７.３８。血漿浸透圧３７８mOsm/l。尿ケトン体（±）。"
            w2(3) = "<! 0 ->ICUに入室４日後に意識が回復し、歩行も可能となり、一般病室に移った。１日１回（朝食前）使用のインスリン療法が導入され、退院に向けてインスリン自己皮下注射、自己血糖測定、食事療法および運動療法（３０分歩行）が指示された。"
            w2(4) = "<! 0 ->運動療法の指導で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096045 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->「体重が減らなければ心配ないです」"
            w1(1) = "<! 2 Off ->「インスリン注射を中止してください」"
            w1(2) = "<! 3 Off ->「カロリーの高いものを積極的に食べましょう」"
            w1(3) = "<! 4 On ->「自己血糖測定の回数を増やして低血糖に注意してください」"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 45 $Kot 4 $no 2096045 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->５８歳の男性。２年前に２型糖尿病と診断されたが、週末にスポーツジムに通う以外は生活習慣を変えていなかった。数日前より歯肉の腫れのため疼痛があった。飲酒した翌朝、妻が声をかけても反応しないため、救急車で搬送された。体温３７.８℃。呼吸数２０/分、脈拍数８８/分。血圧１３８/８４mmHg。対光反射（＋）、瞳孔不同（－）、意識レベルはⅢ－１００。白血球１０,０００/μl。血糖９８６mg/dl、アンモニア５６μg/dl。CRP１３.２mg/dl。動脈血pH７.３８。血漿浸透圧３７８mOsm/l。尿ケトン体（±）。"
            w2(3) = "<! 0 ->退院後の外来受診時に「この頃風邪をひきやすい。風邪の時にはどうしたらよいのでしょうか」と看護師に相談があった。"
            w2(4) = "<! 0 ->対応で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096046 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->姉が面会に来ても会わないほうがよいと言う。"
            w1(1) = "<! 2 Off ->他の提供者が見つかるまで待つ方法を提案する。"
            w1(2) = "<! 3 On ->自分の思いを姉に素直に話してみてはどうかと提案する。"
            w1(3) = "<! 4 Off ->提供者が姉であったのは偶然で気を遣う必要はないと説明する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 46 $Kot 3 $no 2096046 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->２３歳の女性。３８.０℃の熱が１週間続いたため来院した。検査の結果、急性骨髄性白血病と診断され、化学療法後に骨髄移植を受けることになった。提供者は３歳上の姉であるが、家庭の事情で幼い頃より別々に育てられほとんど交流がない。患者は、他人同然に育った姉に骨髄を提供してもらうことを申し訳ないと気にしている。"
            w2(3) = "<! 0 ->対応で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096047 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->水分を制限する。"
            w1(1) = "<! 2 Off ->経管栄養法とする。"
            w1(2) = "<! 3 Off ->ソフトクリームを勧める。"
            w1(3) = "<! 4 On ->無理して食べなくてよいと話す。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 47 $Kot 4 $no 2096047 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->２３歳の女性。３８.０℃の熱が１週間続いたため来院した。検査の結果、急性骨髄性白血病と診断され、化学療法後に骨髄移植を受けることになった。提供者は３歳上の姉であるが、家庭の事情で幼い頃より別々に育てられほとんど交流がない。患者は、他人同然に育った姉に骨髄を提供してもらうことを申し訳ないと気にしている。"
            w2(3) = "<! 0 ->骨髄移植後１８日、無菌室に在室している。中心静脈栄養法（IVH）施行中で、顆粒球１００/μlである。「食べると吐くので何も食べたくない」と横になっていることが多い。"
            w2(4) = "<! 0 ->対応で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096048 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->「皮膚を潤すには温泉浴が適しています」"
            w1(1) = "<! 2 On ->「直射日光を浴びないように気をつけてください」"
            w1(2) = "<! 3 Off ->「古い皮膚はボディブラシでこすり落としましょう」"
            w1(3) = "<! 4 Off ->「皮膚症状がなくなれば免疫抑制薬は中止してください」"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 48 $Kot 2 $no 2096048 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->２３歳の女性。３８.０℃の熱が１週間続いたため来院した。検査の結果、急性骨髄性白血病と診断され、化学療法後に骨髄移植を受けることになった。提供者は３歳上の姉であるが、家庭の事情で幼い頃より別々に育てられほとんど交流がない。患者は、他人同然に育った姉に骨髄を提供してもらうことを申し訳ないと気にしている。"
            w2(3) = "<! 0 ->その後、退院が可能となった。慢性GVHD（移植片対宿主病）による皮膚障害のために免疫抑制薬の内服を継続している。"
            w2(4) = "<! 0 ->退院時の指導として適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096049 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->耳出血"
            w1(1) = "<! 2 On ->項部硬直"
            w1(2) = "<! 3 Off ->眼底出血"
            w1(3) = "<! 4 Off ->髄液鼻漏"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 49 $Kot 2 $no 2096049 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->４８歳の男性。職場での会議中にこれまで経験したことのない頭痛におそわれ、頭を抱えるように椅子に座り込んだ。さらに、猛烈な吐き気により嘔吐した。病院に到着後、CT検査が行われた。"
            w2(3) = "<! 0 ->来院時の症状・徴候として出現する可能性があるのはどれか。"
            GoTo S1000
        ElseIf mm = 2096050 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->ベッド上に臥床した全身清拭"
            w1(1) = "<! 2 Off ->ベッドに腰掛けての全身清拭"
            w1(2) = "<! 3 Off ->椅子を使用したシャワー浴"
            w1(3) = "<! 4 Off ->ストレッチャーを使用したリフトバス"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 50 $Kot 1 $no 2096050 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->４８歳の男性。職場での会議中にこれまで経験したことのない頭痛におそわれ、頭を抱えるように椅子に座り込んだ。さらに、猛烈な吐き気により嘔吐した。病院に到着後、CT検査が行われた。"
            w2(3) = "<! 0 ->検査後、緊急手術が予定され術前準備が開始された。妻が「だいぶ吐いたようですし、夫はきれい好きなので入浴はできませんか」と看護師に尋ねた。"
            w2(4) = "<! 0 ->清潔援助の方法で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096051 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->全失語"
            w1(1) = "<! 2 Off ->名称失語（健忘失語）"
            w1(2) = "<! 3 Off ->ブローカ（Broca）失語"
            w1(3) = "<! 4 On ->ウェルニッケ（Wernicke）失語"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 51 $Kot 4 $no 2096051 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->４８歳の男性。職場での会議中にこれまで経験したことのない頭痛におそわれ、頭を抱えるように椅子に座り込んだ。さらに、猛烈な吐き気により嘔吐した。病院に到着後、CT検査が行われた。"
            w2(3) = "<! 0 ->中大脳動脈に動脈瘤がありクリッピング手術が行われたが、患部が深く手術時間が長引いた。術後意識は回復したが、錯語が多くコミュニケーションが成立しなくなった。"
            w2(4) = "<! 0 ->この男性の失語症はどれか。"
            GoTo S1000
        ElseIf mm = 2096052 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->検査前の絶飲食"
            w1(1) = "<! 2 Off ->検査中の下肢のしびれ"
            w1(2) = "<! 3 Off ->検査直後の眠気"
            w1(3) = "<! 4 On ->検査後の血尿の増強"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 52 $Kot 4 $no 2096052 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、６２歳の男性。印刷工場で長年働いている。最近、肉眼的血尿が出現し泌尿器科を受診した。診察の結果、入院し精密検査を受けることになった。"
            ' This first question of its case already has a situation line before the question, so
            ' its page prints four body lines. The first questions of 2096031, 2096040 and 2096049
            ' print three.
            w2(3) = "<! 0 ->硬膜外麻酔下で膀胱鏡による膀胱組織の生検が予定された。"
            w2(4) = "<! 0 ->最も確認する必要があるのはどれか。"
            GoTo S1000
        ElseIf mm = 2096053 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->「尿意は残ります」"
            w1(1) = "<! 2 Off ->「尿の出口が二つになります」"
            w1(2) = "<! 3 Off ->「自己導尿が必要となります」"
            w1(3) = "<! 4 On ->「パウチの装着が必要となります」"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 53 $Kot 4 $no 2096053 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、６２歳の男性。印刷工場で長年働いている。最近、肉眼的血尿が出現し泌尿器科を受診した。診察の結果、入院し精密検査を受けることになった。"
            w2(3) = "<! 0 ->膀胱癌と診断され、膀胱全摘術と回腸導管造設による尿路変更術が行われることになった。"
            w2(4) = "<! 0 ->術後の生活に関する説明で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096054 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->咽頭痛の有無"
            w1(1) = "<! 2 Off ->排ガスの有無"
            w1(2) = "<! 3 On ->排尿の量と性状"
            w1(3) = "<! 4 Off ->脈拍数とリズム"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 54 $Kot 3 $no 2096054 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、６２歳の男性。印刷工場で長年働いている。最近、肉眼的血尿が出現し泌尿器科を受診した。診察の結果、入院し精密検査を受けることになった。"
            w2(3) = "<! 0 ->退院２週後の朝、Aさんから「昨夜から３９.５℃の熱が続き、だるくて腰も痛い。食欲もないし、水も飲む気にならない」と泌尿器科外来に電話があった。"
            w2(4) = "<! 0 ->確認する情報で優先度が最も高いのはどれか。"
            GoTo S1000
        ElseIf mm = 2096055 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->記　憶"
            w1(1) = "<! 2 Off ->見当識"
            w1(2) = "<! 3 On ->情緒・感情"
            w1(3) = "<! 4 Off ->食　欲"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 55 $Kot 3 $no 2096055 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、７８歳の女性。３年前、夫が他界した後アルツハイマー病を発症し、同居家族だけでは介護が困難となり、介護老人保健施設に入所してきた。自分の部屋が分からず廊下を歩いている。食事は配膳しても箸を取らずに眺めている。午前中に家族に伴われ入所してきたことも覚えていない。職員がお茶を勧めると表情はこわばり緊張しているが「ありがとう。あなたもいかが」と話している。"
            w2(3) = "<! 0 ->この時点で最も維持されているのはどれか。"
            GoTo S1000
        ElseIf mm = 2096056 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->徘徊を制止する。"
            w1(1) = "<! 2 Off ->そのまま様子をみる。"
            w1(2) = "<! 3 Off ->屋外での散歩を促す。"
            w1(3) = "<! 4 On ->特定の看護師が食事に付き添う。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 56 $Kot 4 $no 2096056 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、７８歳の女性。３年前、夫が他界した後アルツハイマー病を発症し、同居家族だけでは介護が困難となり、介護老人保健施設に入所してきた。自分の部屋が分からず廊下を歩いている。食事は配膳しても箸を取らずに眺めている。午前中に家族に伴われ入所してきたことも覚えていない。職員がお茶を勧めると表情はこわばり緊張しているが「ありがとう。あなたもいかが」と話している。"
            w2(3) = "<! 0 ->入所後３日、自分の部屋が分からず廊下の徘徊は続いている。食事中でも無言で立ち上がり歩きだしてしまう。"
            w2(4) = "<! 0 ->Aさんへの対応で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096057 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->異食する理由を確認する。"
            w1(1) = "<! 2 Off ->参加時はマスクを着用させる。"
            w1(2) = "<! 3 Off ->異食しそうな時は、腕をつかんで制止する。"
            w1(3) = "<! 4 On ->使い終わった物品は手の届かない所に片付ける。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 57 $Kot 4 $no 2096057 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、７８歳の女性。３年前、夫が他界した後アルツハイマー病を発症し、同居家族だけでは介護が困難となり、介護老人保健施設に入所してきた。自分の部屋が分からず廊下を歩いている。食事は配膳しても箸を取らずに眺めている。午前中に家族に伴われ入所してきたことも覚えていない。職員がお茶を勧めると表情はこわばり緊張しているが「ありがとう。あなたもいかが」と話している。"
            w2(3) = "<! 0 ->落ち着いて座っていられるようになり、作業療法にも参加できるようになった。しかし、折り紙を口に入れたり、のりをなめたりする異食行動がみられる。"
            w2(4) = "<! 0 ->最も適切な対応はどれか。"
            GoTo S1000
        ElseIf mm = 2096058 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->呼吸訓練"
            w1(1) = "<! 2 Off ->床上排泄訓練"
            w1(2) = "<! 3 Off ->筋力強化運動"
            w1(3) = "<! 4 Off ->関節可動域訓練"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 58 $Kot 1 $no 2096058 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、８５歳の女性。２か月前から食欲不振と４kgの体重減少があり来院した。胃癌と診断され手術目的で入院した。１人暮らしで日常生活は自立している。身長１４８cm、体重３８kg。中心静脈カテーテルが挿入され、３日後に全身麻酔での手術が予定されている。"
            w2(3) = "<! 0 ->Aさんは「点滴の管が心配だから」とトイレ以外は臥床している。体温３６.３℃、呼吸数２０/分。夜間に時々咳嗽があるが喘鳴はない。"
            w2(4) = "<! 0 ->この時期に最も適切な援助はどれか。"
            GoTo S1000
        ElseIf mm = 2096059 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->心気症"
            w1(1) = "<! 2 Off ->感情失禁"
            w1(2) = "<! 3 Off ->うつ状態"
            w1(3) = "<! 4 On ->術後せん妄"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 59 $Kot 4 $no 2096059 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、８５歳の女性。２か月前から食欲不振と４kgの体重減少があり来院した。胃癌と診断され手術目的で入院した。１人暮らしで日常生活は自立している。身長１４８cm、体重３８kg。中心静脈カテーテルが挿入され、３日後に全身麻酔での手術が予定されている。"
            w2(3) = "<! 0 ->Aさんは幽門側胃切除術を受けた。中心静脈カテーテルの他に経鼻胃管と膀胱留置カテーテルが挿入されている。術後１日、Aさんは抜いた膀胱留置カテーテルを手に持ってベッドサイドに立っていた。「息子が泣いているから家に帰る」と寝衣を着替えようとしている。"
            w2(4) = "<! 0 ->Aさんの状況はどれか。"
            GoTo S1000
        ElseIf mm = 2096060 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->退院直後に１日３回食とする。"
            w1(1) = "<! 2 On ->食事の献立例を一緒に考える。"
            w1(2) = "<! 3 Off ->繊維質の多い食品を摂取する。"
            w1(3) = "<! 4 Off ->食べる速さは気にしなくてよい。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 60 $Kot 2 $no 2096060 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、８５歳の女性。２か月前から食欲不振と４kgの体重減少があり来院した。胃癌と診断され手術目的で入院した。１人暮らしで日常生活は自立している。身長１４８cm、体重３８kg。中心静脈カテーテルが挿入され、３日後に全身麻酔での手術が予定されている。"
            w2(3) = "<! 0 ->順調に経過し、食事は５分粥６回食になった。Aさんは５日後に退院予定だが「病院にいる間はいいけど、これからは食事を作るのが大変そう」と話している。"
            w2(4) = "<! 0 ->退院時の食事指導で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096061 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->輸　液"
            w1(1) = "<! 2 Off ->経管栄養"
            w1(2) = "<! 3 Off ->膀胱洗浄"
            w1(3) = "<! 4 Off ->膀胱留置カテーテルの挿入"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 61 $Kot 1 $no 2096061 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、９２歳の男性。身長１７８cm、体重５０kg。１年前から寝たきり状態で、８２歳の妻と長男夫婦と同居している。食事はむせがあるが全介助で摂取できる。排泄は尿便意ともになく、おむつを使用している。介護は妻が１人で行っている。最近急に活気がなくなり、食事量が減少し、下痢が続いたため入院した。"
            w2(3) = "<! 0 ->入院時、体温３７.６℃、脈拍数７０/分。白血球９,２００/μl。尿混濁が認められ尿臭が強い。水様便が５回/日。活気がなく食事は１/３程度しか食べていない。"
            w2(4) = "<! 0 ->この時点で必要とされるのはどれか。"
            GoTo S1000
        ElseIf mm = 2096062 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->睡眠状況"
            w1(1) = "<! 2 Off ->水分摂取量"
            w1(2) = "<! 3 On ->全身の皮膚状態"
            w1(3) = "<! 4 Off ->下肢の関節可動域"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 62 $Kot 3 $no 2096062 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、９２歳の男性。身長１７８cm、体重５０kg。１年前から寝たきり状態で、８２歳の妻と長男夫婦と同居している。食事はむせがあるが全介助で摂取できる。排泄は尿便意ともになく、おむつを使用している。介護は妻が１人で行っている。最近急に活気がなくなり、食事量が減少し、下痢が続いたため入院した。"
            w2(3) = "<! 0 ->入院時の観察で両踵部に１.５㎝大の浅い潰瘍を認めた。"
            w2(4) = "<! 0 ->アセスメントで最も重要なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096063 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->日光浴を勧める"
            w1(1) = "<! 2 Off ->踵部に円座をあてる。"
            w1(2) = "<! 3 On ->エアーマットを使用する。"
            w1(3) = "<! 4 Off ->踵部のマッサージをする。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 63 $Kot 3 $no 2096063 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、９２歳の男性。身長１７８cm、体重５０kg。１年前から寝たきり状態で、８２歳の妻と長男夫婦と同居している。食事はむせがあるが全介助で摂取できる。排泄は尿便意ともになく、おむつを使用している。介護は妻が１人で行っている。最近急に活気がなくなり、食事量が減少し、下痢が続いたため入院した。"
            w2(3) = "<! 0 ->食事摂取量が増加し、踵部は表皮剥離の状態である。症状も改善し退院が予定されている。"
            w2(4) = "<! 0 ->褥瘡の悪化を防ぐための妻への指導で最も適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096064 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            ' The first slot is flagged, so com = 3 returns "1". The page prints four body lines
            ' here: the lead sentence, the case, the splint line and the question.
            w1(0) = "<! 1 On ->知覚鈍麻"
            w1(1) = "<! 2 Off ->関節拘縮"
            w1(2) = "<! 3 Off ->出血量"
            w1(3) = "<! 4 Off ->かゆみ"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 64 $Kot 1 $no 2096064 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aくん、８歳の男児。夕方自転車で帰宅途中に転倒し、利き腕である右肘を強打した。疼痛、腫脹があり受診。単純エックス線撮影の結果、右上腕骨顆上骨折の診断を受け入院した。"
            w2(3) = "<! 0 ->上腕から手関節までシーネを装着した。"
            w2(4) = "<! 0 ->観察で優先度が最も高いのはどれか。"
            GoTo S1000
        ElseIf mm = 2096065 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->食事は全介助で摂取する。"
            w1(1) = "<! 2 Off ->食べやすい流動食を提供する。"
            w1(2) = "<! 3 On ->左手を積極的に使うようにする。"
            w1(3) = "<! 4 Off ->右手でゆっくり食べるようにする。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 65 $Kot 3 $no 2096065 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aくん、８歳の男児。夕方自転車で帰宅途中に転倒し、利き腕である右肘を強打した。疼痛、腫脹があり受診。単純エックス線撮影の結果、右上腕骨顆上骨折の診断を受け入院した。"
            w2(3) = "<! 0 ->入院２日後、全身麻酔下で骨接合術が施行され、その後再び上腕から手関節までシーネを装着した。１週後にギプス固定をし、５～６週後に抜釘術を行う予定である。"
            w2(4) = "<! 0 ->食事摂取の方法で最も適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096066 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->就寝時は右腕の下に枕を用いる。"
            w1(1) = "<! 2 Off ->入浴はギプスがとれるまで避ける。"
            w1(2) = "<! 3 Off ->ギプスがとれるまで自宅療養する。"
            w1(3) = "<! 4 Off ->外出時はギプス部位を網包帯で固定する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 66 $Kot 1 $no 2096066 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aくん、８歳の男児。夕方自転車で帰宅途中に転倒し、利き腕である右肘を強打した。疼痛、腫脹があり受診。単純エックス線撮影の結果、右上腕骨顆上骨折の診断を受け入院した。"
            w2(3) = "<! 0 ->術後８日に上腕から手関節までギプス固定を行い、２日後に退院することになった。"
            w2(4) = "<! 0 ->指導で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096067 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->腹臥位の保持"
            w1(1) = "<! 2 Off ->脊髄髄膜瘤部の乾燥"
            w1(2) = "<! 3 Off ->下肢変形に対する予防"
            w1(3) = "<! 4 Off ->上肢運動障害の早期発見"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 67 $Kot 1 $no 2096067 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->生後０日の新生児。３９週に３,２００gで出生した。胎児診断で二分脊椎が疑われていたが、腰仙部脊髄髄膜瘤と診断され手術をすることになった。"
            w2(3) = "<! 0 ->手術前の看護で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096068 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->髄膜炎"
            w1(1) = "<! 2 Off ->悪性高熱"
            w1(2) = "<! 3 Off ->脳ヘルニア"
            w1(3) = "<! 4 Off ->シャント閉塞"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 68 $Kot 1 $no 2096068 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->生後０日の新生児。３９週に３,２００gで出生した。胎児診断で二分脊椎が疑われていたが、腰仙部脊髄髄膜瘤と診断され手術をすることになった。"
            w2(3) = "<! 0 ->脊髄再建術と脳室腹腔短絡術（シャント術）が施行された。術後２日の体温３９.０℃。呼吸数４６/分、脈拍数１３０/分。脳圧亢進症状はない。"
            w2(4) = "<! 0 ->最も考えられるのはどれか。"
            GoTo S1000
        ElseIf mm = 2096069 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->導尿は朝晩２回行う。"
            w1(1) = "<! 2 On ->導尿前後に手洗いをする。"
            w1(2) = "<! 3 Off ->カテーテルを毎回煮沸消毒する。"
            w1(3) = "<! 4 Off ->陰部をアルコール綿で消毒する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 69 $Kot 2 $no 2096069 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->生後０日の新生児。３９週に３,２００gで出生した。胎児診断で二分脊椎が疑われていたが、腰仙部脊髄髄膜瘤と診断され手術をすることになった。"
            w2(3) = "<! 0 ->その後、児は順調に回復し退院に向けて母親に導尿の指導を行うことになった。"
            w2(4) = "<! 0 ->適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096070 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->６か月健康診査時の体重"
            w1(1) = "<! 2 Off ->昨日朝の離乳食内容"
            w1(2) = "<! 3 Off ->昨夜の睡眠時間"
            w1(3) = "<! 4 On ->最終おむつ交換時刻"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 70 $Kot 4 $no 2096070 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->７か月の乳児。昨日の昼から頻回に嘔吐があり、経口水分摂取が困難となった。夜から下痢を繰り返し、朝になって小児科外来に母親が連れてきた。受診時、顔色は不良で、うとうとしており刺激すると覚醒する状態であった。体重６,５００g、体温３７.０℃、呼吸数３５/分、心拍数１２９/分。腹部は平坦で弱い腸蠕動音が聴取された。"
            w2(3) = "<! 0 ->母親に確認する情報で最も重要なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096071 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->児が使用したシーツ類は焼却する。"
            w1(1) = "<! 2 Off ->陽圧に設定された個室に隔離する。"
            w1(2) = "<! 3 On ->おむつ交換時は使い捨て手袋を着用する。"
            w1(3) = "<! 4 Off ->児と接触した看護師のロタウイルス抗原検査を行う。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 71 $Kot 3 $no 2096071 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->７か月の乳児。昨日の昼から頻回に嘔吐があり、経口水分摂取が困難となった。夜から下痢を繰り返し、朝になって小児科外来に母親が連れてきた。受診時、顔色は不良で、うとうとしており刺激すると覚醒する状態であった。体重６,５００g、体温３７.０℃、呼吸数３５/分、心拍数１２９/分。腹部は平坦で弱い腸蠕動音が聴取された。"
            w2(3) = "<! 0 ->児の便中ロタウイルス抗原が陽性で、入院することになった。"
            w2(4) = "<! 0 ->院内感染防止のために必要な対策はどれか。"
            GoTo S1000
        ElseIf mm = 2096072 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->絶飲食にする。"
            w1(1) = "<! 2 On ->殿部浴を行う。"
            w1(2) = "<! 3 Off ->抗真菌剤を塗布する。"
            w1(3) = "<! 4 Off ->紙おむつから布おむつに変更する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 72 $Kot 2 $no 2096072 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->７か月の乳児。昨日の昼から頻回に嘔吐があり、経口水分摂取が困難となった。夜から下痢を繰り返し、朝になって小児科外来に母親が連れてきた。受診時、顔色は不良で、うとうとしており刺激すると覚醒する状態であった。体重６,５００g、体温３７.０℃、呼吸数３５/分、心拍数１２９/分。腹部は平坦で弱い腸蠕動音が聴取された。"
            w2(3) = "<! 0 ->入院後嘔吐は改善したが、下痢は続き殿部に発赤とびらんが出現した。"
            w2(4) = "<! 0 ->対応で最も適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096073 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->妊娠貧血"
            w1(1) = "<! 2 Off ->妊娠糖尿病"
            w1(2) = "<! 3 On ->過剰な体重増加"
            w1(3) = "<! 4 Off ->妊娠高血圧症候群"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 73 $Kot 3 $no 2096073 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            ' The case line gives 51 kg before pregnancy and 59 kg at this visit, a gain of 59 −
            ' 51 = 8 kg, of which 2.5 kg came in two weeks. The flag is on choice 3, so com = 3
            ' returns "3".
            w2(2) = "<! 0 ->Aさん、２８歳の初産婦。妊娠２６週２日。事務の仕事をしている。身長１５４cm、非妊時体重５１kg。健康診査時、体重５９kg（２週前から２.５kgの増加）。子宮底長２３cm、腹囲７８cm。血圧１２８/８０mmHg。尿蛋白（－）、尿糖（±）。浮腫（－）。Hb１１.２g/dl、Ht３４.０％。"
            w2(3) = "<! 0 ->妊娠経過のアセスメント結果で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096074 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->a、b"
            ' The second slot, a、d, is flagged, so com = 3 returns "2". The four lettered items it
            ' refers to are written into w2(5) to w2(8) below.
            w1(1) = "<! 2 On ->a、d"
            w1(2) = "<! 3 Off ->b、c"
            w1(3) = "<! 4 Off ->c、d"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 74 $Kot 2 $no 2096074 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、２８歳の初産婦。妊娠２６週２日。事務の仕事をしている。身長１５４cm、非妊時体重５１kg。健康診査時、体重５９kg（２週前から２.５kgの増加）。子宮底長２３cm、腹囲７８cm。血圧１２８/８０mmHg。尿蛋白（－）、尿糖（±）。浮腫（－）。Hb１１.２g/dl、Ht３４.０％。"
            w2(3) = "<! 0 ->健康診査後、「今日も有給休暇を取ってきました。お腹が大きくなり、毎日電車通勤で立ちっぱなしなのでとても疲れます」と話している。"
            w2(4) = "<! 0 ->Aさんがこの時点で取得できるのはどれか。"
            ' The a to d items fill w2 up to index 8, the top of the array. One more body line
            ' would not fit. The choices themselves only list letter pairs, and the items they
            ' refer to are these body lines.
            w2(5) = "<! 0 ->a.　時差出勤"
            w2(6) = "<! 0 ->b.　産前休暇"
            w2(7) = "<! 0 ->c.　勤務時間の短縮"
            ' With d in w2(8), the body loop never meets an empty slot. It ends when i passes 8,
            ' so all eight body lines print. No other question here has a longer body.
            w2(8) = "<! 0 ->d.　勤務時間内での妊婦健康診査の受診"
            GoTo S1000
        ElseIf mm = 2096075 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->体重を減らす。"
            w1(1) = "<! 2 Off ->下肢の冷罨法を行う。"
            w1(2) = "<! 3 Off ->終日安静臥床で過ごす。"
            w1(3) = "<! 4 On ->弾性ストッキングを着用する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 75 $Kot 4 $no 2096075 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、２８歳の初産婦。妊娠２６週２日。事務の仕事をしている。身長１５４cm、非妊時体重５１kg。健康診査時、体重５９kg（２週前から２.５kgの増加）。子宮底長２３cm、腹囲７８cm。血圧１２８/８０mmHg。尿蛋白（－）、尿糖（±）。浮腫（－）。Hb１１.２g/dl、Ht３４.０％。"
            w2(3) = "<! 0 ->妊娠３３週０日。健康診査の結果、体重６１kg、子宮底長２９cm、腹囲８５cm。血圧１２０/７６mmHg。尿蛋白（－）、尿糖（－）。浮腫（±）。Aさんは「膝の裏の血管が膨らんで青く浮き出てきました。夕方になると足がとてもだるくなります」と言う。"
            w2(4) = "<! 0 ->Aさんに必要なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096076 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->産婦の呼吸音を聴診する。"
            w1(1) = "<! 2 Off ->病棟内は車いすで移動する。"
            w1(2) = "<! 3 On ->左臍棘線上で胎児心拍数を測定する。"
            w1(3) = "<! 4 Off ->病院食以外は摂取しないように指導する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 76 $Kot 3 $no 2096076 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->３４歳の１回経産婦。妊娠４２週０日。前回は正常分娩で、既往歴はない。誘発分娩目的で午前９時に入院した。入院時の診察所見は、子宮底長３２cm、腹囲８６cm。第１頭位、子宮口３cm開大、血圧１２４/７６mmHg。尿蛋白（－）、尿糖（－）。"
            w2(3) = "<! 0 ->入院時の対応で最も適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096077 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->排尿量"
            w1(1) = "<! 2 Off ->産痛の部位"
            w1(2) = "<! 3 Off ->食事摂取状況"
            w1(3) = "<! 4 On ->陣痛の周期と強さ"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 77 $Kot 4 $no 2096077 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->３４歳の１回経産婦。妊娠４２週０日。前回は正常分娩で、既往歴はない。誘発分娩目的で午前９時に入院した。入院時の診察所見は、子宮底長３２cm、腹囲８６cm。第１頭位、子宮口３cm開大、血圧１２４/７６mmHg。尿蛋白（－）、尿糖（－）。"
            w2(3) = "<! 0 ->午前１０時より点滴静脈内注射による子宮収縮薬の投与が開始された。午前１１時３０分、産婦は「だいぶ痛くなってきました」と言っている。胎児心拍に異常はない。"
            w2(4) = "<! 0 ->最優先して観察するのはどれか。"
            GoTo S1000
        ElseIf mm = 2096078 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->導尿を行う。"
            w1(1) = "<! 2 Off ->頭部を挙上する。"
            w1(2) = "<! 3 Off ->下腹部を温罨法する。"
            w1(3) = "<! 4 On ->子宮底をマッサージする。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 78 $Kot 4 $no 2096078 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->３４歳の１回経産婦。妊娠４２週０日。前回は正常分娩で、既往歴はない。誘発分娩目的で午前９時に入院した。入院時の診察所見は、子宮底長３２cm、腹囲８６cm。第１頭位、子宮口３cm開大、血圧１２４/７６mmHg。尿蛋白（－）、尿糖（－）。"
            w2(3) = "<! 0 ->午後２時４５分、３,１００gの女児を分娩し帰室した。午後６時、子宮底は臍高でやや軟らかく、血性悪露中等量、後陣痛を軽度訴えている。"
            w2(4) = "<! 0 ->対応で最も適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096079 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->破水の有無"
            w1(1) = "<! 2 Off ->産婦の体重"
            w1(2) = "<! 3 On ->最終飲食の時間"
            w1(3) = "<! 4 Off ->手術時の夫立ち会いの有無"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 79 $Kot 3 $no 2096079 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->２８歳の初産婦。妊娠３６週５日。規則的な陣痛発来があり来院した。入院時診察では、子宮底長３１cm、腹囲８５cm。血圧１３０/７４mmHg。尿蛋白（±）、尿糖（－）。分娩監視装置を４０分装着した結果、５～６分間欠の陣痛がみられ、胎児心拍数基線は１３０bpmであった。"
            w2(3) = "<! 0 ->その後、胎児心拍モニタリングで高度な変動一過性徐脈が頻発したため、帝王切開術が行われることになった。"
            w2(4) = "<! 0 ->最優先に確認すべきことはどれか。"
            GoTo S1000
        ElseIf mm = 2096080 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->体位変換を行う。"
            w1(1) = "<! 2 Off ->水分摂取を促す。"
            w1(2) = "<! 3 Off ->授乳を開始する。"
            w1(3) = "<! 4 Off ->尿量を医師に報告する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 80 $Kot 1 $no 2096080 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->２８歳の初産婦。妊娠３６週５日。規則的な陣痛発来があり来院した。入院時診察では、子宮底長３１cm、腹囲８５cm。血圧１３０/７４mmHg。尿蛋白（±）、尿糖（－）。分娩監視装置を４０分装着した結果、５～６分間欠の陣痛がみられ、胎児心拍数基線は１３０bpmであった。"
            w2(3) = "<! 0 ->帝王切開術後４時間。体温３７.５℃。呼吸数１８/分、脈拍数７４/分。血圧１２８/７４mmHg。尿流出量７０ml/時。経皮的動脈血酸素飽和度（SpO２)９７％。子宮底の高さ臍上１指、血性悪露少量流出。創部痛がみられる。"
            w2(4) = "<! 0 ->この状態で最優先されるのはどれか。"
            GoTo S1000
        ElseIf mm = 2096081 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->光線療法の準備をする。"
            w1(1) = "<! 2 Off ->経鼻胃管で母乳を与える。"
            w1(2) = "<! 3 On ->コットへの移床準備を行う。"
            w1(3) = "<! 4 Off ->２４時間明るい環境を維持する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 81 $Kot 3 $no 2096081 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->２８歳の初産婦。妊娠３６週５日。規則的な陣痛発来があり来院した。入院時診察では、子宮底長３１cm、腹囲８５cm。血圧１３０/７４mmHg。尿蛋白（±）、尿糖（－）。分娩監視装置を４０分装着した結果、５～６分間欠の陣痛がみられ、胎児心拍数基線は１３０bpmであった。"
            ' The case text gives a birth weight of 2,600 g and 2,470 g on day 2. That is a loss
            ' of 130 g, or 5 % of the birth weight. The flag on the third slot makes com = 3
            ' return "3".
            w2(3) = "<! 0 ->出生した新生児は２,６００g。アプガースコアは１分後８点。出生直後から多呼吸がみられたため、保育器に収容された。生後２日、体重２,４７０g、体温３７.０℃。呼吸数４２/分、心拍数１３２/分。チアノーゼはない。総ビリルビン値５.０mg/dl、頭部に黄染がみられる。四肢の動きは活発である。"
            w2(4) = "<! 0 ->対応で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096082 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->腹　痛"
            w1(1) = "<! 2 On ->不　安"
            w1(2) = "<! 3 Off ->不　眠"
            w1(3) = "<! 4 Off ->拒　食"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 82 $Kot 2 $no 2096082 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->２９歳の男性。会社員。自宅で両親と同居。家族関係は良い。３か月前に業務が変わり、残業が増えた。１か月前から「仕事がつらい」と言うようになった。その頃から、胃部不快、食欲不振、全身倦怠感、不眠が出現した。内科を受診したところ、精神科の受診も勧められた。精神科では抗不安薬と睡眠薬とが処方された。内科で上部消化管内視鏡検査の予約をして帰宅したが、３日後「症状が良くならないし、どうしたらよいかわからない。考えると息が苦しくなって座り込んでしまう」と訴えて再受診し、精神科病院の開放病棟に任意入院した。"
            w2(3) = "<! 0 ->患者は、心配そうな表情で「どうしたらいいんだろう」と看護師に訴えた。"
            w2(4) = "<! 0 ->患者の訴えで最も強い苦痛はどれか。"
            GoTo S1000
        ElseIf mm = 2096083 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->心身症"
            w1(1) = "<! 2 Off ->常動症"
            w1(2) = "<! 3 Off ->摂食障害"
            w1(3) = "<! 4 Off ->行為障害"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 83 $Kot 1 $no 2096083 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->２９歳の男性。会社員。自宅で両親と同居。家族関係は良い。３か月前に業務が変わり、残業が増えた。１か月前から「仕事がつらい」と言うようになった。その頃から、胃部不快、食欲不振、全身倦怠感、不眠が出現した。内科を受診したところ、精神科の受診も勧められた。精神科では抗不安薬と睡眠薬とが処方された。内科で上部消化管内視鏡検査の予約をして帰宅したが、３日後「症状が良くならないし、どうしたらよいかわからない。考えると息が苦しくなって座り込んでしまう」と訴えて再受診し、精神科病院の開放病棟に任意入院した。"
            w2(3) = "<! 0 ->内視鏡検査の結果、十二指腸潰瘍と診断された。"
            w2(4) = "<! 0 ->患者の状態はどれか。"
            GoTo S1000
        ElseIf mm = 2096084 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->「寝具について考えましょう」"
            w1(1) = "<! 2 Off ->「転居について考えましょう」"
            w1(2) = "<! 3 On ->「適度な仕事量について考えましょう」"
            w1(3) = "<! 4 Off ->「食事量を増やすことを考えましょう」"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 84 $Kot 3 $no 2096084 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->２９歳の男性。会社員。自宅で両親と同居。家族関係は良い。３か月前に業務が変わり、残業が増えた。１か月前から「仕事がつらい」と言うようになった。その頃から、胃部不快、食欲不振、全身倦怠感、不眠が出現した。内科を受診したところ、精神科の受診も勧められた。精神科では抗不安薬と睡眠薬とが処方された。内科で上部消化管内視鏡検査の予約をして帰宅したが、３日後「症状が良くならないし、どうしたらよいかわからない。考えると息が苦しくなって座り込んでしまう」と訴えて再受診し、精神科病院の開放病棟に任意入院した。"
            w2(3) = "<! 0 ->入院５日、患者は「だいぶ調子が良くなりました。退院したら生活変えなくちゃいけませんよね。何を変えたらいいでしょう」と看護師に質問した。"
            w2(4) = "<! 0 ->最も適切な対応はどれか。"
            GoTo S1000
        ElseIf mm = 2096085 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->躁状態"
            w1(1) = "<! 2 On ->うつ状態"
            w1(2) = "<! 3 Off ->せん妄状態"
            w1(3) = "<! 4 Off ->幻覚・妄想状態"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 85 $Kot 2 $no 2096085 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、４６歳の男性。体型はやせ型。会社員で営業部門の担当である。最近になり帰宅後も仕事関係のメールのやり取りに追われ、深夜まで仕事をする日々が続いた。「体の疲れがとれず、寝つきが悪く、やっと眠っても２時間程度で目が覚めてしまう。眠らなくてはと思うが、起き上がってパソコンに向かってしまう。食事をしても味がせず、頑張って仕事をしても自分の存在が全く意味がないように感じる」と話す。体重が１か月で３kg減少したため、心配した妻に伴われ受診した。"
            w2(3) = "<! 0 ->Aさんのアセスメントで正しいのはどれか。"
            GoTo S1000
        ElseIf mm = 2096086 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->「３～６時間で効果が現れます」"
            w1(1) = "<! 2 Off ->「１２～２４時間で効果が現れます」"
            w1(2) = "<! 3 On ->「１～２週間で効果が現れます」"
            w1(3) = "<! 4 Off ->「１～２か月で効果が現れます」"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 86 $Kot 3 $no 2096086 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、４６歳の男性。体型はやせ型。会社員で営業部門の担当である。最近になり帰宅後も仕事関係のメールのやり取りに追われ、深夜まで仕事をする日々が続いた。「体の疲れがとれず、寝つきが悪く、やっと眠っても２時間程度で目が覚めてしまう。眠らなくてはと思うが、起き上がってパソコンに向かってしまう。食事をしても味がせず、頑張って仕事をしても自分の存在が全く意味がないように感じる」と話す。体重が１か月で３kg減少したため、心配した妻に伴われ受診した。"
            w2(3) = "<! 0 ->Aさんに選択的セロトニン再取り込み阻害薬（SSRI）が処方された。妻は「このお薬は、ふつうはどれ位で効くのでしょうか」と看護師に質問した。"
            w2(4) = "<! 0 ->妻への説明で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096087 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->電話で状態を伝えた。"
            w1(1) = "<! 2 On ->質問には答えられないと伝えた。"
            w1(2) = "<! 3 Off ->家族に直接尋ねるように伝えた。"
            w1(3) = "<! 4 Off ->担当医の許可を得ないと話せないと伝えた。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 87 $Kot 2 $no 2096087 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->Aさん、４６歳の男性。体型はやせ型。会社員で営業部門の担当である。最近になり帰宅後も仕事関係のメールのやり取りに追われ、深夜まで仕事をする日々が続いた。「体の疲れがとれず、寝つきが悪く、やっと眠っても２時間程度で目が覚めてしまう。眠らなくてはと思うが、起き上がってパソコンに向かってしまう。食事をしても味がせず、頑張って仕事をしても自分の存在が全く意味がないように感じる」と話す。体重が１か月で３kg減少したため、心配した妻に伴われ受診した。"
            w2(3) = "<! 0 ->Aさんが受診した翌日、会社の上司から「本人から受診したことを聞いたが、勤務体制を考える上で参考にしたいのでAさんの状態を教えてほしい」という電話があった。"
            w2(4) = "<! 0 ->電話を受けた看護師の対応で適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096088 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->「きちんと薬を飲んでください」"
            w1(1) = "<! 2 Off ->「何で薬を飲まないのですか」"
            w1(2) = "<! 3 Off ->「薬を飲んだか確認させてください」"
            w1(3) = "<! 4 On ->「薬を飲むと具合が悪くなるのですか」"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 88 $Kot 4 $no 2096088 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->５４歳の女性。統合失調症により外来治療中であったが、幻覚妄想状態が悪化したため入院した。入院後２か月が経過し状態は安定してきた。最近、担当看護師に「何でいつも私だけがあなたに薬のことばかり言われなければならないの。薬はもう嫌よ。あなたが私を悪くさせているのよ」と被害的な発言をするようになった。"
            w2(3) = "<! 0 ->患者への最初の声かけで適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096089 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 Off ->水薬を食物に混入して投与する。"
            w1(1) = "<! 2 On ->患者が錠剤を嚥下するまで見守る。"
            w1(2) = "<! 3 Off ->患者に服薬を自己管理するよう勧める。"
            w1(3) = "<! 4 Off ->薬剤師から服薬指導を受けるよう勧める。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 89 $Kot 2 $no 2096089 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->５４歳の女性。統合失調症により外来治療中であったが、幻覚妄想状態が悪化したため入院した。入院後２か月が経過し状態は安定してきた。最近、担当看護師に「何でいつも私だけがあなたに薬のことばかり言われなければならないの。薬はもう嫌よ。あなたが私を悪くさせているのよ」と被害的な発言をするようになった。"
            w2(3) = "<! 0 ->患者は服薬後すぐにトイレに行き、舌下に隠した錠剤を吐き出すようになった。精神症状の悪化は服薬できていないことが一因であると考えられた。"
            w2(4) = "<! 0 ->患者の服薬への援助で最も適切なのはどれか。"
            GoTo S1000
        ElseIf mm = 2096090 Then
            Midasi = "状況設定問題"
            If com = 2 Then GoTo S1000
            w1(0) = "<! 1 On ->服薬教室への参加を勧める。"
            w1(1) = "<! 2 Off ->服薬の確認を厳重にする。"
            w1(2) = "<! 3 Off ->被害妄想の有無を確認する。"
            w1(3) = "<! 4 Off ->持続性製剤（デポ剤）使用を検討する。"
            If com = 3 Then GoTo S1000
            w2(0) = "<! $Da 96 $pm $mon 90 $Kot 1 $no 2096090 ->"
            w2(1) = "<! 0 ->次の文を読み、答えよ。"
            w2(2) = "<! 0 ->５４歳の女性。統合失調症により外来治療中であったが、幻覚妄想状態が悪化したため入院した。入院後２か月が経過し状態は安定してきた。最近、担当看護師に「何でいつも私だけがあなたに薬のことばかり言われなければならないの。薬はもう嫌よ。あなたが私を悪くさせているのよ」と被害的な発言をするようになった。"
            w2(3) = "<! 0 ->患者は服薬を継続するようになり、精神状態が安定してきた。担当看護師に「あの時はすみませんでした。あなたは何も悪くなかったのにあんなことを言ってしまって」と話すようになった。"
            ' This is the final block and it ends without a jump. Falling out of End If lands
            ' directly on S1000. A block added after it inside the chain would work the same way,
            ' with or without its own jump.
            w2(4) = "<! 0 ->患者への援助で適切なのはどれか。"
        End If
' Every branch jumps here. The last branch reaches it by falling out of End If, and so does an
' unknown mm, with Midasi still "?" and all slots empty. In page mode an unknown mm produces an
' empty <ol> and the answer "Or".
S1000:
        ' Midasi is the final result only for com = 2. In the other modes this value is
        ' overwritten further down by the answer digits or by the page.
        c_096_kango_kokusi = Midasi
        ' com = 2 skips this entire block. For that mode the function result stays the section
        ' label, no scan runs, and neither stored value changes.
        If com <> 2 Then
            ' The answer string starts empty on every call. Digits from an earlier question never
            ' carry over.
            buth = ""
            ' The first pass looks for the correct-choice marker. The fallback marker is used only
            ' if this finds nothing.
            moji = "On"
            ' Each pass checks all five slots before deciding anything, so several flagged choices
            ' would all be collected in one pass. The loop has no counter. It ends only through
            ' one of the two Exit Do tests at its bottom, which allow at most two passes.
            Do
                ' 正解の選択肢番号を集める
                c = InStr(w1(0), moji)
                ' A match anywhere in the string counts, whether in the tag or in the text, and
                ' the position is ignored. An empty slot yields 0 and never passes this test.
                If c > 0 Then
                    ' Each slot check appends a fixed digit instead of reading the number from the
                    ' tag, so w1(0) always gives "1" whatever number its tag shows. A block whose
                    ' tag numbers were out of order would still be answered by slot position.
                    buth = buth & "1"
                End If
                ' The slots are tested one at a time rather than in a loop, and only slots 0 to 4
                ' appear. w1(5) exists but is never scanned, so a flag placed there would not
                ' reach the answer.
                c = InStr(w1(1), moji)
                If c > 0 Then
                    buth = buth & "2"
                End If
                c = InStr(w1(2), moji)
                If c > 0 Then
                    buth = buth & "3"
                End If
                ' Slot 3 is the last slot any question here fills. A fourth-choice answer, as in
                ' 1096004, is appended here, and no later digit can follow it.
                c = InStr(w1(3), moji)
                If c > 0 Then
                    buth = buth & "4"
                End If
                ' A fifth choice slot is checked as well. It is empty for every question here, and
                ' InStr on an empty string returns 0, so no "5" is ever added.
                c = InStr(w1(4), moji)
                ' If a fifth slot were filled and flagged, "5" would be appended after any lower
                ' digits, so the digits would stay in ascending order.
                If c > 0 Then
                    buth = buth & "5"
                End If

                ' Second pass of the scan. It runs only when no choice held "On". No choice in
                ' this file contains "oNOr", so this pass adds no digits and the result becomes
                ' "Or". That is the value returned and stored for a question with no correct flag
                ' or for an unknown mm. For example, mm = 1096999 with com = 3 returns "Or", and
                ' Siken_Kotae also becomes "Or". A choice whose text did contain "oNOr" would add
                ' its digit ahead of the "Or". The loop therefore never runs more than twice.
                If moji = "oNOr" Then buth = buth & "Or" : Exit Do
                ' Leaves the loop after the first pass as soon as any "On" was found, so the "Or"
                ' pass runs only when nothing matched.
                If buth <> "" Then Exit Do
                moji = "oNOr"
            Loop
            ' The digits follow choice order, not the order the flags were found. 1096001 gives
            ' "2". A question with "On" on choices 1 and 3 would give "13". Every question in this
            ' file carries exactly one "On".
            c_096_kango_kokusi = buth
            ' The stored answer is written in both com = 3 mode and page mode and replaces
            ' whatever was kept before. A com = 2 call exits before this line and leaves the
            ' previous answer in place.
            c_m_01_kaigo.Siken_Kotae = buth
            ' com = 3 needs nothing more. The result already holds the answer digits.
            If com = 3 Then
            Else
                ' The header tag from w2(0) is written before the <html> element. It is the only
                ' slot not printed by the body loop, which starts at 1.
                html = w2(0) & vbCrLf
                ' Because the header tag line comes first, the page text does not begin with
                ' <html>. The parser reads that tag as a bogus comment ahead of the document. The
                ' title element is left empty.
                html = html & "<html><head><title></title></head><body>" & vbCrLf
                ' The font face and size apply to the whole page body, including choices and
                ' images, until the closing tags written after the choices.
                html = html & "<font face=@ＭＳ ゴシック@ size=4><B><p class=MsoNormal>" & vbCrLf
                ' The style block is written inside the body, after the opening font and paragraph
                ' tags. Its attribute quotes, like all the others, stay "@" until the final
                ' replacement turns them into double quotes.
                html = html & "<style type=@text/css@> <!-- body {line-height : 150% ; } --></style>" & vbCrLf
                ' Body lines are printed in order and printing stops at the first empty slot. A
                ' blank in the middle would hide every line after it. For example, if w2(2) were
                ' "" then w2(3) to w2(5) would never appear. Spacer lines in the blocks above are
                ' therefore written as "<! 0 ->" rather than as an empty string.
                For i = 1 To 8
                    If w2(i) = "" Then Exit For
                    ' Each body line is indented with a full-width space and followed by its own
                    ' <BR>, so each w2 entry shows as a separate paragraph line.
                    html = html & "　" & w2(i) & vbCrLf
                    ' A break follows every body line, including the last one, so the list or
                    ' image block that comes next starts on a new line under the question.
                    html = html & "<BR>" & vbCrLf
                Next i
                ' The layout is chosen from the first choice alone. If w1(0) holds "$oi", every
                ' choice is drawn as a numbered image block. Otherwise all choices go into an
                ' ordered list, even if a later choice holds an image. An image in the question
                ' body, as in 1096076, does not affect this choice.
                c = InStr(w1(0), "$oi")
                ' c now holds the result of the "$oi" test, not of the answer scan. Zero selects
                ' the list layout; any nonzero position selects the image layout.
                If c = 0 Then

                    ' Every block here whose first choice has no image uses this list layout.
                    ' Among the blocks shown, only 1096022, 1096025, 1096026, 1096052 and 1096058
                    ' use images instead.
                    html = html & "<ol>" & vbCrLf
                    ' The choice loop also stops at the first empty slot. In list layout the
                    ' numbers come from the <ol> element, so the digit written inside each "<! n
                    ' ... ->" tag is not what the reader sees as the choice number.
                    For i = 0 To 5
                        ' Every block fills four choice slots, so this loop writes four items and
                        ' ends at i = 4, where w1(4) is empty.
                        If w1(i) = "" Then Exit For
                        ' Each item holds a full-width space and then the full choice string, tag
                        ' included. With the tags hidden by the parser, 1096001 shows １５％, ２０％,
                        ' ２５％ and ３０％, numbered 1 to 4 by the list itself.
                        html = html & "<li>　" & w1(i) & vbCrLf
                    Next i
                    ' The list is closed before the trailing spacer and the closing tags, so those
                    ' sit outside the <ol>.
                    html = html & "</ol>" & vbCrLf
                Else
                    ' Image choices start after an extra line break, so the first picture is not
                    ' drawn against the last body line.
                    html = html & "<BR>" & vbCrLf
                    ' This loop uses the same empty-slot stop as the list loop. Each image
                    ' question therefore writes four labelled blocks, ending at the empty w1(4).
                    For i = 0 To 5
                        If w1(i) = "" Then Exit For
                        ' The label comes from position, not from the number inside the tag. For i
                        ' = 0, Mid("12345", 1, 1) gives "1". w1 has a sixth slot, but for i = 5
                        ' Mid("12345", 6, 1) returns "", so a sixth image choice would get no
                        ' number.
                        html = html & Mid("12345", i + 1, 1) & ".　<BR>" & vbCrLf
                        ' clear=all pushes the next label below the image, so a label never sits
                        ' beside the previous choice's picture.
                        html = html & w1(i) & " <BR clear=@all@><BR>" & vbCrLf
                    Next i
                End If
                ' A trailing full-width space after the last choice leaves a gap at the bottom of
                ' the page.
                html = html & "<BR>　" & vbCrLf
                ' The closing tags come in the reverse of the opening order: paragraph, bold,
                ' font, body, html. The header tag line before <html> has no closing counterpart.
                html = html & "</p></B></font></body></html>" & vbCrLf
                ' The image folder marker is replaced across the whole page, in body lines and
                ' choices alike. "$oi\096\096am022_0.jpg" becomes "<working
                ' directory>\096\096am022_0.jpg". This replacement runs before the "@"
                ' replacement. Any "@" in the working directory path would therefore also be
                ' turned into a quote mark.
                html = Replace(html, "$oi", path)
                ' Attribute quotes are written as "@" in all the literals above so that they need
                ' no doubling inside Visual Basic strings. This step turns every "@" in the page
                ' into a double quote, including any "@" typed into question or choice text. A
                ' literal "@" cannot appear in the displayed text.
                html = Replace(html, "@", Chr(34))
                ' The return value now becomes the finished page, with folder paths and double
                ' quotes in place. It replaces the answer digits assigned just above, which remain
                ' available through Siken_Kotae.
                c_096_kango_kokusi = html
                ' The page is stored only in page mode. com = 3 updates the answer but leaves the
                ' previously stored page in place.
                c_m_01_kaigo.Siken_naiyo = html
            End If
        End If
    End Function

End Module
