Option Strict Off
Option Explicit On
Module modShityuData
	'******************************************************************************
	'内容         : 剪断作用力パラメータ設定条件および算出結果格納
	'******************************************************************************
	'剪断パラメータ設定条件
	Structure ShityuJoken
		'最大作用力の条件
		Dim SNO As Double '地震時の考慮割合
		'面内方向最大作用力の条件
		Dim SS As Double '構造物の有効高さ 
		Dim SSITA As Double '剪断自由長に対する地中壁の換算幅の係数
		'面外方向最大作用力の条件
		Dim SSW As Double '支保工の間隔
		Dim SSO As Double '隣接地中壁の離間距離
		'剪断補強筋の条件
		Dim SHW As Double '剪断補強筋の太さ
		Dim SHO As Double '剪断補強筋の間隔
	End Structure
	'剪断パラメータ算出結果格納
	Structure ShityuKekka
		'面内方向検討用諸数値
		Dim HTTMAX As Double '検討対象内傾斜部材長
		Dim WBM As Double '地中壁の面内方向検討用換算幅（面内方向検討用換算幅）
		Dim TB1 As Double 'せん断面法線方向作用土圧強度
		Dim DELEB As Double 'せん断面法線方向作用土圧強度のうち不平衡相当土圧
		Dim EEB As Double 'せん断面の法線方向に作用する最大相対軸圧縮ひずみ
		Dim HBB As Double 'せん断面の法線方向に作用する纏まった相対軸圧縮ひずみ分布幅
		Dim HBTMAX As Double '検討対象領域内最初の不静定変位モードで生じる相対軸圧縮ひずみ分布幅
		Dim WBEM As Double '等価換算幅（一連の地中壁）
		Dim HBBE As Double '等価幅（一連の地中壁）
		Dim HBETMAX As Double '検討対象領域内最も不静定な不静定変位モードで発生する等価幅（一連の地中壁）
		Dim WBMM As Double '等価幅の最大値（一連の地中壁）
		Dim HBBM As Double '波長を代表する等価幅（一連の地中壁）
		Dim HBMTMAX As Double '検討対象領域内最初の不静定変位モードで生じる等価幅
		Dim SVS1 As Double '地震時の当該一連の地中壁に作用する面内方向最大作用せん断力
		Dim SFAIS1 As Double '剪断面に作用する摩擦力成分
		Dim SFAIS2 As Double '付加慣性力
		Dim SVS2 As Double '付加慣性力に伴う付加せん断力
		Dim SVS3 As Double '面内方向最大作用せん断力
		Dim SVS As Double '設計面内方向最大作用剪断力
		Dim SVSB As Double '鉄筋コンクリート柱及び地中壁に水平力方向に作用する剪断力
		Dim SHYSC As Double '剪断強度（摩擦要素）
		Dim SFAIS11 As Double '剪断摩擦面に作用する摩擦力成分
		Dim SHYSE As Double '剪断強度（骨組要素）
		Dim SSIGH As Double
		Dim SSIGW As Double
		Dim SHX As Double
		'面外方向検討用諸数値
		Dim SSIGHB As Double 'せん断面法線方向作用土圧
		Dim SEK1 As Double '一軸圧縮強度またはせん断強度のうち大きい方の地殻強度を換算して得られる応力度
		Dim SEK As Double '壁面法線方向の剛性（杭と地中連続壁）
		Dim SSIGWB As Double '剪断面の法線方向に作用する土圧
		Dim SHXB As Double
	End Structure
	''' <summary>
	''' ShityuJoken is a value type, so copying this global into a local copies every field, and
	''' edits to the copy reach nothing else until written back. Unset fields read as zero.
	''' </summary>
	Public g_sShityuJoken As ShityuJoken
	''' <summary>
	''' SI and CGS results share one structure type, so nothing in the type shows which unit system
	''' a field uses. The variable name is the only guide.
	''' </summary>
	Public g_sShityuKekkaSI As ShityuKekka
	Public g_sshityukekkaCGS As ShityuKekka
End Module
