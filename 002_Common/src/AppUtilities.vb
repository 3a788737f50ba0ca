' Shared helpers for a Windows Forms application: a settings-backed main-form location, range
' checks on typed numbers, decimal rounding with an optional notice about cut digits, range
' searches over numeric collections, Japanese-era date text, Shift_JIS byte counts, form sizing
' and centring, and a batch of SQL statements run in one OLE DB transaction. The methods keep no
' mutable state; the only class-level members are the SendMessage import and its message constant.
' A few build on each other: the rounding methods call DecPointUC to decide whether to show their
' notice, NumberOf calls NumHalfConvert, and CenterPosition truncates with MyRoundDown.
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports Gslsn08

Namespace Global.Cls

Public Class ClsMy

    ''' <summary>
    ''' Declares user32 SendMessage with Integer wParam and lParam, which is enough for
    ''' EM_GETLINECOUNT because that message takes no arguments and returns its count as the Integer
    ''' result.
    ''' </summary>
    <DllImport("user32", CharSet:=CharSet.Auto, SetLastError:=True)> Private Shared Function _
    SendMessage(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, _
    ByVal lParam As Integer) As Integer
    End Function
    ''' <summary>
    ''' Message code sent by TextBoxRowCount; the edit control answers with its line count.
    ''' </summary>
    Private Const EM_GETLINECOUNT As Integer = &HBA

    ''' <summary>
    ''' The private constructor stops instantiation; every member is Shared and is reached through
    ''' the class name.
    ''' </summary>
    Private Sub New()
    End Sub

#Region "フォーム位置の設定/取得・フォーム位置勘定の計算処理"
    ''' <summary>
    ''' フォームの位置を取得・設定する関数
    ''' </summary>
    ''' <param name="defValue">デフォルト設定が取得される場合はTrue、デフォルト設定が取得されない場合はFalse</param>
    ''' <returns>デフォルト設定の座標、現在設定されている座標</returns>
    Public Shared Property FormMainLocation(Optional ByVal defValue As Boolean = False) As Point
        Get
            ' With defValue True the getter reads FormMainLocationDef from the default settings
            ' instance; otherwise it returns the current FormMainLocation setting, the one the
            ' setter writes.
            If defValue = True Then
                Dim LocDef As Point = Global.Common.My.MySettings.Default.FormMainLocationDef
                Return LocDef
            Else
                Dim LocOv As Point = Global.Common.My.Settings.FormMainLocation
                Return LocOv
            End If
        End Get
        Set(ByVal Value As Point)
            ' The setter always writes FormMainLocation and ignores defValue, so the default
            ' location cannot be changed through this property.
            Global.Common.My.Settings.FormMainLocation = Value
        End Set
    End Property

    ''' <summary>
    ''' 数値が範囲外の場合、コントロールのテキストを消し、範囲のメッセージを表示する関数
    ''' </summary>
    ''' <param name="textBox">テキストを読むコントロール。TextBoxクラスに限る。</param>
    ''' <param name="scpStart">範囲の開始値</param>
    ''' <param name="scpEnd">範囲の終端値</param>
    ''' <param name="del">テキストボックスの中身を消すかどうか。デフォルトは消さない</param>
    ''' <param name="int">テキストの中身を整数(Integer)としてチェックするかどうか。</param>
    ''' <returns>数値が範囲内ならばTrue、範囲外ならばMessageBoxが閉じられた後、Falseを返す</returns>
    Public Shared Function CheckValueScope(ByRef textBox As TextBox, _
                                           ByVal scpStart As String, ByVal scpEnd As String, _
                                           Optional ByVal del As Boolean = False, _
                                           Optional ByVal int As Boolean = False) As Boolean
        ' An empty box counts as within range, so a blank field passes; a caller that needs a
        ' value must test for empty itself.
        If textBox.Text = "" Then Return True
        If int Then
            Dim E1 As Integer
            Dim E2 As Integer
            ' E2 holds the lower bound and E1 the upper. If either bound string is not an integer
            ' the method returns False with no message, so to the caller a bad bound looks the
            ' same as rejected input.
            If Not Integer.TryParse(scpStart, E2) Then Return False
            If Not Integer.TryParse(scpEnd, E1) Then Return False
            ' Text that is not an integer is refused as out of range. Both bounds are inclusive.
            Dim Main As Integer
            ' Example with scpStart "1" and scpEnd "10": "10" passes, while "11", "0" and "1.5"
            ' each show the range message and return False.
            If Not Integer.TryParse(textBox.Text, Main) OrElse E2 > Main OrElse Main > E1 Then
                Dim msg As String = "入力値が範囲外です。範囲:" _
                                    & scpStart.ToString & "～" & scpEnd
                Win.Forms.MessageBoxCust.Show(msg, _
                "入力値の規定オーバー", MessageBoxButtons.OK, _
                MessageBoxIcon.Information)
                ' Clearing comes before focusing. With del False the rejected text stays and is
                ' selected whole, ready to be typed over.
                If del = True Then textBox.Clear()
                With textBox
                    .Select()
                    .SelectAll()
                End With
                Return False
            End If
        ElseIf int = False Then
            Dim E1 As Decimal
            Dim E2 As Decimal
            If Not Decimal.TryParse(scpStart, E2) Then Return False
            If Not Decimal.TryParse(scpEnd, E1) Then Return False
            ' Text that is not a number in the current culture is refused as out of range.
            Dim Main As Decimal
            ' Example with bounds "0" and "99.5": text "99.5" passes and "99.51" fails, and the
            ' message shows the bounds with two decimals as 0.00～99.50.
            If Not Decimal.TryParse(textBox.Text, Main) OrElse E2 > Main OrElse Main > E1 Then
                Dim msg As String = "入力値が範囲外です。範囲:" _
                                    & E2.ToString("0.00") & "～" _
                                    & E1.ToString("0.00")
                Win.Forms.MessageBoxCust.Show(msg, _
                "入力値の規定オーバー", MessageBoxButtons.OK, _
                MessageBoxIcon.Information)
                If del = True Then textBox.Clear()
                With textBox
                    .Select()
                    .SelectAll()
                End With
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' This overload checks a value that is not tied to a control, so nothing is cleared or
    ''' focused. Unlike the TextBox overload, it reports non-numeric input with its own error
    ''' message before it looks at the bounds.
    ''' </summary>
    Public Shared Function CheckValueScope(ByRef str As String, _
                                           ByVal scpStart As String, ByVal scpEnd As String, _
                                           Optional ByVal int As Boolean = False) As Boolean
        ' Empty input is accepted here too.
        If str = "" Then Return True
        If int Then
            Dim Main As Integer
            Dim E1 As Integer
            Dim E2 As Integer
            If Not Integer.TryParse(str, Main) Then
                Win.Forms.MessageBoxCust.Show("正の整数のみ入力してください。", _
                    "値が正の整数ではありません。", _
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            ' The bounds are parsed only after the value has passed. A bound that does not parse
            ' returns False without a message.
            If Not Integer.TryParse(scpStart, E2) Then Return False
            If Not Integer.TryParse(scpEnd, E1) Then Return False
            ' Parsing str again cannot throw, because TryParse above accepted the same text with
            ' the same default style. The bounds are inclusive: with "1" and "10", 10 passes and
            ' 11 fails.
            If E2 > Integer.Parse(str) OrElse Integer.Parse(str) > E1 Then
                Dim msg As String = "入力値が範囲外です。範囲:" _
                                    & scpStart & "～" & scpEnd
                Win.Forms.MessageBoxCust.Show(msg, _
                "入力値の規定オーバー", MessageBoxButtons.OK, _
                MessageBoxIcon.Information)
                Return False
            End If
        ElseIf int = False Then
            Dim Main As Decimal
            Dim E1 As Decimal
            Dim E2 As Decimal
            If Not Decimal.TryParse(str, Main) Then
                Win.Forms.MessageBoxCust.Show("数値のみ入力してください。", _
                    "値が数値ではありません。", _
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            If Not Decimal.TryParse(scpStart, E2) Then Return False
            If Not Decimal.TryParse(scpEnd, E1) Then Return False
            ' The same inclusive test as the integer branch, done on Decimal values.
            If E2 > Decimal.Parse(str) OrElse Decimal.Parse(str) > E1 Then
                Dim msg As String = "入力値が範囲外です。範囲:" _
                                    & String.Format(scpStart, "0.00") & "～" _
                                    & String.Format(scpEnd, "0.00")
                Win.Forms.MessageBoxCust.Show(msg, _
                "入力値の規定オーバー", MessageBoxButtons.OK, _
                MessageBoxIcon.Information)
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' 引数配列の最大値を返す関数
    ''' </summary>
    ''' <param name="value">最大値を求める数値配列</param>
    ''' <param name="scopeEnd">最大値を求める範囲の最大値</param>
    ''' <param name="scopeStart">最大値を求める際に省かれる数値の範囲の最大値</param>
    ''' <param name="bln">最大値検索範囲を絞る場合True、絞らない場合False</param>
    ''' <returns>数値配列の中からscopeStartを除く最大値を返す</returns>
    Public Shared Function ScopeMaxValue(ByVal value() As Decimal, ByVal scopeEnd As Decimal, _
                                   Optional ByVal scopeStart As Decimal = 0, _
                                   Optional ByVal bln As Boolean = True) As Decimal
        ' With bln True the search keeps the largest element v with scopeStart <= v < scopeEnd, so
        ' the lower bound is inclusive and the upper exclusive. It returns 0 when no element
        ' qualifies, which includes an empty array. Example: {1, 5, 9, 12} with scopeEnd 10 gives
        ' 9.
        Dim srlMax As Integer = value.GetLength(0) '配列の要素数
        If bln = True Then
            Dim R As Integer
            Dim MaxDec As Decimal
            For R = 0 To (srlMax - 1)
                If scopeStart <= value(R) AndAlso scopeEnd > value(R) Then
                    ' A running maximum of 0 counts as not yet set, so the first qualifying
                    ' element replaces it whatever its sign. This is why in-range negative values
                    ' can still be returned.
                    If MaxDec = 0 Then
                        MaxDec = value(R)
                    ElseIf MaxDec < value(R) Then
                        MaxDec = value(R)
                    End If
                End If
            Next
            Return MaxDec

        ElseIf bln = False Then
            Dim R As Integer
            Dim MinDec As Decimal
            Dim Found As Boolean = False
            For R = 0 To (srlMax - 1)
                If scopeEnd <= value(R) Then
                    If Not Found Then
                        MinDec = value(R)
                        Found = True
                    ElseIf MinDec > value(R) Then
                        MinDec = value(R)
                    End If
                End If
            Next
            Return MinDec
        End If
    End Function

    Public Shared Function ScopeMaxValue(ByVal value As ArrayList, ByVal scopeEnd As Decimal, _
                                   Optional ByVal scopeStart As Decimal = 0, _
                                   Optional ByVal bln As Boolean = True) As Decimal
        ' The same two searches, but each element becomes a Decimal through ToString and
        ' Decimal.Parse. An element whose text is not a number in the current culture throws
        ' FormatException instead of being skipped.
        Dim srlMax As Integer = value.Count '配列の要素数
        If bln = True Then
            Dim R As Integer
            Dim MaxDec As Decimal
            For R = 0 To (srlMax - 1)
                If scopeStart <= Decimal.Parse(value(R).ToString) AndAlso _
                scopeEnd > Decimal.Parse(value(R).ToString) Then
                    If MaxDec = 0 Then
                        MaxDec = Decimal.Parse(value(R).ToString)
                    ElseIf MaxDec < Decimal.Parse(value(R).ToString) Then
                        MaxDec = Decimal.Parse(value(R).ToString)
                    End If
                End If
            Next
            Return MaxDec

        ElseIf bln = False Then
            Dim R As Integer
            Dim MinDec As Decimal
            Dim Found As Boolean = False
            For R = 0 To (srlMax - 1)
                If scopeEnd <= Decimal.Parse(value(R).ToString) Then
                    If Not Found Then
                        MinDec = Decimal.Parse(value(R).ToString)
                        Found = True
                    ElseIf MinDec > Decimal.Parse(value(R).ToString) Then
                        MinDec = Decimal.Parse(value(R).ToString)
                    End If
                End If
            Next
            Return MinDec
        End If
    End Function

    Public Shared Function ScopeMaxValue(ByVal column As DataColumn, ByVal scopeEnd As Decimal, _
                                   Optional ByVal scopeStart As Decimal = 0, _
                                   Optional ByVal bln As Boolean = True) As Decimal
        ' The column's values are first copied, row by row through the owning table, into a
        ' Decimal array. srlMax is the last index, so an empty table gives an array with no
        ' elements and a result of 0.
        Dim srlMax As Integer = column.Table.Rows.Count - 1 '配列の最大インデックス
        Dim ScopeArray(srlMax) As Decimal
        Dim R As Integer
        For R = 0 To srlMax
            ' Cells that do not parse, including DBNull whose text is empty, are stored as 0 and
            ' take part in both searches as that value.
            If Decimal.TryParse(column.Table.Rows(R).Item(column.ColumnName).ToString, _
                ScopeArray(R)) Then
            Else
                ScopeArray(R) = 0
            End If
        Next
        ' From here the logic matches the array overload, run over the copied values.
        If bln = True Then
            Dim MaxDec As Decimal
            For R = 0 To srlMax
                If scopeStart <= ScopeArray(R) AndAlso _
                scopeEnd > ScopeArray(R) Then
                    If MaxDec = 0 Then
                        MaxDec = ScopeArray(R)
                    ElseIf MaxDec < ScopeArray(R) Then
                        MaxDec = ScopeArray(R)
                    End If
                End If
            Next
            Return MaxDec

        ElseIf bln = False Then
            Dim MinDec As Decimal
            Dim Found As Boolean = False
            For R = 0 To srlMax
                If scopeEnd <= ScopeArray(R) Then
                    If Not Found Then
                        MinDec = ScopeArray(R)
                        Found = True
                    ElseIf MinDec > ScopeArray(R) Then
                        MinDec = ScopeArray(R)
                    End If
                End If
            Next
            Return MinDec
        End If
    End Function

#End Region

#Region "演算関連関数"

#Region "判定を行う関数"
    ''' <summary>
    ''' 引数の条件が一致した場合にTrueStr,不一致の場合にFalseStrを返す
    ''' </summary>
    ''' <param name="jyouken">引数に内包される条件。条件に一致する場合はTrue</param>
    ''' <param name="TrueStr">条件が一致する場合に返される文字列</param>
    ''' <param name="FalseStr">条件が一致しない場合に返される文字列</param>
    Public Shared Function MyIIF(ByVal jyouken As Boolean, ByVal TrueStr As String, ByVal FalseStr As String) As String
        ' A typed form of the language's IIf, so the result needs no cast from Object. Both
        ' arguments are still evaluated by the caller before the call.
        If jyouken = True Then
            Return TrueStr
        Else
            Return FalseStr
        End If
    End Function

    ''' <summary>
    ''' 引数の条件が一致した場合にTrueInt,不一致の場合にFalseIntを返す
    ''' </summary>
    ''' <param name="jyouken">引数に内包される条件。条件に一致する場合はTrue</param>
    ''' <param name="TrueInt">条件が一致する場合に返される整数</param>
    ''' <param name="FalseInt">条件が一致しない場合に返される数値</param>
    Public Shared Function MyIIF(ByVal jyouken As Boolean, ByVal TrueInt As Integer, ByVal FalseInt As Integer) As Integer
        ' The Integer version of the same choice.
        If jyouken = True Then
            Return TrueInt
        Else
            Return FalseInt
        End If
    End Function
#End Region

#Region "切り上げ関数"
    ''' <summary>
    ''' 切り上げを行う関数
    ''' </summary>
    ''' <param name="Value">処理対象の値</param>
    ''' <param name="DecPoint">少数値のカットされる桁</param>
    ''' <param name="bln">カットされた値が存在する際、Msgboxが表示されるかどうか</param>
    ''' <param name="msg">MsgBOXのメッセージの1行目に表示する文字列</param>
    Public Shared Function MyRoundUp(ByVal Value As Decimal, ByVal DecPoint As Integer, _
                                     Optional ByVal bln As Boolean = False, _
                                     Optional ByVal msg As String = "") As Decimal
        Dim Main As Decimal = 0
        ' sYose is 10 raised to DecPoint, the factor that moves the kept digits to the left of the
        ' point; DecPoint 2 gives 100. The ^ operator works in Double, and the result is converted
        ' to Decimal.
        Dim sYose As Decimal = 10 ^ DecPoint
        Dim D1 As Decimal

        ' Positive values go up with Ceiling, and zero or negative values go down with Floor, so
        ' rounding is away from zero. Example with DecPoint 2: 1.231 becomes 123.1, Ceiling gives
        ' 124, result 1.24; -1.231 becomes -123.1, Floor gives -124, result -1.24.
        If Value > 0 Then
            D1 = Math.Ceiling(Value * sYose)
            Main = D1 / sYose
        Else
            D1 = Math.Floor(Value * sYose)
            Main = D1 / sYose
        End If
        If bln = True Then
            ' The notice appears only when DecPointUC counts more decimal digits than DecPoint
            ' keeps. The returned value is the same whether or not the notice is shown.
            If DecPointUC(Value) > DecPoint Then
                ' A non-empty msg from the caller becomes the first line of the notice, and the
                ' digit position DecPoint + 1 follows on the next line.
                If msg <> "" Then
                    msg &= System.Environment.NewLine
                End If
                Win.Forms.MessageBoxCust.Show(msg _
                & "小数点【" & "第" & DecPoint + 1 & "位】" _
                & "で切り上げられます。", _
                      "入力値の切り上げ", MessageBoxButtons.OK, _
                      MessageBoxIcon.Asterisk)
            End If
        End If
        Return Main
    End Function
#End Region

#Region "切り捨て関数"
    ''' <summary>
    ''' 切り捨てを行う関数
    ''' </summary>
    ''' <param name="value">処理対象の値</param>
    ''' <param name="DecPoint">少数値のカットされる桁</param>
    ''' <param name="bln">カットされた値が存在する際、Msgboxが表示されるかどうか</param>
    ''' <param name="msg">MsgBOXのメッセージの1行目に表示する文字列</param>
    Public Shared Function MyRoundDown(ByVal value As Decimal, ByVal DecPoint As Integer, _
                                     Optional ByVal bln As Boolean = False, _
                                     Optional ByVal msg As String = "") As Decimal
        Dim Main As Decimal = 0
        Dim sYose As Decimal = 10 ^ DecPoint
        Dim D2 As Decimal

        ' Positive values use Floor and others use Ceiling, so digits are dropped toward zero.
        ' Example with DecPoint 2: 1.239 becomes 123.9, then 123, result 1.23; -1.239 becomes
        ' -123.9, Ceiling gives -123, result -1.23.
        If value > 0 Then
            D2 = Math.Floor(value * sYose)
            Main = D2 / sYose
        Else
            D2 = Math.Ceiling(value * sYose)
            Main = D2 / sYose
        End If
        If bln = True Then
            If DecPointUC(value) > DecPoint Then
                If msg <> "" Then
                    msg &= System.Environment.NewLine
                End If
                Win.Forms.MessageBoxCust.Show(msg & "小数点【" & "第" & DecPoint + 1 & "位】以下は切り捨てられます。", _
                 "入力値の切り捨て", MessageBoxButtons.OK, _
                 MessageBoxIcon.Asterisk)
            End If
        End If
        Return Main
    End Function
#End Region

#Region "四捨五入関数"
    ''' <summary>
    ''' 四捨五入を行う関数(0.5は切り上げ)
    ''' </summary>
    ''' <param name="value">処理対象の値</param>
    ''' <param name="DecPoint">少数値のカットされる桁</param>
    ''' <param name="bln">カットされた値が存在する際、Msgboxが表示されるかどうか</param>
    ''' <param name="msg">MsgBOXのメッセージの1行目に表示する文字列</param>
    Public Shared Function MyRound(ByVal value As Decimal, ByVal DecPoint As Integer, _
                                   Optional ByVal bln As Boolean = False, _
                                   Optional ByVal msg As String = "") As Decimal
        Dim Main As Decimal = 0
        Dim sYose As Decimal = 10 ^ DecPoint
        Dim D3 As Decimal

        ' Adding 0.5 before Floor for positive values, and subtracting 0.5 before Ceiling
        ' otherwise, sends halves away from zero. Example with DecPoint 2: 2.345 gives 234.5 + 0.5
        ' = 235, result 2.35; -2.345 gives -235, result -2.35; 2.344 gives 234.9, Floor 234,
        ' result 2.34.
        If value > 0 Then
            D3 = Math.Floor((value * sYose) + 0.5D)
            Main = D3 / sYose
        Else
            D3 = Math.Ceiling((value * sYose) - 0.5D)
            Main = D3 / sYose
        End If
        If bln = True Then
            ' Same notice rule as MyRoundUp.
            If DecPointUC(value) > DecPoint Then
                If msg <> "" Then
                    msg &= System.Environment.NewLine
                End If
                Win.Forms.MessageBoxCust.Show(msg & "小数点【" & "第" & DecPoint + 1 & "位】" _
                       & "で四捨五入されます。", _
                      "入力値の四捨五入", MessageBoxButtons.OK, _
                      MessageBoxIcon.Asterisk)
            End If
        End If
        Return Main
    End Function
#End Region

#Region "少数部分の長さを返す関数"
    ''' <summary>
    ''' 少数部分の長さを返す関数(Undercut)
    ''' </summary>
    ''' <param name="value">少数値を含む値</param>
    Public Shared Function DecPointUC(ByVal value As Decimal) As Integer
        ' Subtracting the floor leaves a fraction in the range [0, 1). For 3.25 it is 0.25; for
        ' -3.25 it is 0.75, because the floor is -4.
        Dim Digit As Integer = Math.Floor(value)
        Dim Shousuu As Decimal = value - Digit
        If Shousuu = 0 Then
            Return 0
        Else
            ' The digit count is the length of the fraction's text minus two, for the leading "0"
            ' and the separator: 0.25 gives 4 - 2 = 2. Trailing zeros kept in the Decimal's scale
            ' are counted, so 1.50D gives 2.
            Return Shousuu.ToString.Length - 2
        End If
    End Function
#End Region

#End Region

#Region "ユーティリティ関数"

#Region "全角数字を半角数字に変換する関数"
    ''' <summary>
    ''' Maps each full-width digit to its ASCII digit and leaves every other character unchanged, so
    ''' "１２.5" becomes "12.5".
    ''' </summary>
    Public Shared Function NumHalfConvert(ByVal str As String) As String
        Return str.Replace("０", "0").Replace("１", "1").Replace("２", "2").Replace("３", "3").Replace("４", "4").Replace("４", "4").Replace("５", "5").Replace("６", "6").Replace("７", "7").Replace("８", "8").Replace("９", "9")
    End Function
#End Region


#Region "strが数値に変換できるかどうかを返す関数"
    ''' <summary>数値として存在するか？</summary>
    ''' <param name="value">文字列</param>
    ''' <param name="bln">全角文字が含まれるか</param>
    ''' <returns>value(格納した文字列)が数値として存在する時Trueを返す</returns>
    Public Shared Function NumberOf(ByVal value As String, Optional ByVal bln As Boolean = False) As Boolean
        Dim Var As Decimal
        ' With bln True, full-width digits are converted first, so "１２３" is accepted. The parse
        ' uses the current culture, and the parsed value is discarded.
        If bln = True Then
            Return Decimal.TryParse(NumHalfConvert(value), Var)
        ElseIf bln = False Then
            Return Decimal.TryParse(value, Var)
        End If
    End Function
#End Region

#Region "現在の日付を和暦で返す関数"
    ''' <summary>
    ''' 現在の日付を和暦で返す
    ''' </summary>
    ''' <returns>○○年○月○日</returns>
    Public Shared Function DateTimeJpn() As String
        ' A ja-JP culture whose calendar is switched to JapaneseCalendar makes "gg" print the era
        ' name and "yy" the year within that era instead of the Gregorian year. M and d print the
        ' month and day without leading zeros.
        Dim Jpn As New System.Globalization.CultureInfo("ja-JP", True)
        Jpn.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar
        Return Date.Now.ToString("ggyy年M月d日", Jpn)
    End Function

    ''' <summary>
    ''' 指定された日付をJpn形式で返す
    ''' </summary>
    ''' <returns>○○年○月○日</returns>
    Public Shared Function DateTimeJpn(ByVal dateTime As Date) As String
        ' Same format as the parameterless overload, applied to the given date. A new culture
        ' object is built on each call, so setting its calendar affects no other culture instance.
        Dim Jpn As New System.Globalization.CultureInfo("ja-JP", True)
        Dim Main As String
        Jpn.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar
        With dateTime
            Main = .ToString("ggyy年M月d日", Jpn)
        End With
        Return Main
    End Function
#End Region

#Region "入力された文字列の行数を返す関数"
    ''' <summary>
    ''' 入力された文字列の行数を返す関数
    ''' </summary>
    ''' <param name="handle">行数を返すテキストボックスのハンドル</param>
    ''' <returns>行数を返す</returns>
    Public Shared Function TextBoxRowCount(ByVal handle As IntPtr) As Integer
        ' Sends EM_GETLINECOUNT to the window behind handle and returns the control's answer. The
        ' count follows the lines as the control lays them out, so wrapped text adds lines. handle
        ' must belong to an edit control such as a TextBox.
        Return SendMessage(handle, EM_GETLINECOUNT, 0, 0)
    End Function
#End Region

#Region "文字列のByte数を返す関数"
    Public Shared Function StringByteReturn(ByVal str As String) As Integer
        ' Counts bytes as Shift_JIS encodes them: an ASCII character counts 1 and a full-width
        ' character 2, so "aあ" gives 3.
        Return System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(str)
    End Function
#End Region

#Region "MaxByteに対し、増えた要素があった場合の増分量を返す関数"
    ''' <summary>
    ''' 汎用関数  Byte調整
    ''' </summary>
    ''' <param name="MaxByte">Byte数</param>
    ''' <param name="NowByte">Byte数</param>
    ''' <returns>差分のByte数を半分にしたもの</returns>
    Public Shared Function OverByteCount(ByVal MaxByte As Integer, ByVal NowByte As Integer) As Single
        ' Returns half the amount by which NowByte exceeds MaxByte, or 0 when it does not exceed
        ' it. The division is floating point, so MaxByte 10 and NowByte 15 give 2.5.
        If MaxByte < NowByte Then
            Return (NowByte - MaxByte) / 2
        Else
            Return 0
        End If
    End Function
#End Region

#Region "データグリッドビューのRowをデータロウに変換する関数"
    ''' <summary>
    ''' データグリッドビュー内のDataBoundItemプロパティをDataRowViewクラスとしてDataRow型に変換する
    ''' </summary>
    ''' <returns>データグリッドビューのRowを行に変換する</returns>
    Public Shared Function ConversionFromDgrToDr(ByVal dgvRow As DataGridViewRow) As DataRow
        With dgvRow
            ' The row must be bound through a DataRowView, as when the grid's data source is a
            ' DataTable or DataView. The returned DataRow is the table's own row, so changes to it
            ' reach the bound table.
            Dim drv As DataRowView = CType(.DataBoundItem, DataRowView)
            Return drv.Row
        End With
    End Function
#End Region

#Region "データテーブルの行数をRowStateに応じて返す"

    Public Shared Function DRowState(ByVal dt As DataTable) As Integer()
        ' Main(3) declares four counters: index 0 counts Added, 1 Modified, 2 Deleted and 3
        ' Unchanged rows. Detached rows match none of the tests and are not counted.
        Dim Main(3) As Integer
        For Each dr As DataRow In dt.Rows
            ' EndEdit first commits any pending edit, so each row is counted by its committed
            ' state; this changes the caller's table. Example: one new row plus one edited
            ' existing row give {1, 1, 0, 0}.
            dr.EndEdit()
            If dr.RowState = DataRowState.Added Then
                Main(0) += 1
            ElseIf dr.RowState = DataRowState.Modified Then
                Main(1) += 1
            ElseIf dr.RowState = DataRowState.Deleted Then
                Main(2) += 1
            ElseIf dr.RowState = DataRowState.Unchanged Then
                Main(3) += 1
            End If
        Next
        Return Main
    End Function

#End Region

#End Region

    ''' <summary>
    ''' データベースにコミットする関数
    ''' </summary>
    ''' <param name="cnString">接続文字列</param>
    ''' <param name="sqlArray">SQL文を格納したArrayList</param>
    ''' <param name="msg">更新結果を表示するかどうか</param>
    ''' <returns>コミットが成功した時はTrue、失敗した時はFalseを返す</returns>
    Public Shared Function DataUpdate(cnString As String, sqlArray As ArrayList, Optional msg As Boolean = True) As Boolean
        ' Runs every non-empty statement in sqlArray, in list order, inside one OLE DB
        ' transaction, so either all of them take effect or, on a failure, none do.
        Dim cn As New OleDbConnection
        cn.ConnectionString = cnString
        Dim oCmd As New OleDbCommand
        Dim trans As OleDbTransaction
        Try
            ' Opening the connection and starting the transaction are guarded together. If either
            ' throws, a connection error is reported, the objects created so far are released, and
            ' False is returned before any statement runs.
            cn.Open()
            trans = cn.BeginTransaction()
        Catch e As Exception
            Win.Forms.MessageBoxCust.Show("接続に失敗しました。", "接続エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
            cn.Dispose()
            oCmd.Dispose()
            Return False
        End Try
        oCmd.Connection = cn
        oCmd.Transaction = trans
        Try
            Dim sql As String
            ' Each element is converted to String, so the list must hold strings. Empty strings
            ' are skipped, and every statement reuses the single command bound to the transaction.
            For Each sql In sqlArray
                If sql <> "" Then
                    oCmd.CommandText = sql
                    oCmd.ExecuteNonQuery()
                End If
            Next
            oCmd.Transaction.Commit()
        Catch e As Exception
            ' An exception from any statement or from the commit rolls back the whole batch and
            ' reports the exception text. Return False still runs the Finally block, so the
            ' connection is closed in every outcome after opening.
            oCmd.Transaction.Rollback()
            Win.Forms.MessageBoxCust.Show("更新処理に失敗しました。ロールバックが実行されます。" & Environment.NewLine & Environment.NewLine & e.Message, "更新失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            cn.Close()
            cn.Dispose()
            oCmd.Dispose()
            trans.Dispose()
        End Try
        ' The success notice comes after the connection is closed, and only when msg is True. The
        ' return value alone tells the caller whether the commit went through.
        If msg = True Then
            Win.Forms.MessageBoxCust.Show("更新が完了しました。", "更新成功", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return True
    End Function

    ''' <summary>
    ''' フォームを画面中央園寺に移動させる関数
    ''' </summary>
    ''' <param name="frm">移動させたいフォーム</param>
    Public Shared Sub CenterPosition(ByVal frm As Form)
        ' Positions are computed within the primary screen's working area, whichever screen
        ' currently shows the form.
        Dim ScreenWidth As Integer = Screen.PrimaryScreen.WorkingArea.Width
        Dim ScreenHeight As Integer = Screen.PrimaryScreen.WorkingArea.Height
        Dim ScreenX As Integer = Screen.PrimaryScreen.WorkingArea.X
        Dim ScreenY As Integer = Screen.PrimaryScreen.WorkingArea.Y
        Dim ParentX As Integer
        Dim ParentY As Integer
        ' On each axis the form is centred inside the working area when it fits, and is placed at
        ' the area's left or top edge when it does not. The inner branches on ScreenX and ScreenY
        ' all come to adding the area's origin, since adding 0 changes nothing.
        If ScreenWidth >= frm.Width AndAlso ScreenHeight >= frm.Height Then 'メニュー欄込みフォームが画面より小さくなった場合
            If ScreenX = 0 AndAlso ScreenY <> 0 Then
                ' Example: an area 1920 wide at X 0 and a form 801 wide give (1920 - 801) / 2 =
                ' 559.5, which MyRoundDown truncates to 559.
                ParentX = MyRoundDown(((ScreenWidth - frm.Width) / 2), 0)
                ParentY = MyRoundDown(((ScreenHeight - frm.Height) / 2), 0) + ScreenY
            ElseIf ScreenX <> 0 AndAlso ScreenY = 0 Then
                ParentX = MyRoundDown(((ScreenWidth - frm.Width) / 2), 0) + ScreenX
                ParentY = MyRoundDown(((ScreenHeight - frm.Height) / 2), 0)
            ElseIf ScreenX <> 0 AndAlso ScreenY <> 0 Then
                ParentX = MyRoundDown(((ScreenWidth - frm.Width) / 2), 0) + ScreenX
                ParentY = MyRoundDown(((ScreenHeight - frm.Height) / 2), 0) + ScreenY
            Else
                ParentX = MyRoundDown(((ScreenWidth - frm.Width) / 2), 0)
                ParentY = MyRoundDown(((ScreenHeight - frm.Height) / 2), 0)
            End If
        ElseIf ScreenWidth >= frm.Width AndAlso ScreenHeight < frm.Height Then 'メニュー欄込みフォームの高さが画面より大きくなった場合
            If ScreenX = 0 AndAlso ScreenY <> 0 Then
                ParentX = MyRoundDown(((ScreenWidth - frm.Width) / 2), 0)
                ParentY = ScreenY
            ElseIf ScreenX <> 0 AndAlso ScreenY = 0 Then
                ParentX = MyRoundDown(((ScreenWidth - frm.Width) / 2), 0) + ScreenX
                ParentY = ScreenY
            ElseIf ScreenX <> 0 AndAlso ScreenY <> 0 Then
                ParentX = MyRoundDown(((ScreenWidth - frm.Width) / 2), 0) + ScreenX
                ParentY = ScreenY
            Else
                ParentX = MyRoundDown(((ScreenWidth - frm.Width) / 2), 0)
                ParentY = 0
            End If
        ElseIf ScreenWidth < frm.Width AndAlso ScreenHeight >= frm.Height Then 'メニュー欄込みフォームの幅が画面より大きくなった場合
            If ScreenX = 0 AndAlso ScreenY <> 0 Then
                ParentX = 0
                ParentY = MyRoundDown(((ScreenHeight - frm.Height) / 2), 0) + ScreenY
            ElseIf ScreenX <> 0 AndAlso ScreenY = 0 Then
                ParentX = ScreenX
                ParentY = MyRoundDown(((ScreenHeight - frm.Height) / 2), 0)
            ElseIf ScreenX <> 0 AndAlso ScreenY <> 0 Then
                ParentX = ScreenX
                ParentY = MyRoundDown(((ScreenHeight - frm.Height) / 2), 0) + ScreenY
            Else
                ParentX = 0
                ParentY = MyRoundDown(((ScreenHeight - frm.Height) / 2), 0)
            End If
        Else 'フォームの幅と高さともが画面より大きくなった場合
            If ScreenX = 0 AndAlso ScreenY <> 0 Then
                ParentX = 0
                ParentY = ScreenY
            ElseIf ScreenX <> 0 AndAlso ScreenY = 0 Then
                ParentX = ScreenX
                ParentY = 0
            ElseIf ScreenX <> 0 AndAlso ScreenY <> 0 Then
                ParentX = ScreenX
                ParentY = ScreenY
            Else
                ParentX = 0
                ParentY = 0
            End If
        End If
        ' Only Location is set and the size is left as it is, so a form larger than the area still
        ' reaches past its right or bottom edge.
        frm.Location = New Point(ParentX, ParentY)
    End Sub

#Region "フォームの サイズ変更をする関数"

    ''' <summary>
    ''' フォームのサイズを変更する関数
    ''' </summary>
    ''' <param name="frm">サイズを変更するフォーム</param>
    ''' <param name="primary">プライマリースクリーンの幅を計算の基盤にする時True、フォームが属するスクリーンの幅を基盤にする時False</param>
    ''' <param name="maxHeight">フォームの最大の高さ</param>
    ''' <param name="maxWidth">フォームの最大の幅</param>
    ''' <param name="MarginTopBottom">マージン幅高さ共通</param>
    ''' <param name="MarginLeftRight">マージン幅幅共通</param>
    Public Shared Sub ChangeFormSize(ByRef frm As Form, _
                                     ByVal primary As Boolean, _
                                     ByVal maxHeight As Integer, _
                                     ByVal maxWidth As Integer, _
                                     Optional ByVal MarginTopBottom As Integer = 0, _
                                     Optional ByVal MarginLeftRight As Integer = 0)
        Dim Height As Integer
        Dim Width As Integer
        Dim screenHeight As Integer
        Dim screenWidth As Integer
        ' primary chooses between the primary screen's working area and the working area of the
        ' screen that Screen.FromControl picks for the form.
        If primary = True Then
            screenWidth = Screen.PrimaryScreen.WorkingArea.Width
            screenHeight = Screen.PrimaryScreen.WorkingArea.Height
        Else
            screenWidth = Screen.FromControl(frm).WorkingArea.Width
            screenHeight = Screen.FromControl(frm).WorkingArea.Height
        End If
        ' Each dimension takes its maximum when that fits within the working area less the margin,
        ' and the area less the margin otherwise. The margin is subtracted once in total, not once
        ' per side. Example: maxHeight 900, screen height 1040 and MarginTopBottom 200 give a
        ' limit of 840, so Height is 840.
        If maxHeight <= screenHeight - MarginTopBottom Then
            Height = maxHeight
        Else
            Height = screenHeight - MarginTopBottom
        End If
        If maxWidth <= screenWidth - MarginLeftRight Then
            Width = maxWidth
        Else
            Width = screenWidth - MarginLeftRight
        End If
        ' The size is always assigned, so a form smaller than its maximum grows to it.
        ' CenterPosition reads frm.Width and frm.Height, so it must run after this method to
        ' centre the new size.
        frm.Width = Width
        frm.Height = Height
    End Sub

#End Region

End Class

End Namespace
