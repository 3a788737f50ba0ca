' Holds, as string constants, the guidance texts shown for input fields, options and menu choices,
' plus a few dialog captions and confirmation prompts. Each guidance text starts with a heading in
' double angle brackets, then one or two CR LF pairs and the body. Many texts end with an
' allowed-range line. That line either holds fixed numbers or the tokens $MIN$ and $MAX$, which
' nothing in this module replaces, so they show literally unless a caller substitutes them.
' ms_maxmin builds a range line from values at run time.
Imports NegaRaltania.Message
Module Message

    '共有変数定義
    Const MSG_SOCOPE As String = "  【入力可能範囲：$MIN$～$MAX$】"

    'メッセージ定義
    Public Const MS_FILESEL As String = "  <<ファイル名・索道名選択>>" & Chr(&HD) & Chr(&HA) _
    & "　使用したいファイルを選択します。"
    ''' <summary>
    ''' Unlike the guidance texts, this one has no heading and no leading spaces, so it reads as a
    ''' plain two-line message.
    ''' </summary>
    Public Const MS_UNINPUT As String = "未入力の項目が存在します。" & Chr(&HD) & Chr(&HA) _
        & " 入力項目を確認してください。"

    ''' <summary>
    ''' The doubled CR LF after the item name leaves a blank line before its description; the other
    ''' menu summaries below share this layout.
    ''' </summary>
    Public Const MS_WIREMENU As String = "  <<各項目の概要>>" & Chr(&HD) & Chr(&HA) _
      & "　ワイヤ及び隔離検討" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
      & "　各ワイヤの強度検討、障害物との離隔検討" & Chr(&HD) & Chr(&HA) _
      & "  を行います。"

    ''' <summary>
    ''' The post load summary says it works from the input and result data of the wire and clearance
    ''' check.
    ''' </summary>
    Public Const MS_SHITYUMENU As String = "  <<各項目の概要>>" & Chr(&HD) & Chr(&HA) _
      & "　支柱の荷重計算" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
      & "  「ワイヤ及び離隔検討」の入力・結果データを" & Chr(&HD) & Chr(&HA) _
      & "  もとに、支柱にかかる垂直荷重、水平縦荷重、" & Chr(&HD) & Chr(&HA) _
      & "  水平横荷重の計算を行います。"

    Public Const MS_KISAKUMENU As String = "  <<各項目の概要>>" & Chr(&HD) & Chr(&HA) _
      & "　軌索の引留め基礎" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
      & "　軌索の引留め基礎用根枷丸太の引揚げ力、丸太の" & Chr(&HD) & Chr(&HA) _
      & "　強度検討、又は、コンクリートブロックの引揚げ力、" & Chr(&HD) & Chr(&HA) _
      & "　水平力の検討を行います。"

    ''' <summary>
    ''' The last line states that only items whose calculation has finished are printed.
    ''' </summary>
    Public Const MS_ALLPRINT As String = "  <<各項目の概要>>" & Chr(&HD) & Chr(&HA) _
          & "　一括印刷" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
           & "　入力したデータ、計算結果のデータのみ" & Chr(&HD) & Chr(&HA) _
          & "　出力を行います。" & Chr(&HD) & Chr(&HA) _
          & "　(計算が終了した項目のみ)"

    '　索道名文字数変更 2009/11/06
    Public Const MS_SAKUNAME As String = "  <<索道名>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
          & "　索道名を入力（20文字以内）"

    ''' <summary>
    ''' The range 1 to 17 is written into the text itself; nothing here checks a selection against
    ''' it.
    ''' </summary>
    Public Const MS_KEIKAN As String = "  <<索道の径間数>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
          & "　索道の径間数を選択" & Chr(&HD) & Chr(&HA) _
          & "　【選択可能範囲 1～17】"

    '離隔検討時追加分
    Public Const MS_RIKAKUKEIKAN As String = "  <<障害物との離隔検討をする径間数>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
        & "　障害物との離隔検討をする径間数を選択" & Chr(&HD) & Chr(&HA)

    ''' <summary>
    ''' The three wire rope texts share one layout, and each sends the user to the wire rope data
    ''' maintenance entry under Tools to add ropes.
    ''' </summary>
    Public Const MS_SYUWIRE As String = "  <<主索ワイヤロープ>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
        & "　主索ワイヤロープを選択" & Chr(&HD) & Chr(&HA) _
        & "　追加等は、" & Chr(&HD) & Chr(&HA) _
        & "  [ツール]→[ワイヤ・ロープデータメンテナンス]" & Chr(&HD) & Chr(&HA) _
        & "  より可能。"

    Public Const MS_YOKOWIRE As String = "  <<横行索ワイヤロープ>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
        & "　横行索ワイヤロープを選択" & Chr(&HD) & Chr(&HA) _
        & "　追加等は、" & Chr(&HD) & Chr(&HA) _
        & "  [ツール]→[ワイヤ・ロープデータメンテナンス]" & Chr(&HD) & Chr(&HA) _
        & "  より可能。"

    Public Const MS_MAKIWIRE As String = "  <<巻上索ワイヤロープ>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
        & "　巻上索ワイヤロープを選択" & Chr(&HD) & Chr(&HA) _
        & "　追加等は、" & Chr(&HD) & Chr(&HA) _
        & "  [ツール]→[ワイヤ・ロープデータメンテナンス]" & Chr(&HD) & Chr(&HA) _
        & "  より可能。"

    ''' <summary>
    ''' The range 1.0 to 999.0 is fixed in the text, unlike the later texts that use $MIN$ and
    ''' $MAX$.
    ''' </summary>
    Public Const MS_KEIKANL As String = "  <<径間長 L>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　径間長 L を入力" & Chr(&HD) & Chr(&HA) _
        & " 【入力可能範囲 1.0～999.0】"

    Public Const MS_KOUTEI As String = "  <<支持点高低差>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
        & "  支持点高低差を入力" & Chr(&HD) & Chr(&HA) _
        & "  【入力可能範囲 -200.0～200.0】"

    ''' <summary>
    ''' Ends with a trailing CR LF after the prompt and has no range line; MS_L1 is built the same
    ''' way.
    ''' </summary>
    Public Const MS_KENKEI As String = "  <<検討径間 No>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　検討径間 Noを入力" & Chr(&HD) & Chr(&HA)

    Public Const MS_L1 As String = "  <<ℓ1>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　ℓ1を入力" & Chr(&HD) & Chr(&HA)

    Public Const MS_H1 As String = "  <<h1>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　h1を入力" & Chr(&HD) & Chr(&HA) _
    & " 【入力可能範囲 -200.0～200.0】"

    ''' <summary>
    ''' The range for h2 is 1.0 to 50.0, narrower than the -200.0 to 200.0 written for h1.
    ''' </summary>
    Public Const MS_H2 As String = "  <<h2>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　h2を入力" & Chr(&HD) & Chr(&HA) _
    & " 【入力可能範囲 1.0～50.0】"

    ''' <summary>
    ''' A reference value follows the token range line: 2.7 here, and 4.0 for both the traverse rope
    ''' and hoisting rope texts below.
    ''' </summary>
    Public Const MS_SYUANZEN As String = "  <<主索の安全率>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
          & "  主索の安全率を入力" & Chr(&HD) & Chr(&HA) _
          & "  【入力可能範囲：$MIN$～$MAX$】" & Chr(&HD) & Chr(&HA) _
          & "  参考値: 2.7"

    Public Const MS_OUKOUANZEN As String = "  <<横行索の安全率>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
          & "  横行索の安全率を入力" & Chr(&HD) & Chr(&HA) _
          & "  【入力可能範囲：$MIN$～$MAX$】" & Chr(&HD) & Chr(&HA) _
          & "  参考値: 4.0"

    Public Const MS_MAKIANZEN As String = "  <<巻上索の安全率>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
          & "  巻上索の安全率を入力" & Chr(&HD) & Chr(&HA) _
          & "  【入力可能範囲：$MIN$～$MAX$】" & Chr(&HD) & Chr(&HA) _
          & "  参考値: 4.0"

    ''' <summary>
    ''' From here on, each text's last line is the token range line, so the raw $MIN$ and $MAX$ show
    ''' unless both are replaced.
    ''' </summary>
    Public Const MS_S As String = "  <<中央垂下比>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　中央垂下比を入力" & Chr(&HD) & Chr(&HA) _
     & "  【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_N As String = "  <<巻上索の荷重吊上げ本数>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　巻上索の荷重吊上げ本数を入力" & Chr(&HD) & Chr(&HA) _
    & "  【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_P1 As String = "  <<積載重量(運搬物重量の最大値)>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　積載重量(運搬物重量の最大値)を入力" & Chr(&HD) & Chr(&HA) _
      & "  【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_P2 As String = "  <<搬器重量(キャレージ)>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　搬器重量(キャレージ)を入力" & Chr(&HD) & Chr(&HA) _
      & "  【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_P3 As String = "  <<般器重量(ローディングブロック)>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
        & "　般器重量(ローディングブロック) を入力" & Chr(&HD) & Chr(&HA) _
    & "  【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_HT As String = "  <<張力補正高低差>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　張力補正高低差を入力" & Chr(&HD) & Chr(&HA) _
    & "  【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_H As String = "  <<揚程(ローディングブロック巻上高さ)>>" & Chr(&HD) & Chr(&HA) _
        & Chr(&HD) & Chr(&HA) _
        & "　揚程(ローディングブロック巻上高さ)を入力" & Chr(&HD) & Chr(&HA) _
        & "  【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_L0 As String = "  <<積荷による支持点変位量(径間減少量)>>" & Chr(&HD) & Chr(&HA) _
        & Chr(&HD) & Chr(&HA) _
        & "　積荷による支持点変位量(径間減少量)を入力" & Chr(&HD) & Chr(&HA) _
        & "  【入力可能範囲：$MIN$～$MAX$】"

    ''' <summary>
    ''' The body states the difference as working temperature minus erection temperature.
    ''' </summary>
    Public Const MS_T As String = "  <<補正温度差(作業時温度－架設時温度)>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
     & "　補正温度差(作業時温度－架設時温度)" & Chr(&HD) & Chr(&HA) _
      & "  【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_AR As String = "  <<ローディングブロック受風面積>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　ローディングブロック受風面積を入力" & Chr(&HD) & Chr(&HA) _
     & "  【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_AH As String = "  <<キャレージ受風面積>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　キャレージ受風面積を入力" & Chr(&HD) & Chr(&HA) _
     & "  【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_UV As String = "  <<吊荷の吊上速度>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　吊荷の吊上速度を入力" & Chr(&HD) & Chr(&HA) _
         & "  【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_V As String = "  <<索道の運転速度>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　索道の運転速度を入力" & Chr(&HD) & Chr(&HA) _
     & "  【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_ETA As String = "  <<駆動装置の効率>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　駆動装置の効率を入力" & Chr(&HD) & Chr(&HA) _
     & "  【入力可能範囲：$MIN$～$MAX$】"

    '----------ここから索道_コンボボックス--
    Public Const MS_SYUDAN_SI As String = "  <<主索の弾性係数>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　主索の弾性係数を入力" & Chr(&HD) & Chr(&HA) _
         & "  【入力可能範囲 10.00～200.00】" & Chr(&HD) & Chr(&HA) _
          & "  単位=kN/m㎡"

    ''' <summary>
    ''' Each SI and CGS pair of elastic modulus texts differs only in range and unit. The SI bounds,
    ''' 10.00 to 200.00 kN/mm², are ten times the CGS bounds, 1.000 to 20.000 in units of 10³
    ''' kgf/mm². The _SI or _CGS suffix names the unit system each text fits.
    ''' </summary>
    Public Const MS_SYUDAN_CGS As String = "  <<主索の弾性係数>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　主索の弾性係数を入力" & Chr(&HD) & Chr(&HA) _
         & "  【入力可能範囲 1.000～20.000】" & Chr(&HD) & Chr(&HA) _
          & "  単位=kgf/m㎡ × 10³"

    Public Const MS_YOKODAN_SI As String = "  <<横行索の弾性係数>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　横行索の弾性係数を入力" & Chr(&HD) & Chr(&HA) _
            & "  【入力可能範囲 10.00～200.00】" & Chr(&HD) & Chr(&HA) _
          & "  単位=kN/m㎡"

    Public Const MS_YOKODAN_CGS As String = "  <<横行索の弾性係数>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　横行索の弾性係数を入力" & Chr(&HD) & Chr(&HA) _
            & "  【入力可能範囲 1.000～20.000】" & Chr(&HD) & Chr(&HA) _
          & "  単位=kgf/m㎡ × 10³"

    Public Const MS_MAKIDAN_SI As String = "  <<巻上索の弾性係数>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　巻上索の弾性係数を入力" & Chr(&HD) & Chr(&HA) _
            & "  【入力可能範囲 10.00～200.00】" & Chr(&HD) & Chr(&HA) _
          & "  単位=kN/m㎡"

    Public Const MS_MAKIDAN_CGS As String = "  <<巻上索の弾性係数>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
        & "  巻上索の弾性係数を入力" & Chr(&HD) & Chr(&HA) _
            & "  【入力可能範囲 1.000～20.000】" & Chr(&HD) & Chr(&HA) _
          & "  単位=kgf/m㎡ × 10³"
    '----------ここまで索道_コンボボックス--　

    Public Const MS_SYUD As String = "  <<主索ワイヤ 径 Ds>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　主索ワイヤ 径を表示" & Chr(&HD) & Chr(&HA) _
         & " 【単位=mm】"

    Public Const MS_SYUW As String = "  <<主索ワイヤ 単位重量 Ws>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　主索ワイヤ 単位重量を表示" & Chr(&HD) & Chr(&HA) _
    & " 【単位=kg/m】"

    Public Const MS_SYUA As String = "  <<主索ワイヤ 断面積 As>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　主索ワイヤ 断面積を表示" & Chr(&HD) & Chr(&HA) _
    & " 【単位=m㎡】"

    ''' <summary>
    ''' Breaking load is the only displayed wire value with _CGS and _SI texts, in kgf or kN;
    ''' diameter, unit weight and area use one text for both systems.
    ''' </summary>
    Public Const MS_SYUT_CGS As String = "  <<主索ワイヤ 切断荷重 Ts>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　主索ワイヤ 切断荷重を表示" & Chr(&HD) & Chr(&HA) _
    & " 【単位=kgf】"

    Public Const MS_SYUT_SI As String = "  <<主索ワイヤ 切断荷重 Ts>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　主索ワイヤ 切断荷重を表示" & Chr(&HD) & Chr(&HA) _
    & " 【単位=kN】"

    ''' <summary>
    ''' The traverse rope group repeats the main rope group with the symbols Do, Wo, Ao and To; the
    ''' hoisting rope group uses Dm, Wm, Am and Tm.
    ''' </summary>
    Public Const MS_YOKOD As String = "  <<横行索ワイヤ 径 Do>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　横行索ワイヤ 径を表示" & Chr(&HD) & Chr(&HA) _
    & " 【単位=mm】"

    Public Const MS_YOKOW As String = "  <<横行索ワイヤ 単位重量 Wo>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　横行索ワイヤ 単位重量を表示" & Chr(&HD) & Chr(&HA) _
    & " 【単位=kg/m】"

    Public Const MS_YOKOA As String = "  <<横行索ワイヤ 断面積 Ao>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　横行索ワイヤ 断面積を表示" & Chr(&HD) & Chr(&HA) _
    & " 【単位=m㎡】"

    Public Const MS_YOKOT_CGS As String = "  <<横行索ワイヤ 切断荷重 To>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　横行索ワイヤ 切断荷重を表示" & Chr(&HD) & Chr(&HA) _
    & " 【単位=kgf】"

    Public Const MS_YOKOT_SI As String = "  <<横行索ワイヤ 切断荷重 To>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　横行索ワイヤ 切断荷重を表示" & Chr(&HD) & Chr(&HA) _
    & " 【単位=kN】"

    Public Const MS_MAKID As String = "  <<巻上索ワイヤ 径 Dm>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　巻上索ワイヤ 径を表示" & Chr(&HD) & Chr(&HA) _
    & " 【単位=mm】"

    Public Const MS_MAKIW As String = "  <<巻上索ワイヤ 単位重量 Wm>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　巻上索ワイヤ 単位重量を表示" & Chr(&HD) & Chr(&HA) _
    & " 【単位=kg/m】"

    Public Const MS_MAKIA As String = "  <<巻上索ワイヤ 断面積 Am>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　巻上索ワイヤ 断面積を表示" & Chr(&HD) & Chr(&HA) _
    & " 【単位=m㎡】"

    Public Const MS_MAKIT_CGS As String = "  <<巻上索ワイヤ 切断荷重 Tm>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　巻上索ワイヤ 切断荷重を表示" & Chr(&HD) & Chr(&HA) _
    & " 【単位=kgf】"

    Public Const MS_MAKIT_SI As String = "  <<巻上索ワイヤ 切断荷重 Tm>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　巻上索ワイヤ 切断荷重を表示" & Chr(&HD) & Chr(&HA) _
    & " 【単位=kN】"

    'ダイアログメッセージ
    Public Const MS_CONFTANI As String = "単位系の切り替え確認"
    ''' <summary>
    ''' Both confirmation prompts warn that switching the unit system resets the entered values;
    ''' MS_CONFTANI is a caption that fits either one.
    ''' </summary>
    Public Const MS_CONFKGF As String = "CGS単位系[kgf]に切り替えます。" & Chr(&HD) & Chr(&HA) _
    & "入力値がリセットされますがよろしいですか？"

    Public Const MS_CONFKN As String = "SI単位系[kn]に切り替えます。" & Chr(&HD) & Chr(&HA) _
    & "入力値がリセットされますがよろしいですか？"

    'ダイアログタイトル
    Public Const MS_CHGKGF As String = "CGS単位系[kgf]に切り替え"
    ''' <summary>
    ''' These captions name the target system in square brackets, written as kgf and kn.
    ''' </summary>
    Public Const MS_CHGKN As String = "SI単位系[kn]に切り替え"

    '共通単位  前回設置追加
    Public Const MS_RDOSI As String = "  <<単位系>>" & Chr(&HD) & Chr(&HA) _
    & Chr(&HD) & Chr(&HA) _
    & "  入力の単位系を【SI単位系】に切り替えます。"
    ''' <summary>
    ''' These unit texts speak of switching the input. MS_SANSYORDOSI and MS_SANSYORDOCGS below
    ''' speak of the referenced data, and MS_S_rdoSI and MS_S_rdoCGS speak of printing.
    ''' </summary>
    Public Const MS_RDOCGS As String = "  <<単位系>>" & Chr(&HD) & Chr(&HA) _
    & Chr(&HD) & Chr(&HA) _
    & "  入力の単位系を【CGS単位系】に切り替えます。"

    'ワイヤ及び隔離メニュー
    '前回設置追加
    Public Const MS_WIRESINKI As String = "  <<ワイヤ及び離隔検討>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　新規データ作成" & Chr(&HD) & Chr(&HA) _
  & "　新規計算をする場合に選択します。" & Chr(&HD) & Chr(&HA) _
  & "　計算後計データを保存、レポートの印刷" & Chr(&HD) & Chr(&HA) _
  & "　します。"

    ''' <summary>
    ''' Describes reusing saved data, in contrast to MS_WIRESINKI for a new calculation; both end by
    ''' mentioning saving the data and printing the report.
    ''' </summary>
    Public Const MS_WIRESANSYO As String = "  <<ワイヤ及び離隔検討>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　登録データ使用" & Chr(&HD) & Chr(&HA) _
  & "　以前計算して保存したデータを" & Chr(&HD) & Chr(&HA) _
  & "  使用し計算します。" & Chr(&HD) & Chr(&HA) _
  & "　計算後データ保存、レポートの印刷" & Chr(&HD) & Chr(&HA) _
  & "  をします。"

    ''' <summary>
    ''' Prompt and caption for choosing the unit of the referenced data.
    ''' </summary>
    Public Const MS_SANSYOTANI As String = "引用データの単位を選択して下さい。"
    Public Const MS_SANSYOTANIDLG As String = "引用データ単位選択"

    Public Const MS_SANSYORDOSI As String = "  <<単位系>>" & Chr(&HD) & Chr(&HA) _
    & Chr(&HD) & Chr(&HA) _
    & "  引用する単位系を【SI単位系】に切り替えます。"
    Public Const MS_SANSYORDOCGS As String = "  <<単位系>>" & Chr(&HD) & Chr(&HA) _
    & Chr(&HD) & Chr(&HA) _
    & "  引用する単位系を【CGS単位系】に切り替えます。"

    'レポート選択メニュー
    Public Const MS_RALTANIA As String = "  <<各項目の概要>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　根枷丸太基礎設計計算" & Chr(&HD) & Chr(&HA) _
    & "　及びレポートの作成を行います。" & Chr(&HD) & Chr(&HA)
    ''' <summary>
    ''' The two report-menu summaries differ only in the calculation they name: root log foundation
    ''' or concrete block.
    ''' </summary>
    Public Const MS_CON As String = "  <<各項目の概要>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　コンクリートブロック設計計算" & Chr(&HD) & Chr(&HA) _
    & "　及びレポートの作成を行います。" & Chr(&HD) & Chr(&HA)
    ''' <summary>
    ''' From here on, the post texts all end with the $MIN$ and $MAX$ range line. The exception is
    ''' the post type choice, which lists its two values, 1 and 2.
    ''' </summary>
    Public Const MS_S_No As String = "  <<支柱番号>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "  支柱番号を入力" & Chr(&HD) & Chr(&HA) _
    & "  【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_S_Syu As String = "  <<支柱種別>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
        & "　支柱種別を選択" & Chr(&HD) & Chr(&HA) _
        & " 【選択項目】" & Chr(&HD) & Chr(&HA) _
        & "     1: 両端柱" & Chr(&HD) & Chr(&HA) _
        & "     2: 中間柱"

    Public Const MS_S_Kaku As String = "  <<水平角度>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　水平角度を入力" & Chr(&HD) & Chr(&HA) _
    & "  【入力可能範囲：$MIN$～$MAX$】"

    ''' <summary>
    ''' Only one CR LF follows this heading, and the blank line comes after the prompt, before the
    ''' note on the end-post case.
    ''' </summary>
    Public Const MS_S_S1 As String = "  <<短径間側径間長>>" & Chr(&HD) & Chr(&HA) _
        & "　短径間側径間長を入力" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
        & "  両端柱の場合は、アンカーまでの水平距離" & Chr(&HD) & Chr(&HA) _
        & "  【入力可能範囲：$MIN$～$MAX$】"


    Public Const MS_S_S2 As String = "  <<長径間側径間長>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
    & "　長径間側径間長を入力" & Chr(&HD) & Chr(&HA) _
    & "  【入力可能範囲：$MIN$～$MAX$】"

    ''' <summary>
    ''' Both height-difference texts state that a support higher than the post being checked is
    ''' entered as a negative value.
    ''' </summary>
    Public Const MS_S_h1 As String = "  <<短径間側支持点高低差>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
        & "　短径間側支持点高低差を入力" & Chr(&HD) & Chr(&HA) _
        & "  検討する支柱より高い場合はマイナス" & Chr(&HD) & Chr(&HA) _
        & "  両端柱の場合は、索取り付けまでの垂直距離" & Chr(&HD) & Chr(&HA) _
        & "  【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_S_h2 As String = "  <<長径間側支持点高低差>>" & Chr(&HD) & Chr(&HA) & Chr(&HD) & Chr(&HA) _
     & "　長径間側支持点高低差を入力" & Chr(&HD) & Chr(&HA) _
     & "  検討する支柱より高い場合はマイナス" & Chr(&HD) & Chr(&HA) _
     & "  【入力可能範囲：$MIN$～$MAX$】"

    '共通単位
    Public Const MS_S_rdoSI As String = "  <<単位系>>" & Chr(&HD) & Chr(&HA) _
    & Chr(&HD) & Chr(&HA) _
    & "  印刷の単位系を【SI単位系】に切り替えます。"
    Public Const MS_S_rdoCGS As String = "  <<単位系>>" & Chr(&HD) & Chr(&HA) _
    & Chr(&HD) & Chr(&HA) _
    & "  印刷の単位系を【CGS単位系】に切り替えます。"


    '=============================================================================
    '      メソッド
    '=============================================================================

    Public Function ms_maxmin(ByVal max As String, ByVal min As String) As String
        ' The arguments come max first, but the line prints min first: ms_maxmin("999.0", "1.0")
        ' gives " 【入力可能範囲 1.0～999.0】". It has one leading space, no colon and no CR LF, so its
        ' layout differs from the token lines above.
        ms_maxmin = " 【入力可能範囲 " & min & "～" & max & "】"

    End Function

End Module
