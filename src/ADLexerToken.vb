Namespace Global.AdwinParser
	''' <summary>
	''' Token kinds a word can map to; classHT stores one as each word's value, and brackets let VB
	''' keywords serve as member names.
	''' </summary>
	Public Enum ADLexerToken
		ADbasicAbschnitt
		alteReserviertesWort
		[as]
		CCase
		[Case]
		CaseElse
		[Dim]
		[Do]
		[Else]
		Endfunction
		[Endif]
		Endselect
		Endsub
		[For]
		[Function]
		[If]
		import
		inline
		inline_end
		Label
		Lib_Endfunction
		Lib_Endsub
		Lib_Function
		Lib_Sub
		[Next]
		Processor
		[Rem]
		ReserviertesWort
		Selectcase
		[Sub]
		[then]
		Until
	End Enum
End Namespace
