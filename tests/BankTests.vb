' The banks write the shared Siken_ fields on most calls, so every test stays in this one class,
' where xunit runs them one at a time.
Public Class BankTests

    ''' <summary>
    ''' Dispatches on the middle three digits of mm, (mm \ 1000) Mod 1000, so 1095028 gives 1095 Mod
    ''' 1000 = 95 and 2098084 gives 98. The leading digit is not used here but stays in mm for the
    ''' bank. Any other value falls through to the 099 bank.
    ''' </summary>
    Private Shared Function Nurse(com As Long, mm As Long) As String
        Select Case (mm \ 1000) Mod 1000
            Case 95 : Return c_m_00_kango_.c_095_kango_kokusi(com, mm, "")
            Case 96 : Return c_m_00_kango_.c_096_kango_kokusi(com, mm, "")
            Case 97 : Return c_m_00_kango_.c_097_kango_kokusi(com, mm, "")
            Case 98 : Return c_m_00_kango_.c_098_kango_kokusi(com, mm, "")
            Case Else : Return c_m_00_kango_.c_099_kango_kokusi(com, mm, "")
        End Select
    End Function

    ''' <summary>
    ''' A care-worker mm is session × 1000 + question, so 25120 is session 25, question 120. These
    ''' cases expect mode 2 to return the subject, mode 3 the answer, mode 8 the heading and mode 1
    ''' the page.
    ''' </summary>
    <Theory>
    <InlineData(22001, "社会福祉概論", "3", "第２２回 1 問 社会福祉概論", "平成12年の「社会福祉事業法等改正」", "支援費制度")>
    <InlineData(23001, "社会福祉概論", "2", "第２３回 1 問 社会福祉概論", "社会福祉の基本的な概念", "ナショナル・ミニマム")>
    <InlineData(24001, "人間と社会(人間の尊厳と自立)", "4", "第２４回 1 問 人間と社会(人間の尊厳と自立)", "介護職の支援のあり方", "ベッドを柵で囲む")>
    <InlineData(25120, "総合問題(総合問題)", "4", "第２５回 120 問 総合問題(総合問題)", "地域のプールに行く場合", "行動援護")>
    Public Sub CareWorkerSessionAnswersEveryMode(mm As Long, subject As String, answer As String, heading As String, stem As String, choice As String)
        Assert.Equal(subject, c_m_01_kaigo.c_03_kaigo(2, mm, ""))
        Assert.Equal(answer, c_m_01_kaigo.c_03_kaigo(3, mm, ""))
        Assert.Equal(heading, c_m_01_kaigo.c_03_kaigo(8, mm, ""))
        Dim page As String = c_m_01_kaigo.c_03_kaigo(1, mm, "")
        Assert.Contains(stem, page)
        Assert.Contains(choice, page)
        Assert.Contains("<font face=""ＭＳ ゴシック"" size=4>", page)
        Assert.DoesNotContain("@", page)
        ' These checks come after the mode 1 call, so they require that call alone to fill all
        ' three Siken_ fields.
        Assert.Equal(subject, c_m_01_kaigo.Siken_Kubun)
        Assert.Equal(answer, c_m_01_kaigo.Siken_Kotae)
        Assert.Equal(page, c_m_01_kaigo.Siken_naiyo)
    End Sub

    ''' <summary>
    ''' 26001 lies above the routed sessions and 17120 below them.
    ''' </summary>
    <Theory>
    <InlineData(26001)>
    <InlineData(17120)>
    Public Sub CareWorkerNumberOutsideEverySessionGivesQuestionMark(mm As Long)
        Assert.Equal("?", c_m_01_kaigo.c_03_kaigo(1, mm, ""))
    End Sub

    ''' <summary>
    ''' Question numbers 25016 and 25017 sit on either side of the point where session 25 changes
    ''' subject.
    ''' </summary>
    <Fact>
    Public Sub Session25SubjectChangesAtItsRangeBoundary()
        Assert.Equal("人間と社会(社会の理解)", c_m_01_kaigo.c_03_kaigo(2, 25016, ""))
        Assert.Equal("介護(介護の基本)", c_m_01_kaigo.c_03_kaigo(2, 25017, ""))
    End Sub

    <Fact>
    Public Sub Session23PageShowsFootnoteAndBreaksCaseBeforeQuestion()
        Assert.Contains("（注）「高齢者の虐待に関する調査結果」とは", c_m_01_kaigo.c_03_kaigo(1, 23010, ""))
        Assert.Contains("<BS><! $RH 1 ->妻への返答として", c_m_01_kaigo.c_03_kaigo(1, 23120, ""))
    End Sub

    <Theory>
    <InlineData(24063)>
    <InlineData(24075)>
    <InlineData(24077)>
    Public Sub Session24PageAsksItsWholeQuestion(mm As Long)
        ' Each page must end its question with this sentence followed by a CRLF.
        Assert.Contains("ものを一つ選びなさい。" & vbCrLf, c_m_01_kaigo.c_03_kaigo(1, mm, ""))
    End Sub

    <Theory>
    <InlineData(1095028, "必修問題", "3", "下図の三方活栓で", "\095\095am028_B.jpg")>
    <InlineData(1096022, "必修問題", "1", "薬事法による毒薬の表示", "\096\096am022_0.jpg")>
    <InlineData(1097025, "必修問題", "1", "感染性医療廃棄物の廃棄容器", "\097\097am025_0.jpg")>
    <InlineData(1098009, "必修問題", "2", "心停止の危険性が最も高い心電図", "\098\098AM009_1.jpg")>
    <InlineData(1099011, "必修問題", "2", "矢印で示す骨はどれか。", "\099\099AM011_B.jpg")>
    Public Sub NurseBankAnswersEveryMode(mm As Long, section As String, answer As String, stem As String, picture As String)
        Assert.Equal(section, Nurse(2, mm))
        Assert.Equal(answer, Nurse(3, mm))
        Dim page As String = Nurse(1, mm)
        Assert.Contains(stem, page)
        ' The expected image path is the working directory joined to the bank's relative path, so
        ' it matches wherever the runner starts.
        Assert.Contains("<IMG SRC=""" & System.IO.Directory.GetCurrentDirectory() & picture & """", page)
        Assert.DoesNotContain("$oi", page)
        Assert.DoesNotContain("@", page)
        Assert.Equal(answer, c_m_01_kaigo.Siken_Kotae)
        Assert.Equal(page, c_m_01_kaigo.Siken_naiyo)
    End Sub

    <Fact>
    Public Sub NursePageShowsWholeNumbersAndOnlyItsOwnStem()
        Assert.Contains("常勤換算で２.５名", Nurse(1, 1099076))
        Assert.DoesNotContain("統合失調症", Nurse(1, 1095088))
    End Sub

    ''' <summary>
    ''' Several marked choices are joined as digits, and some answers end in "Or". 2098084 still
    ''' reaches the 098 bank because only the middle digits pick it.
    ''' </summary>
    <Theory>
    <InlineData(1099081, "13")>
    <InlineData(2098084, "13")>
    <InlineData(1098098, "12Or")>
    <InlineData(1097038, "14Or")>
    Public Sub NurseAnswerListsEveryMarkedChoice(mm As Long, answer As String)
        Assert.Equal(answer, Nurse(3, mm))
    End Sub

    ''' <summary>
    ''' Question 999 exists in no block of any bank.
    ''' </summary>
    <Theory>
    <InlineData(1095999)>
    <InlineData(1096999)>
    <InlineData(1097999)>
    <InlineData(1098999)>
    <InlineData(1099999)>
    Public Sub NurseNumberNoBlockHoldsGivesQuestionMarkAndOr(mm As Long)
        ' An unheld number gives "?" for the section but "Or" for the answer.
        Assert.Equal("?", Nurse(2, mm))
        Assert.Equal("Or", Nurse(3, mm))
    End Sub

End Class
