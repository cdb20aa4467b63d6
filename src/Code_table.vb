' Holds a table of 256 Boolean arrays, TS_0 through TS_255, and one Object array, TS, all Public
' Shared, so every part of the program reads and writes the same single copy. None of these fields
' is allocated when it is declared. Each one starts as Nothing, and any code must assign an array
' to it before reading or writing an element, or a NullReferenceException follows. Option Strict
' On applies to the whole file, so getting a Boolean array back out of TS needs an explicit cast.
Option Strict On

Partial Public Class Code_table

    ''' <summary>
    ''' Each TS_n is declared with empty parentheses, so it is a Boolean() reference with no length
    ''' of its own. Once it is assigned, for example New Boolean(7) {}, it has 8 elements indexed 0
    ''' to 7, and all of them are False until set. Each field's length is independent, and nothing
    ''' here ties TS_0's length to that of any other field.
    ''' </summary>
    Public Shared TS_0() As Boolean
    Public Shared TS_1() As Boolean
    Public Shared TS_2() As Boolean
    Public Shared TS_3() As Boolean
    Public Shared TS_4() As Boolean
    Public Shared TS_5() As Boolean
    Public Shared TS_6() As Boolean
    Public Shared TS_7() As Boolean
    Public Shared TS_8() As Boolean
    Public Shared TS_9() As Boolean
    Public Shared TS_10() As Boolean
    Public Shared TS_11() As Boolean
    Public Shared TS_12() As Boolean
    Public Shared TS_13() As Boolean
    Public Shared TS_14() As Boolean
    Public Shared TS_15() As Boolean
    Public Shared TS_16() As Boolean
    Public Shared TS_17() As Boolean
    Public Shared TS_18() As Boolean
    Public Shared TS_19() As Boolean
    Public Shared TS_20() As Boolean
    Public Shared TS_21() As Boolean
    Public Shared TS_22() As Boolean
    Public Shared TS_23() As Boolean
    Public Shared TS_24() As Boolean
    Public Shared TS_25() As Boolean
    Public Shared TS_26() As Boolean
    Public Shared TS_27() As Boolean
    Public Shared TS_28() As Boolean
    Public Shared TS_29() As Boolean
    Public Shared TS_30() As Boolean
    Public Shared TS_31() As Boolean
    Public Shared TS_32() As Boolean
    Public Shared TS_33() As Boolean
    Public Shared TS_34() As Boolean
    Public Shared TS_35() As Boolean
    Public Shared TS_36() As Boolean
    Public Shared TS_37() As Boolean
    Public Shared TS_38() As Boolean
    Public Shared TS_39() As Boolean
    Public Shared TS_40() As Boolean
    Public Shared TS_41() As Boolean
    Public Shared TS_42() As Boolean
    Public Shared TS_43() As Boolean
    Public Shared TS_44() As Boolean
    Public Shared TS_45() As Boolean
    Public Shared TS_46() As Boolean
    Public Shared TS_47() As Boolean
    Public Shared TS_48() As Boolean
    Public Shared TS_49() As Boolean
    Public Shared TS_50() As Boolean
    Public Shared TS_51() As Boolean
    Public Shared TS_52() As Boolean
    Public Shared TS_53() As Boolean
    Public Shared TS_54() As Boolean
    Public Shared TS_55() As Boolean
    Public Shared TS_56() As Boolean
    Public Shared TS_57() As Boolean
    Public Shared TS_58() As Boolean
    Public Shared TS_59() As Boolean
    Public Shared TS_60() As Boolean
    Public Shared TS_61() As Boolean
    Public Shared TS_62() As Boolean
    Public Shared TS_63() As Boolean
    Public Shared TS_64() As Boolean
    Public Shared TS_65() As Boolean
    Public Shared TS_66() As Boolean
    Public Shared TS_67() As Boolean
    Public Shared TS_68() As Boolean
    Public Shared TS_69() As Boolean
    Public Shared TS_70() As Boolean
    Public Shared TS_71() As Boolean
    Public Shared TS_72() As Boolean
    Public Shared TS_73() As Boolean
    Public Shared TS_74() As Boolean
    Public Shared TS_75() As Boolean
    Public Shared TS_76() As Boolean
    Public Shared TS_77() As Boolean
    Public Shared TS_78() As Boolean
    Public Shared TS_79() As Boolean
    Public Shared TS_80() As Boolean
    Public Shared TS_81() As Boolean
    Public Shared TS_82() As Boolean
    Public Shared TS_83() As Boolean
    Public Shared TS_84() As Boolean
    Public Shared TS_85() As Boolean
    Public Shared TS_86() As Boolean
    Public Shared TS_87() As Boolean
    Public Shared TS_88() As Boolean
    Public Shared TS_89() As Boolean
    Public Shared TS_90() As Boolean
    Public Shared TS_91() As Boolean
    Public Shared TS_92() As Boolean
    Public Shared TS_93() As Boolean
    Public Shared TS_94() As Boolean
    Public Shared TS_95() As Boolean
    Public Shared TS_96() As Boolean
    Public Shared TS_97() As Boolean
    Public Shared TS_98() As Boolean
    Public Shared TS_99() As Boolean
    Public Shared TS_100() As Boolean
    Public Shared TS_101() As Boolean
    Public Shared TS_102() As Boolean
    Public Shared TS_103() As Boolean
    Public Shared TS_104() As Boolean
    Public Shared TS_105() As Boolean
    Public Shared TS_106() As Boolean
    Public Shared TS_107() As Boolean
    Public Shared TS_108() As Boolean
    Public Shared TS_109() As Boolean
    Public Shared TS_110() As Boolean
    Public Shared TS_111() As Boolean
    Public Shared TS_112() As Boolean
    Public Shared TS_113() As Boolean
    Public Shared TS_114() As Boolean
    Public Shared TS_115() As Boolean
    Public Shared TS_116() As Boolean
    Public Shared TS_117() As Boolean
    Public Shared TS_118() As Boolean
    Public Shared TS_119() As Boolean
    Public Shared TS_120() As Boolean
    Public Shared TS_121() As Boolean
    Public Shared TS_122() As Boolean
    Public Shared TS_123() As Boolean
    Public Shared TS_124() As Boolean
    Public Shared TS_125() As Boolean
    Public Shared TS_126() As Boolean
    Public Shared TS_127() As Boolean
    ''' <summary>
    ''' These fields are Shared and Public. Reassigning one of them replaces the array for every
    ''' later reader at once. Code that kept a reference to the earlier array goes on seeing that
    ''' earlier array and not the new one.
    ''' </summary>
    Public Shared TS_128() As Boolean
    Public Shared TS_129() As Boolean
    Public Shared TS_130() As Boolean
    Public Shared TS_131() As Boolean
    Public Shared TS_132() As Boolean
    Public Shared TS_133() As Boolean
    Public Shared TS_134() As Boolean
    Public Shared TS_135() As Boolean
    Public Shared TS_136() As Boolean
    Public Shared TS_137() As Boolean
    Public Shared TS_138() As Boolean
    Public Shared TS_139() As Boolean
    Public Shared TS_140() As Boolean
    Public Shared TS_141() As Boolean
    Public Shared TS_142() As Boolean
    Public Shared TS_143() As Boolean
    Public Shared TS_144() As Boolean
    Public Shared TS_145() As Boolean
    Public Shared TS_146() As Boolean
    Public Shared TS_147() As Boolean
    Public Shared TS_148() As Boolean
    Public Shared TS_149() As Boolean
    Public Shared TS_150() As Boolean
    Public Shared TS_151() As Boolean
    Public Shared TS_152() As Boolean
    Public Shared TS_153() As Boolean
    Public Shared TS_154() As Boolean
    Public Shared TS_155() As Boolean
    Public Shared TS_156() As Boolean
    Public Shared TS_157() As Boolean
    Public Shared TS_158() As Boolean
    Public Shared TS_159() As Boolean
    Public Shared TS_160() As Boolean
    Public Shared TS_161() As Boolean
    Public Shared TS_162() As Boolean
    Public Shared TS_163() As Boolean
    Public Shared TS_164() As Boolean
    Public Shared TS_165() As Boolean
    Public Shared TS_166() As Boolean
    Public Shared TS_167() As Boolean
    Public Shared TS_168() As Boolean
    Public Shared TS_169() As Boolean
    Public Shared TS_170() As Boolean
    Public Shared TS_171() As Boolean
    Public Shared TS_172() As Boolean
    Public Shared TS_173() As Boolean
    Public Shared TS_174() As Boolean
    Public Shared TS_175() As Boolean
    Public Shared TS_176() As Boolean
    Public Shared TS_177() As Boolean
    Public Shared TS_178() As Boolean
    Public Shared TS_179() As Boolean
    Public Shared TS_180() As Boolean
    Public Shared TS_181() As Boolean
    Public Shared TS_182() As Boolean
    Public Shared TS_183() As Boolean
    Public Shared TS_184() As Boolean
    Public Shared TS_185() As Boolean
    Public Shared TS_186() As Boolean
    Public Shared TS_187() As Boolean
    Public Shared TS_188() As Boolean
    Public Shared TS_189() As Boolean
    Public Shared TS_190() As Boolean
    Public Shared TS_191() As Boolean
    Public Shared TS_192() As Boolean
    Public Shared TS_193() As Boolean
    Public Shared TS_194() As Boolean
    Public Shared TS_195() As Boolean
    Public Shared TS_196() As Boolean
    Public Shared TS_197() As Boolean
    Public Shared TS_198() As Boolean
    Public Shared TS_199() As Boolean
    Public Shared TS_200() As Boolean
    Public Shared TS_201() As Boolean
    Public Shared TS_202() As Boolean
    Public Shared TS_203() As Boolean
    Public Shared TS_204() As Boolean
    Public Shared TS_205() As Boolean
    Public Shared TS_206() As Boolean
    Public Shared TS_207() As Boolean
    Public Shared TS_208() As Boolean
    Public Shared TS_209() As Boolean
    Public Shared TS_210() As Boolean
    Public Shared TS_211() As Boolean
    Public Shared TS_212() As Boolean
    Public Shared TS_213() As Boolean
    Public Shared TS_214() As Boolean
    Public Shared TS_215() As Boolean
    Public Shared TS_216() As Boolean
    Public Shared TS_217() As Boolean
    Public Shared TS_218() As Boolean
    Public Shared TS_219() As Boolean
    Public Shared TS_220() As Boolean
    Public Shared TS_221() As Boolean
    Public Shared TS_222() As Boolean
    Public Shared TS_223() As Boolean
    Public Shared TS_224() As Boolean
    Public Shared TS_225() As Boolean
    Public Shared TS_226() As Boolean
    Public Shared TS_227() As Boolean
    Public Shared TS_228() As Boolean
    Public Shared TS_229() As Boolean
    Public Shared TS_230() As Boolean
    Public Shared TS_231() As Boolean
    Public Shared TS_232() As Boolean
    Public Shared TS_233() As Boolean
    Public Shared TS_234() As Boolean
    Public Shared TS_235() As Boolean
    Public Shared TS_236() As Boolean
    Public Shared TS_237() As Boolean
    Public Shared TS_238() As Boolean
    Public Shared TS_239() As Boolean
    Public Shared TS_240() As Boolean
    Public Shared TS_241() As Boolean
    Public Shared TS_242() As Boolean
    Public Shared TS_243() As Boolean
    Public Shared TS_244() As Boolean
    Public Shared TS_245() As Boolean
    Public Shared TS_246() As Boolean
    Public Shared TS_247() As Boolean
    Public Shared TS_248() As Boolean
    Public Shared TS_249() As Boolean
    Public Shared TS_250() As Boolean
    Public Shared TS_251() As Boolean
    Public Shared TS_252() As Boolean
    Public Shared TS_253() As Boolean
    Public Shared TS_254() As Boolean
    ''' <summary>
    ''' TS_255 ends the series. The suffixes run from 0 to 255 with no gaps, which makes 256 fields.
    ''' For TS(n) to mean TS_n, each field must be placed into TS at its own number, with TS(0)
    ''' holding TS_0 and TS(255) holding TS_255. That also needs TS to have at least 256 slots,
    ''' since reading TS(255) on a shorter array throws IndexOutOfRangeException.
    ''' </summary>
    Public Shared TS_255() As Boolean

    ''' <summary>
    ''' TS is typed Object() rather than Boolean()(), so a slot can hold a value of any type. Under
    ''' Option Strict On, reading slot n as a Boolean array needs DirectCast(TS(n), Boolean()). That
    ''' cast throws InvalidCastException if the slot holds something else, while a slot left as
    ''' Nothing casts to Nothing. Arrays are reference types, so putting a TS_n array into TS stores
    ''' a reference to it. Writes through TS(n) and through TS_n then change the same elements, for
    ''' as long as both point to that array. If TS_n is reassigned afterwards, TS(n) still holds the
    ''' old array until it is assigned again.
    ''' </summary>
    Public Shared TS As Object()

End Class
