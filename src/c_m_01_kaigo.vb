''' <summary>
''' Picks one of the per-round functions in c_m_03_kaigo_H for rounds 18 to 25 from the exam code mm
''' and returns that function's string. Each round accepts only codes NN001 to NN120, where NN is
''' the round number. When com is 8, the round's function is asked for item 2 and its result is
''' wrapped in a display label instead. Any other mm gives a question mark. The module also holds
''' four public fields that the whole program shares.
''' </summary>
Public Module c_m_01_kaigo
    ''' <summary>
    ''' These module fields have a single shared copy for the whole program, and c_03_kaigo neither
    ''' reads nor writes them.
    ''' </summary>
    Public Siken_no As Long   '試験名＿開催日
    Public Siken_naiyo As String     '試験内容
    Public Siken_Kotae As String     '試験解答
    Public Siken_Kubun As String     '試験区分


    '介護
    '--------------------------------------------------------------

    Public Function c_03_kaigo(com As Long, mm As Long, St As String) As String
        '===================================================================================================
        '　試験内容　c_03_kaigo　=  問題名（試験を指定する）
        '       com = 問題番号
        '       mm =   （年月）試験名　例　16120　　H16年12月
        '       St =  Select All  「すべて」　または　Ansewer_chk+Field_id = "7"  （分野）政治の過去問のみ 
        '            ＊　現在は使っていない項目
        '--------------------------------------------------------------

        Dim vCo As String

        ' This is the result when mm matches no round range. For example, 26010 and 18121 fall
        ' through every branch and return "?".
        Dim vId As String = "?"
        '--------------------------------------------------------------

        '　c_03_kaigoが介護福祉士試験
        '===================================================================================================
        '               分野をStringで指定する場合
        '類似検索ｃ_06で分野を指定する場合　通常”名前”で指定

        '         ★  年度間　完成版 ==============================================

        If (18001 <= mm) And (mm <= 18120) Then '          ★  第１８回

            ' Code 8 is handled specially: the helper is called with 2, and its result becomes the
            ' tail of a label.
            If com = 8 Then
                vCo = c_m_03_kaigo_H.c_18_kaigo(2, mm, St)
                ' mm Mod 1000 drops the round, so 18120 gives 120. Str adds a leading space to
                ' non-negative numbers, so the label reads "第１８回 120 問 " followed by the helper's
                ' text.
                vId = "第１８回" & Str(mm Mod 1000) & " 問 " & vCo
            Else
                ' Every other code, 2 included, passes straight through, and the helper's string
                ' is returned unchanged.
                vId = c_m_03_kaigo_H.c_18_kaigo(com, mm, St)
            End If

        ElseIf (19001 <= mm) And (mm <= 19120) Then           '            ★  第19回

            ' Each later round repeats this pattern with its own range, helper and label prefix.
            ' Codes between ranges, such as 18500, match no branch.
            If com = 8 Then
                vCo = c_m_03_kaigo_H.c_19_kaigo(2, mm, St)
                vId = "第１９回" & Str(mm Mod 1000) & " 問 " & vCo
            Else
                vId = c_m_03_kaigo_H.c_19_kaigo(com, mm, St)
            End If

        ElseIf (20001 <= mm) And (mm <= 20120) Then           '            ★  第20回

            If com = 8 Then
                vCo = c_m_03_kaigo_H.c_20_kaigo(2, mm, St)
                vId = "第２０回" & Str(mm Mod 1000) & " 問 " & vCo
            Else
                vId = c_m_03_kaigo_H.c_20_kaigo(com, mm, St)
            End If

        ElseIf (21001 <= mm) And (mm <= 21120) Then           '            ★  第21回

            If com = 8 Then
                vCo = c_m_03_kaigo_H.c_21_kaigo(2, mm, St)
                vId = "第２１回" & Str(mm Mod 1000) & " 問 " & vCo
            Else
                vId = c_m_03_kaigo_H.c_21_kaigo(com, mm, St)
            End If

        ElseIf (22001 <= mm) And (mm <= 22120) Then           '            ★  第22回

            If com = 8 Then
                vCo = c_m_03_kaigo_H.c_22_kaigo(2, mm, St)
                vId = "第２２回" & Str(mm Mod 1000) & " 問 " & vCo
            Else
                vId = c_m_03_kaigo_H.c_22_kaigo(com, mm, St)
            End If

        ElseIf (23001 <= mm) And (mm <= 23120) Then           '            ★  第23回

            If com = 8 Then
                vCo = c_m_03_kaigo_H.c_23_kaigo(2, mm, St)
                vId = "第２３回" & Str(mm Mod 1000) & " 問 " & vCo
            Else
                vId = c_m_03_kaigo_H.c_23_kaigo(com, mm, St)
            End If

        ElseIf (24001 <= mm) And (mm <= 24120) Then           '            ★  第24回

            If com = 8 Then
                vCo = c_m_03_kaigo_H.c_24_kaigo(2, mm, St)
                vId = "第２４回" & Str(mm Mod 1000) & " 問 " & vCo
            Else
                vId = c_m_03_kaigo_H.c_24_kaigo(com, mm, St)
            End If

        ElseIf (25001 <= mm) And (mm <= 25120) Then           '            ★  第25回

            If com = 8 Then
                vCo = c_m_03_kaigo_H.c_25_kaigo(2, mm, St)
                vId = "第２５回" & Str(mm Mod 1000) & " 問 " & vCo
            Else
                vId = c_m_03_kaigo_H.c_25_kaigo(com, mm, St)
            End If

        End If


        ' Assigning to the function name sets the return value: a helper result, a built label, or
        ' "?".
        c_03_kaigo = vId
    End Function
End Module
