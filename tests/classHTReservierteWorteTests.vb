''' <summary>
''' Checks which reserved words classHTReservierteWorte holds for a processor target. Pruefen builds
''' the table for one target, asserts every Vorhanden word is a key and no Fehlend word is, naming
''' the target in failures, and returns the table so a test can read a token, as for TiCo "If" and
''' T12 "begin_c". Generated names are probed at their limits, e.g. TiCo has data_16 but not
''' data_17. T10 must find "IF" but not "_If" or "%#Define".
''' </summary>
Public Class classHTReservierteWorteTests

    Private Function Pruefen(ByVal Prozessor As eProzessorTyp, ByVal Vorhanden As String(), ByVal Fehlend As String()) As classHTReservierteWorte
        Dim Tabelle As New classHTReservierteWorte(Prozessor)
        For Each Wort As String In Vorhanden
            Assert.True(Tabelle.ContainsKey(Wort), Prozessor.ToString & " lacks " & Wort)
        Next
        For Each Wort As String In Fehlend
            Assert.False(Tabelle.ContainsKey(Wort), Prozessor.ToString & " has " & Wort)
        Next
        Return Tabelle
    End Function

    <Fact>
    Public Sub Jedes_Ziel_hat_seine_Worte()
        Assert.Equal(ADLexerToken.If, Pruefen(eProzessorTyp.TiCo, {"If", "SRAM_Extern", "process1_running"}, {"begin_c", "precalc", "fpar_1", "process5_running"})("If"))
        Assert.Equal(ADLexerToken.inline, Pruefen(eProzessorTyp.T12, {"begin_c", "DM_Local"}, {})("begin_c"))
        Pruefen(eProzessorTyp.T11, {"EM_Local", "GET_ARRAY_NO", "process10_running"}, {"begin_c"})
        Pruefen(eProzessorTyp.Transputer_mit_Float, {"linkin"}, {"peek_offset_int"})
    End Sub

    <Fact>
    Public Sub Erzeugte_Namen_an_ihren_Grenzen()
        Pruefen(eProzessorTyp.TiCo, {"par_80", "data_16"}, {"data_17", "par_01"})
        Pruefen(eProzessorTyp.Transputer_ohne_Float, {}, {"fpar_1"})
        Pruefen(eProzessorTyp.T9, {"fpar_80", "data_200"}, {"data_201"})
    End Sub

    <Fact>
    Public Sub Gross_Kleinschreibung_und_Marker()
        Pruefen(eProzessorTyp.T10, {"IF", "#define", "init:"}, {"_If", "%#Define"})
    End Sub

End Class
