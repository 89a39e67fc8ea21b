''' <summary>
''' Processor targets as single-bit flags, so a set of targets is one OR-ed value and a target
''' belongs to it when AND gives nonzero, as classHT tests. The module's functions return fixed
''' masks out of all flags (255): ohneTiCo drops TiCo (255 - 64 = 191), abT9 is T9 to T12 plus T121
''' (188), abT11 is 176, alleTransputer 3, AlleOhneT12 223 and AlleOhneT12undTiCo 159.
''' </summary>
<Flags()> _
Public Enum eProzessorTyp
	Transputer_mit_Float = 1
	Transputer_ohne_Float = 2
	T9 = 4
	T10 = 8
	T11 = 16
	T12 = 32
	TiCo = 64
	T121 = 128
End Enum

Module modProzessorTyp

	Public Function ohneTiCo() As eProzessorTyp
		Return eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.T121
	End Function

	Public Function abT9() As eProzessorTyp
		Return eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.T121
	End Function

	Public Function abT11() As eProzessorTyp
		Return eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.T121
	End Function

	Public Function alleTransputer() As eProzessorTyp
		Return eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float
	End Function

	Public Function AlleOhneT12() As eProzessorTyp
		Return eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.TiCo Or eProzessorTyp.T121
	End Function

	Public Function AlleOhneT12undTiCo() As eProzessorTyp
		Return eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T121
	End Function

End Module
