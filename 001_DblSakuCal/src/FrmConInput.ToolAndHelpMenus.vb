' Handles the form's tool and help menu items, each of which opens a secondary window: four help
' dialogs, a reference-file viewer, a version box and a wire maintenance screen. Most handlers
' first search OwnedForms by Name and return early if that window is already open. They then pass
' the checked state of rdoKgf to the new window and show it with this form as owner. The wire
' maintenance screen is modal, and a Yes result reloads the shared dt table and rebuilds cmbWire.
' When the form becomes hidden, every owned window is closed.
Imports System.Data.OleDb
Imports Gslsn08
Imports Gslsn08.Win.Forms
Imports PLCMessage
Imports ActiveReports.ODBC
Imports DMWire

Partial Public Class FrmConInput
    Inherits System.Windows.Forms.Form

    Private Sub tsmSankouRendou_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmSankouRendou.CheckedChanged
        ' The two combos follow the menu item's check state, so they can be used only while
        ' tsmSankouRendou is checked.
        If tsmSankouRendou.Checked = False Then
            cmbDoshitusu.Enabled = False
            cmbTsuchiKind.Enabled = False
        Else
            cmbDoshitusu.Enabled = True
            cmbTsuchiKind.Enabled = True
        End If
    End Sub

    Private Sub tsmJibanSyogen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmJibanSyogen.Click

        Dim childForm As System.Windows.Forms.Form
        ' Only forms owned by this form are searched, so a window of the same name opened without
        ' this owner does not block a new instance.
        For Each childForm In Me.OwnedForms
            If childForm.Name = "DlgConHelp1" Then
                Exit Sub
            End If
        Next

        Dim dlgHelp As New DlgConHelp1
        Dim kgfflg As Boolean
        If rdoKgf.Checked = True Then
            kgfflg = True
        Else
            kgfflg = False
        End If

        ' The rdoKgf state is read only at open time, so changing the radio button later does not
        ' reach an already open dialog through this handler.
        dlgHelp.show(Me, kgfflg)

    End Sub

    Private Sub tsmMasatsuKeisu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmKyoyoufutyaku.Click

        Dim childForm As System.Windows.Forms.Form

        For Each childForm In Me.OwnedForms
            If childForm.Name = "DlgConHelp3" Then
                Exit Sub
            End If
        Next

        Dim dlgHelp As New DlgConHelp3
        Dim kgfflg As Boolean
        If rdoKgf.Checked = True Then
            kgfflg = True
        Else
            kgfflg = False
        End If

        dlgHelp.show(Me, kgfflg)
    End Sub

    Private Sub tsmMasatsukeisu_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmMasatsukeisu.Click

        Dim childForm As System.Windows.Forms.Form

        For Each childForm In Me.OwnedForms
            If childForm.Name = "DlgConHelp2" Then
                Exit Sub
            End If
        Next

        Dim dlgHelp As New DlgConHelp2

        dlgHelp.Show(Me)
    End Sub

    Private Sub tsmVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmVersion.Click

        Dim dlgVer As New dlgVersionInfo
        ' This window is modal and has no owner, so it needs no duplicate check: the menu cannot
        ' be clicked again while it is open.
        dlgVer.ShowDialog()

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmKisokaju.Click

        Dim childForm As System.Windows.Forms.Form
        For Each childForm In Me.OwnedForms
            If childForm.Name = "FrmConSansyo" Then
                Exit Sub
            End If
        Next

        Dim sPassArry() As String
        Dim FileExCount As Integer
        Dim FolderName As String

        ' An empty folder name ends the handler, but by then FrmConSansyo1 has already been
        ' replaced by a new instance that is never shown.
        FolderName = ModKansuu.FolderDataImport()
        FrmConSansyo1 = New FrmConSansyo()
        If FolderName = "" Then
            Exit Sub
        End If
        sPassArry = FrmConSansyo1.GetInsideFolderFilePass(FolderName, FileExCount)
        ' GetInsideFolderFilePass reports failure through the first element of the returned array
        ' rather than by throwing. FileExCount is then checked separately for a folder with no
        ' matching files.
        If sPassArry(0) = "エラー" Then
            Exit Sub
        End If
        If FileExCount = 0 Then
            MessageBoxCust.Show("このフォルダにはキャリア索道の参照ファイルがありません。", "参照ファイルなし", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The names are listed from the returned paths and the unit choice is applied before Show,
        ' so the window is already filled when it opens.
        Call FrmConSansyo1.SakudouNameShow(sPassArry, FileExCount)
        If rdoKgf.Checked = True Then
            FrmConSansyo1.TaniServe(True)
        Else
            FrmConSansyo1.TaniServe(False)
        End If

        FrmConSansyo1.Show(Me)

    End Sub

    Private Sub tsmKouzaikyoyou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmKouzaikyoyou.Click

        Dim childForm As System.Windows.Forms.Form
        For Each childForm In Me.OwnedForms
            If childForm.Name = "DlgConHelp4" Then
                Exit Sub
            End If
        Next

        Dim dlgHelp As New DlgConHelp4

        If rdoKgf.Checked = True Then
            dlgHelp.TaniServe(True)
        Else
            dlgHelp.TaniServe(False)
        End If

        dlgHelp.Show(Me)
    End Sub


    Private Sub tsmWireMainte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmWireMainte.Click

        Dim dlgResult As DialogResult
        Dim frm As New DMWire.FrmWireMainte
        dlgResult = frm.ShowDialog()
        ' Only a Yes result triggers a reload. The existing table is cleared before dt is replaced
        ' by the result of ClsDB.GetDtWire.
        If DialogResult.Yes = dlgResult Then
            dt.Clear()
            dt = ClsDB.GetDtWire()
            If dt Is Nothing Then
                MsgBox("ワイヤデータ読み込み失敗")
                Application.Exit()
            End If
            ' The selection is reset and the items are emptied before WireCmbMaking builds the
            ' combo again.
            cmbWire.SelectedIndex = -1
            cmbWire.Items.Clear()
            Call WireCmbMaking()
        End If

    End Sub
    Private Sub meChildClose()

        Dim childform As Form
        ' OwnedForms returns an array taken before the loop starts, so closing each form does not
        ' disturb the iteration.
        For Each childform In Me.OwnedForms
            childform.Close()
        Next childform

    End Sub

    Private Sub FrmConInput_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged

        ' sender is read late-bound here, and only a change to hidden closes the owned windows.
        ' Becoming visible again does not reopen them.
        If sender.visible = False Then
            meChildClose()
        End If

    End Sub



End Class
