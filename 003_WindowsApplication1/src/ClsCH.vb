''' <summary>
''' Holds the program's shared constants: a data folder, database file names, unit-system labels,
''' column names for the power-line and wire tables, display labels for input and calculated items,
''' a list of study types and a color. The private constructor stops instances from being created,
''' so members are reached through the class name.
''' </summary>
Public Class ClsCH
    ''' <summary>
    ''' A Const Boolean is fixed when the program is compiled, so any branch on it cannot change
    ''' while the program runs.
    ''' </summary>
    Public Const TRIAL_PERIOD As Boolean = True
    '===============================================================================
	'     定数定義
	'===============================================================================
    Public Const PLCDATA_DIR As String = "C:/PLCData/"

	''' <summary>
	''' These are bare file names with no folder part; the folder constant above ends with '/'.
	''' </summary>
	Public Const WIRE_MDBNAME As String = "Wire.mdb"
    Public Const POWERLINE_MDBNAME As String = "PowerLine.mdb"

	''' <summary>
	''' These are labels for the two unit systems, the same SI/CGS split that the _SI and _CGS
	''' suffixes mark in the column names below.
	''' </summary>
	Public Const TANI_SI As String = "SI単位系 [ kN ]"
    Public Const TANI_CGS As String = "CGS単位系 [ kgf ]"

    ''' <summary>
    ''' These are the column names of the power-line table. Values that depend on the unit system
    ''' have separate _SI and _CGS columns.
    ''' </summary>
    Public Const PL_DT_CN_KEY As String = "Key"
    Public Const PL_DT_CN_NO As String = "No"
    Public Const PL_DT_CN_SYUBETSU As String = "種別"
    Public Const PL_DT_CN_SIZE As String = "サイズ"
    Public Const PL_DT_CN_DANSEIKEISUU_SI As String = "弾性係数_SI"
    Public Const PL_DT_CN_DANSEIKEISUU_CGS As String = "弾性係数_CGS"
    Public Const PL_DT_CN_SENBOUTYOUKEISUU As String = "線膨張係数"
    Public Const PL_DT_CN_GOUKEIDANMENSEKI As String = "合計断面積"
    Public Const PL_DT_CN_TYOKKEI As String = "直径"
    Public Const PL_DT_CN_JYUURYOU As String = "重量"
    Public Const PL_DT_CN_TYORYOKU_SI As String = "張力_SI"
    Public Const PL_DT_CN_TYORYOKU_CGS As String = "張力_CGS"
    Public Const PL_DT_CN_SYUBETSU_FULL As String = "合成種別名"

    ''' <summary>
    ''' These are the column names of the wire table. Key, No, 種別 and 合成種別名 use the same strings as
    ''' the power-line table.
    ''' </summary>
    Public Const WIRE_DT_CN_KEY As String = "Key"
    Public Const WIRE_DT_CN_NO As String = "No"
    Public Const WIRE_DT_CN_SYUBETSU As String = "種別"
    Public Const WIRE_DT_CN_SENSYU As String = "線種"
    Public Const WIRE_DT_CN_KEI As String = "径"
    Public Const WIRE_DT_CN_SOSENKEI As String = "上層素線径"
    Public Const WIRE_DT_CN_CALCDANMENSEKI As String = "計算断面積"
    Public Const WIRE_DT_CN_SETSUDANKAJYU_SI As String = "切断荷重_SI"
    Public Const WIRE_DT_CN_SETSUDANKAJYU_CGS As String = "切断荷重_CGS"
    Public Const WIRE_DT_CN_TANIJYUURYOU As String = "単位重量"
    Public Const WIRE_DT_CN_SYUBETSU_FULL As String = "合成種別名"

    ''' <summary>
    ''' The J01, J02, J03 and CALCINI labels are item names grouped by prefix.
    ''' </summary>
    Public Const J01_ROPE As String = "母線ロープ"
    Public Const J01_DANSEIKEISUU As String = "弾性係数E[CGS：×10^3]"
    Public Const J01_SENBOUTYOUKEISUU As String = "線膨張係数α[×10^-6]"
    Public Const J01_HUZOKU_ALLWEIGHT As String = "付属品総重量(母線1条あたり)"
    Public Const J01_SUPPORT_ROPE_TANIWEIGHT As String = "補助ロープ単位重量"
    Public Const J01_SUPPORT_ROPE_CHOKKEI As String = "補助ロープ直径"
    Public Const J01_SUITYOKU_HOGOROPE_KEI As String = "垂直保護ロープ径"
    Public Const J01_SUITYOKU_HOGOROPE_AVR_REALLENGTH As String = "垂直保護ロープ平均実長"
    Public Const J01_SUITYOKU_HOGOROPE_SETPOINT As String = "垂直保護ロープ設置個所(母線1条あたり)"
    Public Const J01_BOSEN_ROPEANZENRITSU As String = "母線ロープ安全率"
    Public Const J01_NET_SPAN As String = "ネット径間長"

    ''' <summary>
    ''' The J02 and J03 names tell the maximum assumed load case, 【最大想定荷重時】, apart from the working
    ''' case, 【作業時】.
    ''' </summary>
    Public Const J02_MSK_MAX_SOUTEIKAJYU As String = "【最大想定荷重時】最大想定荷重(Tmax)"
    Public Const J02_MSK_SOUTEI_MINTEMP As String = "【最大想定荷重時】想定最低温度"
    Public Const J02_MSK_WIND As String = "【最大想定荷重時】の風速"
    Public Const J02_MSK_SAIKA_TANIWEIGHT As String = "【最大想定荷重時】の載荷電力線(ワイヤ)単位重量"
    Public Const J02_MSK_SAIKA_CHOKKEI As String = "【最大想定荷重時】の載荷電力線(ワイヤ)直径"
    Public Const J02_SG_MINTEMP As String = "【作業時】の設定温度(最小)"
    Public Const J02_SG_MAXTEMP As String = "【作業時】の設定温度(最大)"
    Public Const J02_SG_STEPTEMP As String = "【作業時】の設定温度(STEP)"
    Public Const J02_SG_WIND As String = "【作業時】の風速"
    Public Const J02_SG_SAIKA_TANIWEIGHT As String = "【作業時】の載荷電力線(ワイヤ)の単位重量"
    Public Const J02_SG_SAIKA_CHOKKEI As String = "【作業時】の載荷電力線(ワイヤ)の直径"

    ''' <summary>
    ''' Each share range is stored as a pair: a numerator (分子) and a denominator (分母).
    ''' </summary>
    Public Const J03_PLSAIKA_MSK_SAIKAPLWEIGHT_HUTANSUU As String = "【最大想定荷重時】の載荷電力線重量の負担条数"
    Public Const J03_PLSAIKA_MSK_SAIKAPLWEIGHT_HUTANHANI_BUNSHI As String = "【最大想定荷重時】の載荷電力線重量の負担範囲(分子)"
    Public Const J03_PLSAIKA_MSK_SAIKAPLWEIGHT_HUTANHANI_BUNBO As String = "【最大想定荷重時】の載荷電力線重量の負担範囲(分母)"
    Public Const J03_PLSAIKA_MSK_SAIKAPLWINDPRE_HUTANSUU As String = "【最大想定荷重時】の載荷電力線風圧の負担条数"
    Public Const J03_PLSAIKA_MSK_SAIKAPLWINDPRE_HUTANHANI_BUNSHI As String = "【最大想定荷重時】の載荷電力線風圧の負担範囲(分子)"
    Public Const J03_PLSAIKA_MSK_SAIKAPLWINDPRE_HUTANHANI_BUNBO As String = "【最大想定荷重時】の載荷電力線風圧の負担範囲(分母)"
    Public Const J03_PLSAIKA_SG_SAIKAPLWEIGHT_HUTANSUU As String = "【作業時】の載荷電力線重量の負担条数"
    Public Const J03_PLSAIKA_SG_SAIKAPLWEIGHT_HUTANHANI_BUNSHI As String = "【作業時】の載荷電力線重量の負担範囲(分子)"
    Public Const J03_PLSAIKA_SG_SAIKAPLWEIGHT_HUTANHANI_BUNBO As String = "【作業時】の載荷電力線重量の負担範囲(分母)"
    Public Const J03_PLSAIKA_SG_SAIKAPLWINDPRE_HUTANSUU As String = "【作業時】の載荷電力線風圧の負担条数"
    Public Const J03_PLSAIKA_SG_SAIKAPLWINDPRE_HUTANHANI_BUNSHI As String = "【作業時】の載荷電力線風圧の負担範囲(分子)"
    Public Const J03_PLSAIKA_SG_SAIKAPLWINDPRE_HUTANHANI_BUNBO As String = "【作業時】の載荷電力線風圧の負担範囲(分母)"
    Public Const J03_SHROPE_HOGOROPE_WINDPREHUTAN_BUNSHI As String = "全垂直保護ロープ風圧(分子)"
    Public Const J03_SHROPE_HOGOROPE_WINDPREHUTAN_BUNBO As String = "全垂直保護ロープ風圧(分母)"

    ''' <summary>
    ''' These CALCINI labels name calculated values, each ending in its symbol, such as δ, f1, qs,
    ''' qk, sf and Dmax.
    ''' </summary>
    Public Const CALCINI_TANIDANMENSEKI_WEIGHT As String = "単位断面積当たり重量δ"
    Public Const CALCINI_TANIDANMENSEKI_TYOURYOKU As String = "単位断面積当たり張力f1"
    Public Const CALCINI_MSK_HUKAKEISUU As String = "最大荷重時負荷係数qs"
    Public Const CALCINI_SG_HUKAKEISUU As String = "作業状態負荷係数qk"
    Public Const CALCINI_SYUSAKUWIRE_ANZENRITSU As String = "主索ワイヤ安全率sf"
    Public Const CALCINI_MAXKAJYUUJI_CHIDO As String = "最大荷重時弛度(Dmax)"
    Public Const CALCINI_VERHOGOROPE_KANSANKEI As String = "垂直保護ロープ換算径"
    Public Const CALCINI_HUZOKUAVR_TANIWEIGHT As String = "付属品平均単位長重量"


    ''' <summary>
    ''' The members take the default values 0, 1 and 2 in declaration order.
    ''' </summary>
    Public Enum KentouTypeList
        KTYPE_TSURITOP
        KTYPE_TSURIBOTTOM
        KTYPE_HAMMOCK
    End Enum

    ''' <summary>
    ''' Declared Shared ReadOnly rather than Const because Color is a structure, which Visual Basic
    ''' does not allow as a Const.
    ''' </summary>
    Public Shared ReadOnly readOnlyColor As Color = Color.FromArgb(255, 251, 223)

    ''' <summary>
    ''' With only this private constructor, code outside the class cannot create a ClsCH.
    ''' </summary>
    Private Sub New()
    End Sub

End Class
