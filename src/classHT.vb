Imports AdwinParser

''' <summary>
''' Word table whose keys compare ordinally, ignoring case.
''' </summary>
Public Class classHT
	Inherits Hashtable

	Public Sub New()
		MyBase.New(StringComparer.OrdinalIgnoreCase)
	End Sub

	''' <summary>
	''' Enters only entries whose processor mask shares a bit with Prozessor: abT9 (188) AND T12
	''' (32) is nonzero, so the word is entered, while AND TiCo (64) is zero, so it is skipped.
	''' </summary>
	Protected Sub ResWorte_Eintragen(ByVal Eintraege As cEintrag(), ByVal Prozessor As eProzessorTyp)
		For Each Eintrag As cEintrag In Eintraege
			If (Eintrag.Prozessoren And Prozessor) <> 0 Then Eintragen(Eintrag.Wort, Eintrag.Token)
		Next
	End Sub

	Protected Sub Eintragen(ByVal Wort As String, ByVal Token As ADLexerToken)
		' One leading _ or % is dropped, so "_If" is keyed as "If"; Add throws on a key already
		' present in any case.
		If Wort.StartsWith("_") OrElse Wort.StartsWith("%") Then Wort = Wort.Substring(1)
		Add(Wort, Token)
	End Sub

End Class

Public Class cEintrag
	Public Wort As String
	Public Token As ADLexerToken
	Public Prozessoren As eProzessorTyp

	Public Sub New(ByVal Wort As String, ByVal Token As ADLexerToken, ByVal Prozessoren As eProzessorTyp)
		Me.Wort = Wort
		Me.Token = Token
		Me.Prozessoren = Prozessoren
	End Sub
End Class
