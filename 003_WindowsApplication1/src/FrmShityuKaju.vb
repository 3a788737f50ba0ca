' Collects a set of numeric inputs (a number, a type picked from a combo box, an angle, two
' lengths and two height differences), copies them into the shared g_sShityuJoken and runs the SI
' and CGS calculation routines. It then shows the results in kgf or kN according to the radio
' buttons. setInputBox switches the form between input mode and result mode: calculating locks the
' inputs and enables printing, and btnReSetting unlocks them and clears the result labels.
' resultShow reads g_sShityuKekkaSI or g_sshityukekkaCGS and does nothing unless btnPrint is
' enabled, so results appear only after a calculation. A close request from the system menu is
' routed to GComAppEnd through WndProc.
Imports Gslsn08
Imports Gslsn08.Win.Forms
Imports PLCMessage.S017EndlessT
Imports Gslsn08.Sys.Check
Imports NegaRaltania.Error
Public Class FrmShityuKaju
    Inherits BaseForm

    ''' <summary>
    ''' 0 selects the kgf labels and the CGS results, 1 selects the kN labels and the SI results;
    ''' the value is also passed to Viewer.ReportRun when printing.
    ''' </summary>
    Private m_unitType As Integer

    ''' <summary>
    ''' Win32 message codes compared in WndProc; SC_CLOSE arrives in the WParam of WM_SYSCOMMAND.
    ''' </summary>
    Const WM_CLOSE As Int32 = 16
    Const WM_SYSCOMMAND As Int32 = &H112
    Const SC_CLOSE As Int32 = &HF060

    Private Sub FrmShityuKaju_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.icon
        Me.CenterToScreen()

        ' An empty ContextMenu takes the place of the default right-click menu on the combo box.
        Me.cmbType.ContextMenu = New ContextMenu


        Call setInputBox(True)
        ' kgf is the default, and m_unitType is set to match before resultTaniChange writes the
        ' unit labels.
        Me.rdoKgf.Checked = True
        m_unitType = 0
        Call resultTaniChange()
        Me.lblSakuName.Text = g_SakuName_s
        Call setHelpMsg()
        Call setInputScope()

    End Sub

    ''' <summary>
    ''' Dispatches on the late-bound Name of the clicked control, so renaming a button silently
    ''' disables its case.
    ''' </summary>
    Private Sub menuBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMenu.Click, btnNext.Click, btnPrint.Click, btnPre.Click, btnReSetting.Click, btnAllPrint.Click

        Select Case sender.Name

            Case "btnMenu"

                ' The form closes only when GComMainShow returns Yes; any other answer leaves it
                ' open.
                If GComMainShow() = Windows.Forms.DialogResult.Yes Then

                    Me.Close()

                End If

            Case "btnNext"

                Call startCalc()

            Case "btnReSetting"

                Call setInputBox(True)

            Case "btnPrint"

                Call startPrint()

            Case "btnAllPrint"

                Using afrm As New FrmAllPrint
                    afrm.ShowDialog(Me)
                End Using

            Case "btnPre"

                Me.Owner.Show()
                Me.Close()

        End Select

    End Sub

    Private Sub menuStrip_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles tsmAllInputClear.Click, _
      tsmStrCut.Click, _
      tsmStrCopy.Click, _
      tsmStrPaste.Click, _
     tsmVersion.Click, tsmExit.Click, tsmCalc.Click

        ' Same name-based dispatch as menuBtn_Click, so menu item names must stay in step with
        ' these strings.
        Select Case sender.name

            Case "tsmExit"

                GComAppEnd()

            Case "tsmCalc"

                Call startCalc()
            Case "tsmAllInputClear"

                Call AllClear(True)

            Case "tsmStrCopy"

                ' Clipboard commands act only when the focused control is a TextBox; for any other
                ' control they do nothing.
                If TypeOf (Me.ActiveControl) Is TextBox Then

                    CType(Me.ActiveControl, TextBox).Copy()

                End If

            Case "tsmStrCut"

                If TypeOf (Me.ActiveControl) Is TextBox Then

                    CType(Me.ActiveControl, TextBox).Cut()

                End If

            Case "tsmStrPaste"

                If TypeOf (Me.ActiveControl) Is TextBox Then

                    CType(Me.ActiveControl, TextBox).Paste()

                End If

            Case "tsmVersion"

                Using aBox As New AboutBox1

                    aBox.ShowDialog()

                End Using


        End Select


    End Sub
    ''' <summary>
    ''' Order matters: setInputBox(False) enables btnPrint before resultShow runs, and resultShow
    ''' exits early while btnPrint is disabled, so swapping these calls would leave the result
    ''' labels empty.
    ''' </summary>
    Private Sub startCalc()

        Dim err As Control = Nothing

        ' CheckUninput reports the first empty input in tab order; that control's Tag supplies the
        ' name shown in the message, so every checked input needs a Tag.
        If Not CheckUninput(err) Then

            err.Focus()
            MSG_InputNull(err.Tag.ToString)
            Exit Sub

        End If


        Call setJoken()
        Call ShityuKeisanSI()
        Call ShityuKeisanCGS()
        Call PINF_setCalcFin(calcType.SHITU, True)
        Call setInputBox(False)
        Call resultShow()

    End Sub

    ''' <summary>
    ''' With enable True, the inputs, btnNext and tsmCalc are on, and btnPrint, btnAllPrint and
    ''' btnReSetting are off; with False, every one of these flips.
    ''' </summary>
    Private Sub setInputBox(ByVal enable As Boolean)

        Me.btnReSetting.Enabled = Not enable
        Me.btnNext.Enabled = enable
        Me.tsmCalc.Enabled = enable
        Me.txtNo.Enabled = enable
        Me.cmbType.Enabled = enable
        Me.txtAngle.Enabled = enable
        Me.txtS1.Enabled = enable
        Me.txtS2.Enabled = enable
        Me.txth1.Enabled = enable
        Me.txth2.Enabled = enable
        Me.btnPrint.Enabled = Not enable
        Me.btnAllPrint.Enabled = Not enable
        Me.tsmAllInputClear.Enabled = enable

        ' Labels are cleared only when returning to input mode; when locking, resultShow fills
        ' them afterwards.
        If enable Then

            Me.lblVs.Text = ""
            Me.lblVsb.Text = ""
            Me.lblHys.Text = ""
            Me.lblHx.Text = ""
            Me.lblHxb.Text = ""

        End If

    End Sub

    Private Sub startPrint()

        ' The Static flag keeps its value between calls and stays set while the viewer is open, so
        ' a repeated click returns at once instead of opening a second report.
        Static sP As String = 0

        If sP = 1 Then

            Exit Sub

        End If

        sP = 1

        Dim ret As Boolean

        Using vw As New Viewer

            ret = vw.ReportRun(1, m_unitType)

            ' The viewer is shown only when ReportRun returns True.
            If ret Then

                vw.ShowDialog(Me)
                vw.Close()

            End If

        End Using

        sP = 0

    End Sub

    Private Sub setJoken()

        ' CDbl would throw on empty text; startCalc runs CheckUninput first, so each field holds
        ' text by the time this runs.
        g_sShityuJoken.SNO = CDbl(Me.txtNo.Text)
        ' The first combo item gives SS = 1 and the second gives 2, matching the numbering in the
        ' cmbType help text.
        g_sShityuJoken.SS = Me.cmbType.SelectedIndex + 1
        g_sShityuJoken.SSITA = CDbl(Me.txtAngle.Text)
        g_sShityuJoken.SSW = CDbl(Me.txtS1.Text)
        g_sShityuJoken.SSO = CDbl(Me.txtS2.Text)
        g_sShityuJoken.SHW = CDbl(Me.txth1.Text)
        g_sShityuJoken.SHO = CDbl(Me.txth2.Text)

    End Sub

    Private Sub txtNo_inputEnd(ByVal sender As Object, ByVal min As Double, ByVal max As Double)

        Dim txt As txtBox_Cust = CType(sender, txtBox_Cust)

        ' Text that Double.TryParse rejects is cleared and refocused; text that parses goes on to
        ' CheckValueScope with min and max passed as strings.
        If Not chkValue(txt.Text) Then

            MSG_InputErr()
            txt.Text = ""
            txt.Focus()
            Exit Sub

        End If

        CheckValueScope(txt, min.ToString, max.ToString, False, True)


    End Sub

    Private Function chkValue(ByVal str As String) As Boolean

        Dim d As Double

        ' TryParse uses the current culture and returns False for an empty string.
        chkValue = Double.TryParse(str, d)

    End Function

    Private Sub txtBox_PointChkErr()

        Call MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

    End Sub
    Private Sub resultShow()

        If Not Me.btnPrint.Enabled Then Exit Sub

        If m_unitType = 1 Then

            ' "##0.00" always prints two decimals, e.g. 1234.567 becomes "1234.57" and 0.5 becomes
            ' "0.50".
            Me.lblVs.Text = Format(g_sShityuKekkaSI.SVS, "##0.00")
            Me.lblVsb.Text = Format(g_sShityuKekkaSI.SVSB, "##0.00")
            ' SS = 1 shows SHYSE; every other SS value, e.g. 2 from the second combo item, shows
            ' SHYSC.
            If g_sShityuJoken.SS = 1 Then
                Me.lblHys.Text = Format(g_sShityuKekkaSI.SHYSE, "##0.00")
            Else
                Me.lblHys.Text = Format(g_sShityuKekkaSI.SHYSC, "##0.00")
            End If
            Me.lblHx.Text = Format(g_sShityuKekkaSI.SHX, "##0.00")
            Me.lblHxb.Text = Format(g_sShityuKekkaSI.SHXB, "##0.00")

        ElseIf m_unitType = 0 Then

            Me.lblVs.Text = Format(g_sshityukekkaCGS.SVS, "##0.00")
            Me.lblVsb.Text = Format(g_sshityukekkaCGS.SVSB, "##0.00")
            If g_sShityuJoken.SS = 1 Then
                Me.lblHys.Text = Format(g_sshityukekkaCGS.SHYSE, "##0.00")
            Else
                Me.lblHys.Text = Format(g_sshityukekkaCGS.SHYSC, "##0.00")
            End If
            Me.lblHx.Text = Format(g_sshityukekkaCGS.SHX, "##0.00")
            Me.lblHxb.Text = Format(g_sshityukekkaCGS.SHXB, "##0.00")
        End If


    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        Select Case m.Msg

            Case WM_SYSCOMMAND

                ' The low four bits of WParam are masked off before comparing, so &HF061 still
                ' matches SC_CLOSE (&HF060); returning without calling the base leaves the close
                ' decision to GComAppEnd.
                If (m.WParam.ToInt32 And &HFFF0) = SC_CLOSE Then

                    GComAppEnd()
                    Exit Sub

                End If
            ' WM_CLOSE falls through to the default handling unchanged.
            Case WM_CLOSE

        End Select
        MyBase.WndProc(m)

    End Sub

    ''' <summary>
    ''' Wired to Click, not CheckedChanged, and it redraws the values as soon as the unit changes;
    ''' before a calculation resultShow does nothing, so only the unit labels change.
    ''' </summary>
    Private Sub rdo_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdoKgf.Click, rdoKn.Click

        If Me.rdoKn.Checked Then


            m_unitType = 1


        ElseIf Me.rdoKgf.Checked Then

            m_unitType = 0

        End If

        Call resultTaniChange()
        Call resultShow()

    End Sub
    Private Sub resultTaniChange()

        If Me.m_unitType = 0 Then

            Me.lblTani1.Text = "[kgf]"
            Me.lblTani2.Text = "[kgf]"

        Else

            Me.lblTani1.Text = "[kN]"
            Me.lblTani2.Text = "[kN]"

        End If


    End Sub

    Private Sub AllClear(Optional ByVal conf As Boolean = False)

        ' Asks for confirmation only when conf is True, and a No answer aborts without clearing
        ' anything.
        If conf Then

            If MSG_AllClear() = Windows.Forms.DialogResult.No Then

                Exit Sub

            End If

        End If


        ' Clears text boxes and deselects combo boxes in tab order; it leaves the result labels
        ' and the enabled state as they are.
        Dim lst As List(Of Control) = Me.GetAllControls
        For Each ctrl As Control In lst

            If TypeOf ctrl Is TextBox OrElse TypeOf ctrl Is txtBox_Cust Then

                CType(ctrl, TextBox).Text = ""

            ElseIf TypeOf ctrl Is ComboBox Then

                CType(ctrl, ComboBox).SelectedIndex = -1

            End If

        Next

    End Sub

    Public Function GetAllControls() As List(Of Control)
        Dim ctrs As New List(Of Control)
        ' GetNextControl follows tab order and descends into child controls of containers, so
        ' nested inputs are included.
        Dim ctr As Control = GetNextControl(Me, True)

        Do
            ctrs.Add(ctr)
            ctr = GetNextControl(ctr, True)

        Loop While Not ctr Is Nothing

        Return ctrs
    End Function

    ''' <summary>
    ''' Returns True when nothing is empty, and errCtrl is then left untouched; otherwise errCtrl
    ''' receives the first empty text box or combo box in tab order.
    ''' </summary>
    Public Function CheckUninput(ByRef errCtrl As Control) As Boolean

        Dim lst As List(Of Control) = Me.GetAllControls

        CheckUninput = True


        For Each ctrl As Control In lst

            If TypeOf ctrl Is TextBox OrElse TypeOf ctrl Is txtBox_Cust Then

                If CType(ctrl, TextBox).Text = "" Then

                    errCtrl = ctrl
                    CheckUninput = False
                    Exit Function

                End If

            ElseIf TypeOf ctrl Is ComboBox Then

                ' Combo boxes are judged by their Text, not by SelectedIndex.
                If CType(ctrl, ComboBox).Text = "" Then

                    errCtrl = ctrl
                    CheckUninput = False
                    Exit Function

                End If

            End If

        Next


    End Function

    Private Sub setHelpMsg()

        ' Each help text carries $MIN$ and $MAX$ tokens instead of literal range values.
        Call SetCtrMsg(Me.rdoKgf, "  <<単位系>>" & vbCrLf & vbCrLf & _
        "  印刷の単位系を【CGS単位系】に切り替えます。", Nothing)

        Call SetCtrMsg(Me.rdoKn, "  <<単位系>>" & vbCrLf & vbCrLf & _
        "  印刷の単位系を【SI単位系】に切り替えます。", Nothing)

        Call SetCtrMsg(Me.txtNo, "  <<支柱番号>>" & vbCrLf & vbCrLf & _
        "  支柱番号を入力" & vbCrLf & _
        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)

        Call SetCtrMsg(Me.cmbType, "  <<支柱種別>>" & vbCrLf & vbCrLf & _
       "　支柱種別を選択" & vbCrLf & _
       " 【選択項目】" & vbCrLf & _
       "     1: 両端柱" & vbCrLf & _
       "     2: 中間柱", Nothing)

        Call SetCtrMsg(Me.txtAngle, "  <<水平角度>>" & vbCrLf & vbCrLf & _
        "　水平角度を入力" & vbCrLf & _
        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)

        Call SetCtrMsg(Me.txtS1, "  <<短径間側径間長>>" & vbCrLf & _
        "　短径間側径間長を入力" & vbCrLf & vbCrLf & _
         "  両端柱の場合は、アンカーまでの水平距離" & vbCrLf & _
        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)

        Call SetCtrMsg(Me.txtS2, "  <<長径間側径間長>>" & vbCrLf & vbCrLf & _
                "　長径間側径間長を入力" & vbCrLf & _
                "  【入力可能範囲：$MIN$～$MAX$】", Nothing)

        Call SetCtrMsg(Me.txth1, "  <<短径間側支持点高低差>>" & vbCrLf & vbCrLf & _
                 "　短径間側支持点高低差を入力" & vbCrLf & _
                 "  検討する支柱より高い場合はマイナス" & vbCrLf & _
                 "  両端柱の場合は、索取り付けまでの垂直距離" & vbCrLf & _
                   "  【入力可能範囲：$MIN$～$MAX$】", Nothing)

        Call SetCtrMsg(Me.txth2, "  <<長径間側支持点高低差>>" & vbCrLf & vbCrLf & _
        "　長径間側支持点高低差を入力" & vbCrLf & _
               "  検討する支柱より高い場合はマイナス" & vbCrLf & _
        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)


    End Sub

    Protected Overrides Sub helpMsg(ByVal message As String, ByVal sender As Object)

        ' Shows the help message passed in for a control in the rtxtMessage box.
        Me.rtxtMessage.Text = message

    End Sub
    Private Sub setInputScope()

        ' Ranges are given as strings: the number 1 to 17, the angle 0 to 90, both lengths 1.0 to
        ' 999.0 and both height differences -200.0 to 200.0.
        Call setScope_CGS(Me.txtNo, 0, "1", "17", 0, Nothing, Nothing)
        Call setScope_CGS(Me.txtAngle, 0, "0", "90", 0, Nothing, Nothing)
        Call setScope_CGS(Me.txtS1, 1, "1.0", "999.0", 0, Nothing, Nothing)
        Call setScope_CGS(Me.txtS2, 1, "1.0", "999.0", 0, Nothing, Nothing)
        Call setScope_CGS(Me.txth1, 1, "-200.0", "200.0", 0, Nothing, Nothing)
        Call setScope_CGS(Me.txth2, 1, "-200.0", "200.0", 0, Nothing, Nothing)

    End Sub

End Class
