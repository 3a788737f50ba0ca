Option Strict Off
Option Explicit On
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

''' <summary>
''' Prints a calculation table as one bordered grid of nine labels in the single Detail section,
''' with no data source bound. FetchData supplies the records: each call advances cnt, the first
''' call fills the header text, and later calls format the values from row cnt-2 of g_KenKeidt and
''' g_RikakuKekkadt_SI. Both tables must be filled before the report runs. cnt is only ever
''' incremented, so each run needs a new instance.
''' </summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class ActiveRptRikakuCal
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Counts FetchData calls on this instance. Record 1 is the header row, and record n is span
    ''' row n-2.
    ''' </summary>
    Dim cnt As Integer = 0

    ''' <summary>
    ''' ActiveReports raises this before each Detail record. Setting EOF False prints the labels as
    ''' they are left here, and setting EOF True stops the report.
    ''' </summary>
    Private Sub ActiveRptRikakuCal_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        cnt = cnt + 1
        ' Allows one header record plus one record per row. For example, 3 rows print records 1 to
        ' 4, and call 5 ends the report. An empty table prints only the header.
        If cnt > g_KenKeidt.Rows.Count + 1 Then
            eArgs.EOF = True
            ' Returning here leaves the labels untouched on the ending call, when row cnt-2 would
            ' be one past the last row.
            Exit Sub
        Else
            eArgs.EOF = False
        End If

        ' The header is printed as a Detail record, so it appears once at the top of the table,
        ' not on every page.
        If cnt = 1 Then
            kno.Text = "NO"
            Rika_k1.Text = "距離係数          k1"
            Rika_x.Text = "水平距離           (m)"
            Rika_m1.Text = "線形係数          m1"
            Rika_fx1.Text = "無負荷弛度        fx1(m)"
            Rika_v1.Text = "増垂係数           V1"
            Rika_ff1.Text = "載荷弛度          ff1(m)"
            Rika_ff11.Text = "補正弛度         ff1' (m)"
            Rika_c.Text = "離隔距離           c(m)"
        Else
            ' The two tables are read at the same index, so g_RikakuKekkadt_SI needs at least as
            ' many rows as g_KenKeidt.
            kno.Text = Format(g_KenKeidt.Rows(cnt - 2).Item("KNO"), "#0")
            ' "#0.00" rounds to two decimals, for example 12.345 becomes "12.35" and 0.5 becomes
            ' "0.50".
            Rika_k1.Text = Format(g_RikakuKekkadt_SI.Rows(cnt - 2).Item("K2"), "#0.00")
            Rika_x.Text = Format(g_KenKeidt.Rows(cnt - 2).Item("LS"), "#0.00")
            Rika_m1.Text = Format(g_RikakuKekkadt_SI.Rows(cnt - 2).Item("M2"), "#0.00")
            Rika_fx1.Text = Format(g_RikakuKekkadt_SI.Rows(cnt - 2).Item("FX2"), "#0.00")
            Rika_v1.Text = Format(g_RikakuKekkadt_SI.Rows(cnt - 2).Item("V2"), "#0.00")
            Rika_ff1.Text = Format(g_RikakuKekkadt_SI.Rows(cnt - 2).Item("FF2"), "#0.00")
            Rika_ff11.Text = Format(g_RikakuKekkadt_SI.Rows(cnt - 2).Item("FF3"), "#0.00")
            Rika_c.Text = Format(g_RikakuKekkadt_SI.Rows(cnt - 2).Item("C1"), "#0.00")
          End If

    End Sub

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    'メモ: メソッドは、コンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更します。
    'コードエディタを使用して変更しないでください。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' The labels sit edge to edge. kno spans 0.349 to 0.796, and each 0.728-wide column starts
    ''' where the previous one ends, so Rika_c ends near 6.622, inside the PrintWidth of 6.693. The
    ''' Detail height equals the label height, so the rows stack into a grid.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
      Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ActiveRptRikakuCal))
      Me.Detail = New DataDynamics.ActiveReports.Detail()
      Me.Rika_ff1 = New DataDynamics.ActiveReports.Label()
      Me.Rika_m1 = New DataDynamics.ActiveReports.Label()
      Me.Rika_x = New DataDynamics.ActiveReports.Label()
      Me.Rika_v1 = New DataDynamics.ActiveReports.Label()
      Me.Rika_fx1 = New DataDynamics.ActiveReports.Label()
      Me.Rika_k1 = New DataDynamics.ActiveReports.Label()
      Me.Rika_ff11 = New DataDynamics.ActiveReports.Label()
      Me.kno = New DataDynamics.ActiveReports.Label()
      Me.Rika_c = New DataDynamics.ActiveReports.Label()
      CType(Me.Rika_ff1,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Rika_m1,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Rika_x,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Rika_v1,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Rika_fx1,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Rika_k1,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Rika_ff11,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.kno,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Rika_c,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
      '
      'Detail
      '
      Me.Detail.ColumnSpacing = 0!
      Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Rika_ff1, Me.Rika_m1, Me.Rika_x, Me.Rika_v1, Me.Rika_fx1, Me.Rika_k1, Me.Rika_ff11, Me.kno, Me.Rika_c})
      Me.Detail.Height = 0.3543307!
      Me.Detail.Name = "Detail"
      '
      'Rika_ff1
      '
      Me.Rika_ff1.Border.BottomColor = System.Drawing.Color.Black
      Me.Rika_ff1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_ff1.Border.LeftColor = System.Drawing.Color.Black
      Me.Rika_ff1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_ff1.Border.RightColor = System.Drawing.Color.Black
      Me.Rika_ff1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_ff1.Border.TopColor = System.Drawing.Color.Black
      Me.Rika_ff1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_ff1.Height = 0.3543307!
      Me.Rika_ff1.HyperLink = Nothing
      Me.Rika_ff1.Left = 4.4375!
      Me.Rika_ff1.Name = "Rika_ff1"
      Me.Rika_ff1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "& _ 
        ""
      Me.Rika_ff1.Text = "載荷弛度          ff1(m)"
      Me.Rika_ff1.Top = 4.10378E-05!
      Me.Rika_ff1.Width = 0.7283465!
      '
      'Rika_m1
      '
      Me.Rika_m1.Border.BottomColor = System.Drawing.Color.Black
      Me.Rika_m1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_m1.Border.LeftColor = System.Drawing.Color.Black
      Me.Rika_m1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_m1.Border.RightColor = System.Drawing.Color.Black
      Me.Rika_m1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_m1.Border.TopColor = System.Drawing.Color.Black
      Me.Rika_m1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_m1.Height = 0.3543307!
      Me.Rika_m1.HyperLink = Nothing
      Me.Rika_m1.Left = 2.252461!
      Me.Rika_m1.Name = "Rika_m1"
      Me.Rika_m1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "& _ 
        ""
      Me.Rika_m1.Text = "線形係数          m1"
      Me.Rika_m1.Top = 4.10378E-05!
      Me.Rika_m1.Width = 0.7283465!
      '
      'Rika_x
      '
      Me.Rika_x.Border.BottomColor = System.Drawing.Color.Black
      Me.Rika_x.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_x.Border.LeftColor = System.Drawing.Color.Black
      Me.Rika_x.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_x.Border.RightColor = System.Drawing.Color.Black
      Me.Rika_x.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_x.Border.TopColor = System.Drawing.Color.Black
      Me.Rika_x.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_x.Height = 0.3543307!
      Me.Rika_x.HyperLink = Nothing
      Me.Rika_x.Left = 1.524114!
      Me.Rika_x.Name = "Rika_x"
      Me.Rika_x.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "& _ 
        ""
      Me.Rika_x.Text = "水平距離           (m)"
      Me.Rika_x.Top = 4.10378E-05!
      Me.Rika_x.Width = 0.7283465!
      '
      'Rika_v1
      '
      Me.Rika_v1.Border.BottomColor = System.Drawing.Color.Black
      Me.Rika_v1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_v1.Border.LeftColor = System.Drawing.Color.Black
      Me.Rika_v1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_v1.Border.RightColor = System.Drawing.Color.Black
      Me.Rika_v1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_v1.Border.TopColor = System.Drawing.Color.Black
      Me.Rika_v1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_v1.Height = 0.3543307!
      Me.Rika_v1.HyperLink = Nothing
      Me.Rika_v1.Left = 3.709154!
      Me.Rika_v1.Name = "Rika_v1"
      Me.Rika_v1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "& _ 
        ""
      Me.Rika_v1.Text = "増垂係数           V1"
      Me.Rika_v1.Top = 4.10378E-05!
      Me.Rika_v1.Width = 0.7283465!
      '
      'Rika_fx1
      '
      Me.Rika_fx1.Border.BottomColor = System.Drawing.Color.Black
      Me.Rika_fx1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_fx1.Border.LeftColor = System.Drawing.Color.Black
      Me.Rika_fx1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_fx1.Border.RightColor = System.Drawing.Color.Black
      Me.Rika_fx1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_fx1.Border.TopColor = System.Drawing.Color.Black
      Me.Rika_fx1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_fx1.Height = 0.3543307!
      Me.Rika_fx1.HyperLink = Nothing
      Me.Rika_fx1.Left = 2.980807!
      Me.Rika_fx1.Name = "Rika_fx1"
      Me.Rika_fx1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "& _ 
        ""
      Me.Rika_fx1.Text = "無負荷弛度         fx1(m)"
      Me.Rika_fx1.Top = 4.10378E-05!
      Me.Rika_fx1.Width = 0.7283465!
      '
      'Rika_k1
      '
      Me.Rika_k1.Border.BottomColor = System.Drawing.Color.Black
      Me.Rika_k1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_k1.Border.LeftColor = System.Drawing.Color.Black
      Me.Rika_k1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_k1.Border.RightColor = System.Drawing.Color.Black
      Me.Rika_k1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_k1.Border.TopColor = System.Drawing.Color.Black
      Me.Rika_k1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_k1.Height = 0.3543307!
      Me.Rika_k1.HyperLink = Nothing
      Me.Rika_k1.Left = 0.795768!
      Me.Rika_k1.Name = "Rika_k1"
      Me.Rika_k1.Style = "text-decoration: none; text-align: center; font-weight: normal; font-style: normal"& _ 
    "; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
      Me.Rika_k1.Text = "距離係数        k1"
      Me.Rika_k1.Top = 4.10378E-05!
      Me.Rika_k1.Width = 0.7283465!
      '
      'Rika_ff11
      '
      Me.Rika_ff11.Border.BottomColor = System.Drawing.Color.Black
      Me.Rika_ff11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_ff11.Border.LeftColor = System.Drawing.Color.Black
      Me.Rika_ff11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_ff11.Border.RightColor = System.Drawing.Color.Black
      Me.Rika_ff11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_ff11.Border.TopColor = System.Drawing.Color.Black
      Me.Rika_ff11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_ff11.Height = 0.3543307!
      Me.Rika_ff11.HyperLink = Nothing
      Me.Rika_ff11.Left = 5.165846!
      Me.Rika_ff11.Name = "Rika_ff11"
      Me.Rika_ff11.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "& _ 
        ""
      Me.Rika_ff11.Text = "補正弛度           ff1' (m)"
      Me.Rika_ff11.Top = 4.10378E-05!
      Me.Rika_ff11.Width = 0.7283465!
      '
      'kno
      '
      Me.kno.Border.BottomColor = System.Drawing.Color.Black
      Me.kno.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.kno.Border.LeftColor = System.Drawing.Color.Black
      Me.kno.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.kno.Border.RightColor = System.Drawing.Color.Black
      Me.kno.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.kno.Border.TopColor = System.Drawing.Color.Black
      Me.kno.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.kno.Height = 0.3543307!
      Me.kno.HyperLink = Nothing
      Me.kno.Left = 0.3486715!
      Me.kno.Name = "kno"
      Me.kno.Style = "text-decoration: none; text-align: center; font-weight: normal; font-style: normal"& _ 
    "; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
      Me.kno.Text = "NO"
      Me.kno.Top = 4.10378E-05!
      Me.kno.Width = 0.4470965!
      '
      'Rika_c
      '
      Me.Rika_c.Border.BottomColor = System.Drawing.Color.Black
      Me.Rika_c.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_c.Border.LeftColor = System.Drawing.Color.Black
      Me.Rika_c.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_c.Border.RightColor = System.Drawing.Color.Black
      Me.Rika_c.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_c.Border.TopColor = System.Drawing.Color.Black
      Me.Rika_c.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
      Me.Rika_c.Height = 0.3543307!
      Me.Rika_c.HyperLink = Nothing
      Me.Rika_c.Left = 5.894193!
      Me.Rika_c.Name = "Rika_c"
      Me.Rika_c.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "& _ 
        ""
      Me.Rika_c.Text = "離隔距離          c(m)"
      Me.Rika_c.Top = 4.10378E-05!
      Me.Rika_c.Width = 0.7283465!
      '
      'ActiveRptRikakuCal
      '
      Me.MasterReport = false
      Me.PageSettings.DefaultPaperSize = false
      Me.PageSettings.Margins.Bottom = 0.3937008!
      Me.PageSettings.Margins.Left = 0.7874016!
      Me.PageSettings.Margins.Right = 0.3937008!
      Me.PageSettings.Margins.Top = 0.3937008!
      Me.PageSettings.MirrorMargins = true
      Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
      Me.PageSettings.PaperHeight = 11.69291!
      Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
      Me.PageSettings.PaperWidth = 8.267716!
      Me.PrintWidth = 6.692914!
      Me.Sections.Add(Me.Detail)
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font"& _ 
            "-family: ""ＭＳ 明朝""; font-size: 9pt; ddo-char-set: 204; ", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ddo-char-set: 186; ", "Heading1", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ddo-char-set: 186; ", "Heading2", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 186; ", "Heading3", "Normal"))
      CType(Me.Rika_ff1,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Rika_m1,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Rika_x,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Rika_v1,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Rika_fx1,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Rika_k1,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Rika_ff11,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.kno,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Rika_c,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me,System.ComponentModel.ISupportInitialize).EndInit

    End Sub
    Friend WithEvents Rika_ff1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Rika_m1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Rika_x As DataDynamics.ActiveReports.Label
    Friend WithEvents Rika_v1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Rika_fx1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Rika_k1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Rika_ff11 As DataDynamics.ActiveReports.Label
    Friend WithEvents kno As DataDynamics.ActiveReports.Label
    Friend WithEvents Rika_c As DataDynamics.ActiveReports.Label
End Class
