' Gathers fixed values shared across the program: an Integer-backed enum with three KTYPE_
' members, a data folder and .mdb file names, unit-system labels, column names for the power-line
' and wire tables, and item labels for the J01, J02, J03 and initial-calculation groups. Every
' member is a Const, an Enum or a Shared ReadOnly field, so all are read through the class name,
' and the private constructor stops instances being made. The color is Shared ReadOnly rather than
' Const because a Color structure cannot be declared Const.
Option Strict Off
Option Explicit On

Imports System.IO.FileStream
Imports System.IO.PathTooLongException
''' <summary>
''' Nothing here changes at run time; it only supplies names and values to other code.
''' </summary>
Public Class ClsCH

    '' formで使われているが、moduleでは使われていないもの

#Region "定数"

    ''Enum define
    Public Enum KentouTypeList As Integer
        ''' <summary>
        ''' Only KTYPE_TSURITOP is given a value; the following members take the next integers, so
        ''' KTYPE_TSURIBOTTOM is 1 and KTYPE_HAMMOCK is 2. Reordering them would change any stored
        ''' or compared integer.
        ''' </summary>
        KTYPE_TSURITOP = 0  'KTYPE_TSURITOP
        KTYPE_TSURIBOTTOM   'KTYPE_TSURIBOTTOM
        KTYPE_HAMMOCK       'KTYPE_HAMMOCK
    End Enum

    'ClsCHメンバー(2015.06)
    Public Const TRIAL_PERIOD As Boolean = True
#End Region

#Region "メンバー変数"

    'Class変数定義
    'メンバー定数
    Public Const PLCDATA_DIR As String = "C:/PLCData/"

    'テキストファイル種別
    '--------------------
    Public Const WIRE_MDBNAME As String = "Wire.mdb"
    ''' <summary>
    ''' These hold file names with no folder part.
    ''' </summary>
    Public Const POWERLINE_MDBNAME As String = "PowerLine.mdb"

    '単位系種別
    '--------------------
    Public Const TANI_SI As String = "SI単位系 [ kN ]"
    ''' <summary>
    ''' Both unit labels mix full-width text, spaces and brackets, so any comparison against them
    ''' depends on the exact characters.
    ''' </summary>
    Public Const TANI_CGS As String = "CGS単位系 [ kgf ]"

    '電力線データベース項目名
    '--------------------------
    Public Const PL_DT_CN_KEY As String = "Key"
    ''' <summary>
    ''' Key, No, 種別 and 合成種別名 have the same text as the matching WIRE_DT_CN_ constants, so both
    ''' tables share these column names.
    ''' </summary>
    Public Const PL_DT_CN_NO As String = "No"
    Public Const PL_DT_CN_SYUBETSU As String = "種別"
    Public Const PL_DT_CN_SIZE As String = "サイズ"
    ''' <summary>
    ''' Elastic modulus, like tension below, has separate SI and CGS columns, one per unit system.
    ''' </summary>
    Public Const PL_DT_CN_DANSEIKEISUU_SI As String = "弾性係数_SI"
    Public Const PL_DT_CN_DANSEIKEISUU_CGS As String = "弾性係数_CGS"
    Public Const PL_DT_CN_SENBOUTYOUKEISUU As String = "線膨張係数"
    Public Const PL_DT_CN_GOUKEIDANMENSEKI As String = "合計断面積"
    Public Const PL_DT_CN_TYOKKEI As String = "直径"
    Public Const PL_DT_CN_JYUURYOU As String = "重量"
    Public Const PL_DT_CN_TYORYOKU_SI As String = "張力_SI"
    Public Const PL_DT_CN_TYORYOKU_CGS As String = "張力_CGS"
    Public Const PL_DT_CN_SYUBETSU_FULL As String = "合成種別名"

    'ワイヤデータベース項目名
    '---------------------------
    Public Const WIRE_DT_CN_KEY As String = "Key"
    Public Const WIRE_DT_CN_NO As String = "No"
    Public Const WIRE_DT_CN_SYUBETSU As String = "種別"
    Public Const WIRE_DT_CN_SENSYU As String = "線種"
    Public Const WIRE_DT_CN_KEI As String = "径"
    Public Const WIRE_DT_CN_SOSENKEI As String = "上層素線径"
    Public Const WIRE_DT_CN_CALCDANMENSEKI As String = "計算断面積"
    ''' <summary>
    ''' Breaking load follows the same SI/CGS column pairing.
    ''' </summary>
    Public Const WIRE_DT_CN_SETSUDANKAJYU_SI As String = "切断荷重_SI"
    Public Const WIRE_DT_CN_SETSUDANKAJYU_CGS As String = "切断荷重_CGS"
    Public Const WIRE_DT_CN_TANIJYUURYOU As String = "単位重量"
    Public Const WIRE_DT_CN_SYUBETSU_FULL As String = "合成種別名"

    'J01情報----------------------------------------
    Public Const J01_ROPE As String = "母線ロープ"

    ''' <summary>
    ''' These labels carry their scale in the text, ×10^3 for E in CGS and ×10^-6 for α.
    ''' </summary>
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

    'J02情報----------------------------------------
    '最大想定荷重時------------------------------------------------------------
    Public Const J02_MSK_MAX_SOUTEIKAJYU As String = "【最大想定荷重時】最大想定荷重(Tmax)"      '追加2019/11/07
    ''' <summary>
    ''' The 【最大想定荷重時】 prefix separates maximum-load items from the 【作業時】 items below, which use
    ''' parallel wording.
    ''' </summary>
    Public Const J02_MSK_SOUTEI_MINTEMP As String = "【最大想定荷重時】想定最低温度"
    Public Const J02_MSK_WIND As String = "【最大想定荷重時】の風速"
    Public Const J02_MSK_SAIKA_TANIWEIGHT As String = "【最大想定荷重時】の載荷電力線(ワイヤ)単位重量"
    Public Const J02_MSK_SAIKA_CHOKKEI As String = "【最大想定荷重時】の載荷電力線(ワイヤ)直径"
    '------------------------------------------------------------------------
    Public Const J02_SG_MINTEMP As String = "【作業時】の設定温度(最小)"          '追加2019/11/07
    Public Const J02_SG_MAXTEMP As String = "【作業時】の設定温度(最大)"          '追加2019/11/07
    Public Const J02_SG_STEPTEMP As String = "【作業時】の設定温度(STEP)"         '追加2019/11/07
    Public Const J02_SG_WIND As String = "【作業時】の風速"
    Public Const J02_SG_SAIKA_TANIWEIGHT As String = "【作業時】の載荷電力線(ワイヤ)の単位重量"
    Public Const J02_SG_SAIKA_CHOKKEI As String = "【作業時】の載荷電力線(ワイヤ)の直径"

    '(ACSR-OC135)のTMSパラメータ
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
    ''' <summary>
    ''' The total vertical protection rope wind pressure is likewise a numerator/denominator pair.
    ''' </summary>
    Public Const J03_SHROPE_HOGOROPE_WINDPREHUTAN_BUNSHI As String = "全垂直保護ロープ風圧(分子)"
    Public Const J03_SHROPE_HOGOROPE_WINDPREHUTAN_BUNBO As String = "全垂直保護ロープ風圧(分母)"

    '計算初期情報項目---------------------------------------------------
    Public Const CALCINI_TANIDANMENSEKI_WEIGHT As String = "単位断面積当たり重量δ"
    Public Const CALCINI_TANIDANMENSEKI_TYOURYOKU As String = "単位断面積当たり張力f1"
    Public Const CALCINI_MSK_HUKAKEISUU As String = "最大荷重時負荷係数qs"
    Public Const CALCINI_SG_HUKAKEISUU As String = "作業状態負荷係数qk"
    Public Const CALCINI_SYUSAKUWIRE_ANZENRITSU As String = "主索ワイヤ安全率sf"
    Public Const CALCINI_MAXKAJYUUJI_CHIDO As String = "最大荷重時弛度(Dmax)"
    Public Const CALCINI_VERHOGOROPE_KANSANKEI As String = "垂直保護ロープ換算径"             '追加 2014.01.29 (データロガーに格納する情報だけ計算情報に載っている)
    Public Const CALCINI_HUZOKUAVR_TANIWEIGHT As String = "付属品平均単位長重量"

    '色定数
    Public Shared ReadOnly readOnlyColor As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 251, 223)

#End Region

#Region "クラス内関数"

    ''' <summary>
    ''' Private and empty, so no code outside the class can create an instance; members are reached
    ''' as ClsCH.Name.
    ''' </summary>
    Private Sub New()
    End Sub

#End Region

End Class
