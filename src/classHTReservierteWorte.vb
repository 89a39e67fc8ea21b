#Region " opt "

Imports AdwinParser
Imports QWhale.Common

#End Region

''' <summary>
''' Keyword table for a single target processor, fixed when the instance is built. This class gives
''' no way to register the words again for another processor, so a different target needs a new
''' instance. Registration itself goes through the inherited ResWorte_Eintragen and Eintragen; this
''' class only supplies the words, their token kinds and the processor sets.
''' </summary>
Public Class classHTReservierteWorte
	Inherits classHT
	''' <summary>
	''' Each entry holds a word, the token kind it gets, and the set of eProzessorTyp values it
	''' belongs to. The set is built with Or, either from the types listed one by one or from helper
	''' calls, some of which add eProzessorTyp.TiCo. Many entries list all eight types by hand. A
	''' new eProzessorTyp member therefore joins none of these entries on its own; every full list,
	''' and any helper that should include it, has to be extended.
	''' </summary>
	Private ResworteEintraege As cEintrag() = { _
	        New cEintrag("_If", ADLexerToken.If, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Then", ADLexerToken.then, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Else", ADLexerToken.Else, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_EndIf", ADLexerToken.Endif, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Rem", ADLexerToken.[Rem], eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Import", ADLexerToken.import, abT9() Or eProzessorTyp.TiCo), _
	        New cEintrag("precalc", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("opt_calc_off", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("opt_calc_on", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("_And", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Or", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_XOr", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("reset_link", ADLexerToken.ReserviertesWort, alleTransputer()), _
	        New cEintrag("ReadTimer", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("timer_low", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("asm", ADLexerToken.inline, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("end_asm", ADLexerToken.inline_end, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("begin_c", ADLexerToken.inline, eProzessorTyp.T12), _
	        New cEintrag("end_c", ADLexerToken.inline_end, eProzessorTyp.T12), _
	        New cEintrag("jump_if_false", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("peek_offset_float", ADLexerToken.ReserviertesWort, abT9()), _
	        New cEintrag("peek_offset_int", ADLexerToken.ReserviertesWort, abT9()), _
	        New cEintrag("poke_offset_float", ADLexerToken.ReserviertesWort, abT9()), _
	        New cEintrag("poke_offset_int", ADLexerToken.ReserviertesWort, abT9()), _
	        New cEintrag("begin_critical_section", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("begin_critical_section_low", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("end_critical_section", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("end_critical_section_low", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("free_register", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("map_register", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("markregister", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("global_adr_pointer", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Dim", ADLexerToken.Dim, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_As", ADLexerToken.as, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_At", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_DRAM_Extern", ADLexerToken.ReserviertesWort, AlleOhneT12()), _
	        New cEintrag("DRAM_Extern", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("_DM_Local", ADLexerToken.ReserviertesWort, AlleOhneT12()), _
	        New cEintrag("DM_Local", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("_EM_Local", ADLexerToken.ReserviertesWort, eProzessorTyp.T11), _
	        New cEintrag("EM_Local", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("_SRAM_Extern", ADLexerToken.ReserviertesWort, eProzessorTyp.TiCo), _
	        New cEintrag("_PM_Local", ADLexerToken.ReserviertesWort, AlleOhneT12undTiCo()), _
	        New cEintrag("PM_Local", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("register", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("_Float", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("_Float32", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("_Float64", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("_Long", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("integer", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Int64", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("_Short", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("_Byte", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("_String", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("_FIFO", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("_Do", ADLexerToken.Do, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Until", ADLexerToken.Until, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_End", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_For", ADLexerToken.For, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_To", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Step", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Next", ADLexerToken.Next, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_SelectCase", ADLexerToken.Selectcase, abT9() Or eProzessorTyp.TiCo), _
	        New cEintrag("_Case", ADLexerToken.Case, abT9() Or eProzessorTyp.TiCo), _
	        New cEintrag("_CCase", ADLexerToken.CCase, abT9() Or eProzessorTyp.TiCo), _
	        New cEintrag("_CaseElse", ADLexerToken.CaseElse, abT9() Or eProzessorTyp.TiCo), _
	        New cEintrag("_EndSelect", ADLexerToken.Endselect, abT9() Or eProzessorTyp.TiCo), _
	        New cEintrag("_Goto", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Label", ADLexerToken.Label, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Exit", ADLexerToken.ReserviertesWort, abT9() Or eProzessorTyp.TiCo), _
	        New cEintrag("nop", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Function", ADLexerToken.Function, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_EndFunction", ADLexerToken.Endfunction, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Sub", ADLexerToken.Sub, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_EndSub", ADLexerToken.Endsub, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Lib_Function", ADLexerToken.Lib_Function, abT9() Or eProzessorTyp.TiCo), _
	        New cEintrag("_Lib_EndFunction", ADLexerToken.Lib_Endfunction, abT9() Or eProzessorTyp.TiCo), _
	        New cEintrag("_Lib_Sub", ADLexerToken.Lib_Sub, abT9() Or eProzessorTyp.TiCo), _
	        New cEintrag("_Lib_EndSub", ADLexerToken.Lib_Endsub, abT9() Or eProzessorTyp.TiCo), _
	        New cEintrag("_ByRef", ADLexerToken.ReserviertesWort, abT9() Or eProzessorTyp.TiCo), _
	        New cEintrag("_ByVal", ADLexerToken.ReserviertesWort, abT9() Or eProzessorTyp.TiCo), _
	        New cEintrag("linkin", ADLexerToken.ReserviertesWort, alleTransputer()), _
	        New cEintrag("linkout", ADLexerToken.ReserviertesWort, alleTransputer()), _
	        New cEintrag("_ADwin_System", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_ADwin_Card", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("_ADwin_Gold", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("_ADwin_L16", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("_ADwin_Pro", ADLexerToken.ReserviertesWort, ohneTiCo()), _
	        New cEintrag("_ADwin_GoldII", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_ADwin_ProII", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_ADwin_X", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Processor", ADLexerToken.ReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_uncacheable", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("cacheable", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("T2", ADLexerToken.Processor, ohneTiCo()), _
	        New cEintrag("T4", ADLexerToken.Processor, ohneTiCo()), _
	        New cEintrag("T5", ADLexerToken.Processor, ohneTiCo()), _
	        New cEintrag("T8", ADLexerToken.Processor, ohneTiCo()), _
	        New cEintrag("Tr", ADLexerToken.Processor, ohneTiCo()), _
	        New cEintrag("T9", ADLexerToken.Processor, ohneTiCo()), _
	        New cEintrag("T10", ADLexerToken.Processor, ohneTiCo()), _
	        New cEintrag("adsp", ADLexerToken.Processor, ohneTiCo()), _
	        New cEintrag("t11", ADLexerToken.Processor, ohneTiCo()), _
	        New cEintrag("t12", ADLexerToken.Processor, ohneTiCo()), _
	        New cEintrag("t121", ADLexerToken.Processor, ohneTiCo()), _
	        New cEintrag("_TiCo1", ADLexerToken.Processor, eProzessorTyp.TiCo), _
	        New cEintrag("_TiCo2", ADLexerToken.Processor, eProzessorTyp.TiCo), _
	        New cEintrag("adwin_cpu_value", ADLexerToken.Processor, eProzessorTyp.TiCo), _
	        New cEintrag("_RingBuffer_For_Read", ADLexerToken.ReserviertesWort, eProzessorTyp.TiCo), _
	        New cEintrag("_RingBuffer_For_Write", ADLexerToken.ReserviertesWort, eProzessorTyp.TiCo), _
	        New cEintrag("_LowInit:", ADLexerToken.ADbasicAbschnitt, ohneTiCo()), _
	        New cEintrag("_Init:", ADLexerToken.ADbasicAbschnitt, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Event:", ADLexerToken.ADbasicAbschnitt, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("_Finish:", ADLexerToken.ADbasicAbschnitt, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("Poke_s", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("Peek_P2", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("Peek_s", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("Poke_f32", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("Poke_f64", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("Poke_i64", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("Peek_f32", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("Peek_f64", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("Peek_i64", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("if_type_byte", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("if_type_short", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("if_type_long", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("if_type_float", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("if_type_float32", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("if_type_int64", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("CHECK_TYPE_LONG_OR_SHORT", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("CHECK_TYPE_LONG", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("CHECK_TYPE_SHORT", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("CHECK_TYPE_FLOAT", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("CHECK_TYPE_FLOAT32", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("CHECK_TYPE_INT64", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("IF_TYPE_FIFO", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("READ_TIMER64", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("SHIFT_RIGHT64", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("SHIFT_LEFT64", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("SYSTEM_OCM_L", ADLexerToken.ReserviertesWort, eProzessorTyp.T12), _
	        New cEintrag("GET_ARRAY_NO", ADLexerToken.ReserviertesWort, abT11()), _
	        New cEintrag("%#Define", ADLexerToken.Sub, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("%#If", ADLexerToken.Sub, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("%#Else", ADLexerToken.Sub, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("%#Endif", ADLexerToken.Sub, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("%#Include", ADLexerToken.Sub, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("%#C_Define", ADLexerToken.Sub, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("%#Begin_Debug_Mode_Disable", ADLexerToken.Sub, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("%#End_Debug_Mode_Disable", ADLexerToken.Sub, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("%#Const", ADLexerToken.Sub, eProzessorTyp.T12), _
	        New cEintrag("globaldelay", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("anzahlschleife", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("globalschleife", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("systemtyp", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("nwtime", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess1_delay", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("prozess2_delay", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("prozess3_delay", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("prozess4_delay", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("prozess5_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess6_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess7_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess8_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess9_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess10_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess11_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess12_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess13_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess14_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess15_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process1_delay", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("process2_delay", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("process3_delay", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("process4_delay", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("process5_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process6_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process7_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process8_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process9_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process10_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process11_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process12_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process13_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process14_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process15_delay", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess_fehler", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess1_fehler", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess2_fehler", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess3_fehler", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess4_fehler", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess5_fehler", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess6_fehler", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess7_fehler", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess8_fehler", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess9_fehler", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess10_fehler", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess11_fehler", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess12_fehler", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess13_fehler", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess14_fehler", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess15_fehler", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process_error", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process1_error", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process2_error", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process3_error", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process4_error", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process5_error", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process6_error", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process7_error", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process8_error", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process9_error", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process10_error", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process11_error", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process12_error", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process13_error", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process14_error", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process15_error", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess1_running", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("prozess2_running", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("prozess3_running", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("prozess4_running", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("prozess5_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess6_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess7_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess8_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess9_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess10_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess11_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess12_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess13_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess14_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozess15_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("prozessor", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("process1_running", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("process2_running", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("process3_running", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("process4_running", ADLexerToken.alteReserviertesWort, eProzessorTyp.Transputer_mit_Float Or eProzessorTyp.Transputer_ohne_Float Or eProzessorTyp.T9 Or eProzessorTyp.T10 Or eProzessorTyp.T11 Or eProzessorTyp.T12 Or eProzessorTyp.TiCo Or eProzessorTyp.T121), _
	        New cEintrag("process5_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process6_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process7_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process8_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process9_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process10_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process11_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process12_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process13_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process14_running", ADLexerToken.alteReserviertesWort, ohneTiCo()), _
	        New cEintrag("process15_running", ADLexerToken.alteReserviertesWort, ohneTiCo()) _
	    }

	''' <summary>
	''' Construction does all the registration, in three steps and always in this order: the whole
	''' fixed table, then the par_ and fpar_ names, then the data_ names. Prozessor is used as a
	''' single value. Both the Select Case and the If below compare it for equality, so a combined
	''' value such as eProzessorTyp.TiCo Or eProzessorTyp.T12 matches neither TiCo nor
	''' Transputer_ohne_Float and gets the full 360-name generated set. No word in the fixed table
	''' begins with par_, fpar_ or data_, so none of the generated names repeats a table word.
	''' </summary>
	Public Sub New(ByVal Prozessor As eProzessorTyp)

		' The fixed table is entered first and the generated numbered names after it. The whole
		' table is passed together with Prozessor so each entry's set can be checked against it;
		' this class does no selection of entries itself.
		ResWorte_Eintragen(ResworteEintraege, Prozessor)

		' ------------------------------------------------------------------------
		' par_?, fpar_? und data_? werden im Prinzip als reservierte Worte behandelt.

		For i As Integer = 1 To 80
			' The name is made from the decimal counter without padding, so the names run from
			' "par_1" to "par_80". A spelling such as "par_01" is never entered. The token kind is
			' ADbasicAbschnitt, not ReserviertesWort, the same kind as the section headers in the
			' table.
			Eintragen("par_" & i.ToString, ADLexerToken.ADbasicAbschnitt)
			' A Select Case on equality: only these two exact values skip fpar_. Every other
			' value, including any eProzessorTyp member added later, takes the Case Else branch
			' and gets fpar_1 to fpar_80. In numbers: Transputer_ohne_Float and TiCo get 80
			' parameter names, all other types get 160.
			Select Case Prozessor
				' The comma makes this Case match either of the two listed values. Its branch
				' holds only a remark, so for those targets the loop body reduces to the single
				' par_ call. Because fpar_ is entered in the same pass as par_, the two kinds are
				' interleaved rather than grouped. With T12 the order is par_1, fpar_1, par_2,
				' fpar_2 and so on up to par_80, fpar_80. With TiCo it is par_1, par_2 up to
				' par_80, with no fpar_ at all.
				Case eProzessorTyp.Transputer_ohne_Float, eProzessorTyp.TiCo
					' Nichts
				Case Else
					' Entered inside the same loop as par_, so fpar_ always uses the same range (1
					' to 80) as par_. Changing the loop bound changes both ranges together.
					Eintragen("fpar_" & i.ToString, ADLexerToken.ADbasicAbschnitt)
			End Select
		Next

		' Only TiCo gets the short data_ range, and again this is an equality test, so any other
		' value falls to the 200-name branch. Generated totals per target: TiCo has 80 par_ + 16
		' data_ = 96 names; Transputer_ohne_Float has 80 par_ + 200 data_ = 280 names; every other
		' type has 80 par_ + 80 fpar_ + 200 data_ = 360 names.
		If Prozessor = eProzessorTyp.TiCo Then
			' Inclusive bounds: data_1 to data_16, with the same unpadded naming as par_ (so
			' "data_16" is entered, "data_016" is not). Names above 16, such as "data_17", are not
			' entered for TiCo.
			For i As Integer = 1 To 16
				' This call runs only after the whole par_/fpar_ loop has finished, so every par_
				' name is already registered before the first data_ name. A worked case for TiCo:
				' i = 1 gives "data_1", i = 9 gives "data_9" and the last pass, i = 16, gives
				' "data_16". That makes sixteen calls in all, each with the same ADbasicAbschnitt
				' kind as the par_ names.
				Eintragen("data_" & i.ToString, ADLexerToken.ADbasicAbschnitt)
			Next
		Else
			' Inclusive bounds, data_1 to data_200. Raising or lowering 200 changes which data_
			' names are reserved on every target except TiCo, and does not touch the TiCo range
			' above.
			For i As Integer = 1 To 200
				' This is the same naming as the TiCo branch; only the upper bound differs, and
				' the two branches never both run for one instance. A worked case: i = 10 gives
				' "data_10", i = 100 gives "data_100" and the last pass, i = 200, gives
				' "data_200". The names grow from six to eight characters as i passes 9 and then
				' 99, since there is no padding. As with the TiCo branch, these calls come after
				' all par_ and fpar_ names for this instance.
				Eintragen("data_" & i.ToString, ADLexerToken.ADbasicAbschnitt)
			Next
		End If

	End Sub

End Class
