' Stand-in: the question banks of sessions 18 to 21. c_m_01_kaigo.c_03_kaigo routes these sessions
' here, but their question text and answer keys are data that no file of this library holds and
' no package serves. Each function answers "?", what a bank returns for a number it does not
' hold, and touches no Siken_ field.
Partial Module c_m_03_kaigo_H

    Public Function c_18_kaigo(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String
        c_18_kaigo = "?"
    End Function

    Public Function c_19_kaigo(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String
        c_19_kaigo = "?"
    End Function

    Public Function c_20_kaigo(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String
        c_20_kaigo = "?"
    End Function

    Public Function c_21_kaigo(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String
        c_21_kaigo = "?"
    End Function

End Module
