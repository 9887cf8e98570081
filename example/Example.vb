' Prints what the library returns for one question: Example com mm, e.g. Example 1 25001.
Module Example
    Sub Main(args As String())
        ' Both arguments must be present and convertible by CLng, or Main throws before any lookup
        ' is made.
        Dim com As Long = CLng(args(0))
        Dim mm As Long = CLng(args(1))
        ' The middle digits pick the function: 2095006 \ 1000 = 2095, and 2095 Mod 1000 = 95, so
        ' Case 95.
        Select Case (mm \ 1000) Mod 1000
            Case 95 : Console.WriteLine(c_m_00_kango_.c_095_kango_kokusi(com, mm, ""))
            Case 96 : Console.WriteLine(c_m_00_kango_.c_096_kango_kokusi(com, mm, ""))
            Case 97 : Console.WriteLine(c_m_00_kango_.c_097_kango_kokusi(com, mm, ""))
            Case 98 : Console.WriteLine(c_m_00_kango_.c_098_kango_kokusi(com, mm, ""))
            Case 99 : Console.WriteLine(c_m_00_kango_.c_099_kango_kokusi(com, mm, ""))
            Case Else : Console.WriteLine(c_m_01_kaigo.c_03_kaigo(com, mm, ""))
        End Select
    End Sub
End Module
