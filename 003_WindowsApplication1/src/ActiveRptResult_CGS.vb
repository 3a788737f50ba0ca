Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

'****************************************
' 各ワイヤの強度検討
'****************************************

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Declares the Label and Line controls of an ActiveReports 3 report class that is marked
    ''' DesignerGenerated and split into partial files. Every field here is Friend WithEvents, so
    ''' code in the same assembly can read or set any control directly and handle its events through
    ''' Handles clauses. Assigning a new control to one of these fields moves those Handles-bound
    ''' handlers to the new instance. The class also keeps a private wait dialog field and two
    ''' constants: a page count of 11 and the report name.
    ''' </summary>
    Friend WithEvents n_WSCHU As DataDynamics.ActiveReports.Label
    Friend WithEvents Label716 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label715 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label718 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Line178 to Line182 are five separate Line fields with consecutive numbers. The number in a
    ''' serial name like this does not say where the line sits on the page or what it separates, so
    ''' locate a control by its properties before editing it.
    ''' </summary>
    Friend WithEvents Line178 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line179 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line180 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line181 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line182 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label439 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The three Z1_NCHU fields are declared in the order 3, 1, 2. Field order has no effect on how
    ''' the fields are used, so reordering them or adding a fourth does not change behaviour by
    ''' itself.
    ''' </summary>
    Friend WithEvents Z1_NCHU3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Z1_NCHU1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label717 As DataDynamics.ActiveReports.Label
    Friend WithEvents Z1_NCHU2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line183 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Names such as φ_8S1, φ_SCHU and φ_ARUFA begin with a Greek letter, which Visual Basic
    ''' accepts in identifiers. Any edit must keep the file in an encoding that preserves that
    ''' character, or every reference to these controls stops resolving.
    ''' </summary>
    Friend WithEvents φ_8S1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line184 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line185 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line186 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line187 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label721 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label722 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label723 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' φ_ARUFA and φ_arufa1 further down differ by the trailing digit, not by case. Names ignore
    ''' case, so a new φ_Arufa would clash with φ_ARUFA.
    ''' </summary>
    Friend WithEvents φ_SCHU As DataDynamics.ActiveReports.Label
    Friend WithEvents Label720 As DataDynamics.ActiveReports.Label
    Friend WithEvents φ_ARUFA As DataDynamics.ActiveReports.Label
    Friend WithEvents Label725 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line188 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' d_Bunshi and d_Bunbo share the d_ prefix and are declared together. Both are plain Label
    ''' fields, so each one's text is set on its own; nothing in the declarations ties the two
    ''' together.
    ''' </summary>
    Friend WithEvents d_Bunshi As DataDynamics.ActiveReports.Label
    Friend WithEvents d_Bunbo As DataDynamics.ActiveReports.Label
    Friend WithEvents Label726 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label719 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line189 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label724 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label727 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label728 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label729 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line190 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line191 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line192 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line193 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label730 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label731 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label732 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line194 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label733 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label734 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label735 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label736 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label737 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' e_DELECHU, e_S and e_arufa1 share the e_ prefix. Because Visual Basic ignores case, a new
    ''' field named E_S or E_ARUFA1 would collide with these.
    ''' </summary>
    Friend WithEvents e_DELECHU As DataDynamics.ActiveReports.Label
    Friend WithEvents Label739 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label740 As DataDynamics.ActiveReports.Label
    Friend WithEvents e_S As DataDynamics.ActiveReports.Label
    Friend WithEvents Label741 As DataDynamics.ActiveReports.Label
    Friend WithEvents e_arufa1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label743 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label487 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' DD_LL0 and DD_L0 differ by a single L, and H_L0 uses the same ending. All three are separate
    ''' controls.
    ''' </summary>
    Friend WithEvents DD_LL0 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line195 As DataDynamics.ActiveReports.Line
    Friend WithEvents DD_L0 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label744 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line196 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line197 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line198 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line199 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label738 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line200 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label742 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label745 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label746 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label747 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label748 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' ED_L6, ED_Bunbo and ED_S are a separate group from the e_ and d_ fields even though their
    ''' endings overlap. For example, ED_S and e_S differ only in the D, so a typo between them
    ''' still compiles and fills the wrong label.
    ''' </summary>
    Friend WithEvents ED_L6 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line201 As DataDynamics.ActiveReports.Line
    Friend WithEvents ED_Bunbo As DataDynamics.ActiveReports.Label
    Friend WithEvents ED_S As DataDynamics.ActiveReports.Label
    Friend WithEvents Label752 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label753 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label840 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Tb_HT and Tb_TNMAX are typed as Label, not TextBox, despite the Tb prefix. Code that uses
    ''' TextBox-only members on them will not compile.
    ''' </summary>
    Friend WithEvents Tb_HT As DataDynamics.ActiveReports.Label
    Friend WithEvents Label842 As DataDynamics.ActiveReports.Label
    Friend WithEvents Tb_TNMAX As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label677 through Label249 are declared out of numeric order, after the named fields. Adding
    ''' a label with a number already in use, such as Label27, would be a duplicate declaration and
    ''' would not compile.
    ''' </summary>
    Friend WithEvents Label677 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label694 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label192 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label27 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label154 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label196 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label206 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label217 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label218 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label246 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label248 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label29 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label249 As DataDynamics.ActiveReports.Label

    '待機ダイアログボックス
    Dim m_waitDlg As dlgWait
    '現在のページをカウントしているカウンター
    'ページ数
    Private Const PAGE_NUM As Integer = 11

    ''' <summary>
    ''' This text matches the title in the banner comment at the top of the file. Change both
    ''' together so the heading and the constant name the same report.
    ''' </summary>
    Private Const RPT_NAME As String = "各ワイヤの強度検討"


End Class
