' Lets the user choose a unit system and which finished calculation reports to batch-print, then
' passes those choices to a Viewer. On load, checkCalcFin reads the completion flags in
' modPrintFin and disables the checkboxes for calculations that are not finished. The print button
' runs startPrint, which checks the unit and item choices, blocks re-entry while printing runs,
' and closes the form only when printing returns True.
Imports WindowsApplication1.modPrintFin

Public Class FrmAllPrint

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        'Icon設定
        Me.Icon = My.Resources.icon

        ' 単位のデフォルト値はCGSとする
        rdoKgf.Checked = True
    End Sub

    Private Sub FrmAllPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'センタリング
        Call Gslsn08.Sys.FormControl.CenterPosition(Me)

        'ファイル チェック
        checkCalcFin()
    End Sub

    ''' <summary>
    ''' Both buttons share this handler and branch on the sender's control name; the preview button
    ''' only closes the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click, btnPre.Click
        'ボタンによりイベントをわける
        Select Case (sender.Name)
            Case "btnPrint"
                ' On False the form stays open, so the user can fix the selection and try again.
                If startPrint() Then
                    Me.Close()
                End If
            Case "btnPre"
                Me.Close()
        End Select
    End Sub


    ''' <summary>
    ''' プリント開始
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function startPrint() As Boolean
        Dim rtn As Boolean = True
        Dim printType As Integer

        ' Static keeps its value between calls; it is 1 while printing runs, so a second click
        ' during printing returns False at once.
        Static sAlreadyExe As Integer = 0 'この関数の実行状況

        If sAlreadyExe = 1 Then
            Return False
        End If


        '単位チェック KGF=0 / KN=1 / UNKNOWN=-1
        printType = checkRadio()
        If (printType = -1) Then
            Call PLCMessage.S017EndlessT.MSG_ALLPRINT_NOTUNIT()
            Return False
        End If

        'チェック処理
        If Not checkPrintItem() Then
            '印刷項目がチェックされていない
            Call PLCMessage.S017EndlessT.MSG_ALLPRINT_NOTITEM()
            Return False
        End If

        sAlreadyExe = 1

        Using prt As New Viewer()
            ' The unit code (0 for kgf, 1 for kN) and the two checkbox states are passed; the last
            ' two flags are always False.
            rtn = prt.itemPrint(printType, _
                      chkWire.Checked, _
                      chkShityu.Checked, _
                      False, _
                      False)
        End Using

        sAlreadyExe = 0

        If Not rtn Then
            rtn = False
        End If

        Return rtn
    End Function

    ''' <summary>
    ''' 基本設定：単位設定のラジオボタンがチェックされているか
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function checkRadio() As Integer
        ' If both radios are checked, kgf wins and 0 is returned.
        If rdoKgf.Checked Then
            Return 0
        ElseIf rdoKn.Checked Then
            Return 1
        End If

        Return -1
    End Function

    ''' <summary>
    ''' 一括印刷するフォームがチェックされているかチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function checkPrintItem() As Boolean
        ' At least one of the two reports must be chosen.
        If chkWire.Checked = False AndAlso _
           chkShityu.Checked = False Then
            Return False
        End If
        Return True

    End Function

    ''' <summary>
    ''' 計算書フラグのチェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub checkCalcFin()
        If Not modPrintFin.PINF_getCalcFin(modPrintFin.calcType.WIRE) = True Then
            chkWire.Enabled = False
        End If

        If Not modPrintFin.PINF_getCalcFin(modPrintFin.calcType.SHITU) = True Then
            chkShityu.Enabled = False
        Else
            'ワイヤー計算書も打つために計算処理
            If modPrintFin.PINF_getCalcFin(modPrintFin.calcType.SHITU) = True Then
                chkWire.Enabled = True
                Call mod_copyWireData() 'WCOでWIREの初期計算データはあるか？
                Call WireKeisan(1)
            End If

        End If

    End Sub


End Class
