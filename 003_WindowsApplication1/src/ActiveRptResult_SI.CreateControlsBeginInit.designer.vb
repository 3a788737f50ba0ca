Partial Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart2()
		Me.ft_ft = New DataDynamics.ActiveReports.Label
		Me.Label645 = New DataDynamics.ActiveReports.Label
		Me.Tq_w1 = New DataDynamics.ActiveReports.Label
		Me.Label650 = New DataDynamics.ActiveReports.Label
		Me.Label651 = New DataDynamics.ActiveReports.Label
		Me.Tq_l3 = New DataDynamics.ActiveReports.Label
		Me.Label653 = New DataDynamics.ActiveReports.Label
		Me.Label654 = New DataDynamics.ActiveReports.Label
		Me.Tq_oft = New DataDynamics.ActiveReports.Label
		Me.Label646 = New DataDynamics.ActiveReports.Label
		Me.Tq_otq = New DataDynamics.ActiveReports.Label
		Me.Label652 = New DataDynamics.ActiveReports.Label
		Me.Th_w1 = New DataDynamics.ActiveReports.Label
		Me.Label656 = New DataDynamics.ActiveReports.Label
		Me.Label657 = New DataDynamics.ActiveReports.Label
		Me.Th_ht = New DataDynamics.ActiveReports.Label
		Me.Label655 = New DataDynamics.ActiveReports.Label
		Me.Th_oht = New DataDynamics.ActiveReports.Label
		Me.Tt_Tt = New DataDynamics.ActiveReports.Label
		Me.PageBreak10 = New DataDynamics.ActiveReports.PageBreak
		Me.Label658 = New DataDynamics.ActiveReports.Label
		Me.Line162 = New DataDynamics.ActiveReports.Line
		Me.Line163 = New DataDynamics.ActiveReports.Line
		Me.Line164 = New DataDynamics.ActiveReports.Line
		Me.Label663 = New DataDynamics.ActiveReports.Label
		Me.Label664 = New DataDynamics.ActiveReports.Label
		Me.Label666 = New DataDynamics.ActiveReports.Label
		Me.Label667 = New DataDynamics.ActiveReports.Label
		Me.Label668 = New DataDynamics.ActiveReports.Label
		Me.Label669 = New DataDynamics.ActiveReports.Label
		Me.Label670 = New DataDynamics.ActiveReports.Label
		Me.Label671 = New DataDynamics.ActiveReports.Label
		Me.Label672 = New DataDynamics.ActiveReports.Label
		Me.Line165 = New DataDynamics.ActiveReports.Line
		Me.SF_TA3 = New DataDynamics.ActiveReports.Label
		Me.SF_TNMAX = New DataDynamics.ActiveReports.Label
		Me.Label673 = New DataDynamics.ActiveReports.Label
		Me.SF6 = New DataDynamics.ActiveReports.Label
		Me.Label674 = New DataDynamics.ActiveReports.Label
		Me.Label693 = New DataDynamics.ActiveReports.Label
		Me.Label695 = New DataDynamics.ActiveReports.Label
		Me.Line170 = New DataDynamics.ActiveReports.Line
		Me.Label699 = New DataDynamics.ActiveReports.Label
		Me.Label700 = New DataDynamics.ActiveReports.Label
		Me.Label702 = New DataDynamics.ActiveReports.Label
		Me.Line171 = New DataDynamics.ActiveReports.Line
		Me.Ps_Bunshi = New DataDynamics.ActiveReports.Label
		Me.Ps_Bunbo = New DataDynamics.ActiveReports.Label
		Me.Label706 = New DataDynamics.ActiveReports.Label
		Me.Ps_Ps = New DataDynamics.ActiveReports.Label
		Me.Line172 = New DataDynamics.ActiveReports.Line
		Me.Label708 = New DataDynamics.ActiveReports.Label
		Me.Label709 = New DataDynamics.ActiveReports.Label
		Me.Label710 = New DataDynamics.ActiveReports.Label
		Me.Label711 = New DataDynamics.ActiveReports.Label
		Me.Label712 = New DataDynamics.ActiveReports.Label
		Me.Label680 = New DataDynamics.ActiveReports.Label
		Me.Label681 = New DataDynamics.ActiveReports.Label
		Me.W_W2 = New DataDynamics.ActiveReports.Label
		Me.Label683 = New DataDynamics.ActiveReports.Label
		Me.Label687 = New DataDynamics.ActiveReports.Label
		Me.C_W_L5 = New DataDynamics.ActiveReports.Label
		Me.Label704 = New DataDynamics.ActiveReports.Label
		Me.Label705 = New DataDynamics.ActiveReports.Label
		Me.Line176 = New DataDynamics.ActiveReports.Line
		Me.Label707 = New DataDynamics.ActiveReports.Label
		Me.Label713 = New DataDynamics.ActiveReports.Label
		Me.Label714 = New DataDynamics.ActiveReports.Label
		Me.Line177 = New DataDynamics.ActiveReports.Line
		Me.n_PCHU = New DataDynamics.ActiveReports.Label
		Me.n_WSCHU = New DataDynamics.ActiveReports.Label
		Me.Label716 = New DataDynamics.ActiveReports.Label
		Me.Label715 = New DataDynamics.ActiveReports.Label
		Me.Label718 = New DataDynamics.ActiveReports.Label
		Me.Line178 = New DataDynamics.ActiveReports.Line
		Me.Line179 = New DataDynamics.ActiveReports.Line
		Me.Line180 = New DataDynamics.ActiveReports.Line
		Me.Line181 = New DataDynamics.ActiveReports.Line
		Me.Line182 = New DataDynamics.ActiveReports.Line
		Me.Label439 = New DataDynamics.ActiveReports.Label
		Me.Z1_NCHU3 = New DataDynamics.ActiveReports.Label
		Me.Z1_NCHU1 = New DataDynamics.ActiveReports.Label
		Me.Label717 = New DataDynamics.ActiveReports.Label
		Me.Z1_NCHU2 = New DataDynamics.ActiveReports.Label
		Me.Line183 = New DataDynamics.ActiveReports.Line
		Me.φ_8S1 = New DataDynamics.ActiveReports.Label
		Me.Line185 = New DataDynamics.ActiveReports.Line
		Me.Line186 = New DataDynamics.ActiveReports.Line
		Me.Line187 = New DataDynamics.ActiveReports.Line
		Me.Label721 = New DataDynamics.ActiveReports.Label
		Me.Label723 = New DataDynamics.ActiveReports.Label
		Me.φ_SCHU = New DataDynamics.ActiveReports.Label
		Me.Label720 = New DataDynamics.ActiveReports.Label
		Me.φ_ARUFA = New DataDynamics.ActiveReports.Label
		Me.Label725 = New DataDynamics.ActiveReports.Label
		Me.Line188 = New DataDynamics.ActiveReports.Line
		Me.d_Bunshi = New DataDynamics.ActiveReports.Label
		Me.d_Bunbo = New DataDynamics.ActiveReports.Label
		Me.Label726 = New DataDynamics.ActiveReports.Label
		Me.Label719 = New DataDynamics.ActiveReports.Label
		Me.Line189 = New DataDynamics.ActiveReports.Line
		Me.Label724 = New DataDynamics.ActiveReports.Label
		Me.Label727 = New DataDynamics.ActiveReports.Label
		Me.Label728 = New DataDynamics.ActiveReports.Label
		Me.Label729 = New DataDynamics.ActiveReports.Label
		Me.Line190 = New DataDynamics.ActiveReports.Line
		Me.Line191 = New DataDynamics.ActiveReports.Line
		Me.Line192 = New DataDynamics.ActiveReports.Line
		Me.Line193 = New DataDynamics.ActiveReports.Line
		Me.Label730 = New DataDynamics.ActiveReports.Label
		Me.Label731 = New DataDynamics.ActiveReports.Label
		Me.Label732 = New DataDynamics.ActiveReports.Label
		Me.Label733 = New DataDynamics.ActiveReports.Label
		Me.Label734 = New DataDynamics.ActiveReports.Label
		Me.Label735 = New DataDynamics.ActiveReports.Label
		Me.Label736 = New DataDynamics.ActiveReports.Label
		Me.Label737 = New DataDynamics.ActiveReports.Label
		Me.e_DELECHU = New DataDynamics.ActiveReports.Label
		Me.Label739 = New DataDynamics.ActiveReports.Label
		Me.Label740 = New DataDynamics.ActiveReports.Label
		Me.e_S = New DataDynamics.ActiveReports.Label
		Me.Label741 = New DataDynamics.ActiveReports.Label
		Me.e_arufa1 = New DataDynamics.ActiveReports.Label
		Me.Label743 = New DataDynamics.ActiveReports.Label
		Me.Label487 = New DataDynamics.ActiveReports.Label
		Me.DD_LL0 = New DataDynamics.ActiveReports.Label
		Me.Line195 = New DataDynamics.ActiveReports.Line
		Me.DD_L0 = New DataDynamics.ActiveReports.Label
		Me.Label744 = New DataDynamics.ActiveReports.Label
		Me.Line196 = New DataDynamics.ActiveReports.Line
		Me.Line197 = New DataDynamics.ActiveReports.Line
		Me.Line198 = New DataDynamics.ActiveReports.Line
		Me.Line199 = New DataDynamics.ActiveReports.Line
		Me.Label738 = New DataDynamics.ActiveReports.Label
		Me.Label742 = New DataDynamics.ActiveReports.Label
		Me.Label745 = New DataDynamics.ActiveReports.Label
		Me.Label746 = New DataDynamics.ActiveReports.Label
		Me.Label747 = New DataDynamics.ActiveReports.Label
		Me.Label748 = New DataDynamics.ActiveReports.Label
		Me.ED_L6 = New DataDynamics.ActiveReports.Label
		Me.Line201 = New DataDynamics.ActiveReports.Line
		Me.ED_Bunbo = New DataDynamics.ActiveReports.Label
		Me.ED_S = New DataDynamics.ActiveReports.Label
		Me.Label752 = New DataDynamics.ActiveReports.Label
		Me.Label753 = New DataDynamics.ActiveReports.Label
		Me.Label754 = New DataDynamics.ActiveReports.Label
		Me.ED_α = New DataDynamics.ActiveReports.Label
		Me.Label756 = New DataDynamics.ActiveReports.Label
		Me.Label749 = New DataDynamics.ActiveReports.Label
		Me.Line202 = New DataDynamics.ActiveReports.Line
		Me.Label750 = New DataDynamics.ActiveReports.Label
		Me.Label751 = New DataDynamics.ActiveReports.Label
		Me.Label755 = New DataDynamics.ActiveReports.Label
		Me.Label757 = New DataDynamics.ActiveReports.Label
		Me.Label758 = New DataDynamics.ActiveReports.Label
		Me.Label759 = New DataDynamics.ActiveReports.Label
		Me.ET_S = New DataDynamics.ActiveReports.Label
		Me.Label761 = New DataDynamics.ActiveReports.Label
		Me.Label762 = New DataDynamics.ActiveReports.Label
		Me.ET_ARUFA = New DataDynamics.ActiveReports.Label
		Me.Label764 = New DataDynamics.ActiveReports.Label
		Me.ET_C1 = New DataDynamics.ActiveReports.Label
		Me.Label766 = New DataDynamics.ActiveReports.Label
		Me.Line203 = New DataDynamics.ActiveReports.Line
		Me.φ1_Bunbo = New DataDynamics.ActiveReports.Label
		Me.Line205 = New DataDynamics.ActiveReports.Line
		Me.Line206 = New DataDynamics.ActiveReports.Line
		Me.Line207 = New DataDynamics.ActiveReports.Line
		Me.Label763 = New DataDynamics.ActiveReports.Label
		Me.Label767 = New DataDynamics.ActiveReports.Label
		Me.φ_HSCHU = New DataDynamics.ActiveReports.Label
		Me.Label769 = New DataDynamics.ActiveReports.Label
		Me.φ_arufa1 = New DataDynamics.ActiveReports.Label
		Me.Label771 = New DataDynamics.ActiveReports.Label
		Me.Label760 = New DataDynamics.ActiveReports.Label
		Me.Line209 = New DataDynamics.ActiveReports.Line
		Me.Line210 = New DataDynamics.ActiveReports.Line
		Me.Line211 = New DataDynamics.ActiveReports.Line
		Me.P_I = New DataDynamics.ActiveReports.Label
		Me.Label770 = New DataDynamics.ActiveReports.Label
		Me.Label772 = New DataDynamics.ActiveReports.Label
		Me.Label773 = New DataDynamics.ActiveReports.Label
		Me.Label774 = New DataDynamics.ActiveReports.Label
		Me.Label777 = New DataDynamics.ActiveReports.Label
		Me.Label778 = New DataDynamics.ActiveReports.Label
		Me.Label779 = New DataDynamics.ActiveReports.Label
		Me.P_Po = New DataDynamics.ActiveReports.Label
		Me.Label781 = New DataDynamics.ActiveReports.Label
		Me.P_Pr = New DataDynamics.ActiveReports.Label
		Me.Label783 = New DataDynamics.ActiveReports.Label
		Me.Label784 = New DataDynamics.ActiveReports.Label
		Me.Label785 = New DataDynamics.ActiveReports.Label
		Me.Label786 = New DataDynamics.ActiveReports.Label
		Me.P_Pc = New DataDynamics.ActiveReports.Label
		Me.Label788 = New DataDynamics.ActiveReports.Label
		Me.P_Wc = New DataDynamics.ActiveReports.Label
		Me.Label790 = New DataDynamics.ActiveReports.Label
		Me.P_Lk1 = New DataDynamics.ActiveReports.Label
		Me.Line212 = New DataDynamics.ActiveReports.Line
		Me.P_Wp = New DataDynamics.ActiveReports.Label
		Me.Label792 = New DataDynamics.ActiveReports.Label
		Me.P_Ap = New DataDynamics.ActiveReports.Label
		Me.Label794 = New DataDynamics.ActiveReports.Label
		Me.P_Ar = New DataDynamics.ActiveReports.Label
		Me.Label796 = New DataDynamics.ActiveReports.Label
		Me.P_Wh = New DataDynamics.ActiveReports.Label
		Me.Label798 = New DataDynamics.ActiveReports.Label
		Me.P_Ah = New DataDynamics.ActiveReports.Label
		Me.Label800 = New DataDynamics.ActiveReports.Label
		Me.P_Ww = New DataDynamics.ActiveReports.Label
		Me.Label802 = New DataDynamics.ActiveReports.Label
		Me.P_lk2 = New DataDynamics.ActiveReports.Label
		Me.Label776 = New DataDynamics.ActiveReports.Label
		Me.Label780 = New DataDynamics.ActiveReports.Label
		Me.Label782 = New DataDynamics.ActiveReports.Label
		Me.Label787 = New DataDynamics.ActiveReports.Label
		Me.Label789 = New DataDynamics.ActiveReports.Label
		Me.Label791 = New DataDynamics.ActiveReports.Label
		Me.Line213 = New DataDynamics.ActiveReports.Line
		Me.Label793 = New DataDynamics.ActiveReports.Label
		Me.I_uv = New DataDynamics.ActiveReports.Label
		Me.Label797 = New DataDynamics.ActiveReports.Label
		Me.Line214 = New DataDynamics.ActiveReports.Line
		Me.Label799 = New DataDynamics.ActiveReports.Label
		Me.Line123 = New DataDynamics.ActiveReports.Line
		Me.Line124 = New DataDynamics.ActiveReports.Line
		Me.Line125 = New DataDynamics.ActiveReports.Line
		Me.Line126 = New DataDynamics.ActiveReports.Line
		Me.W_WIN = New DataDynamics.ActiveReports.Label
		Me.W_kei = New DataDynamics.ActiveReports.Label
		Me.Label804 = New DataDynamics.ActiveReports.Label
		Me.Label805 = New DataDynamics.ActiveReports.Label
		Me.Label806 = New DataDynamics.ActiveReports.Label
		Me.Label807 = New DataDynamics.ActiveReports.Label
		Me.Label808 = New DataDynamics.ActiveReports.Label
		Me.Label809 = New DataDynamics.ActiveReports.Label
		Me.Label810 = New DataDynamics.ActiveReports.Label
		Me.Label811 = New DataDynamics.ActiveReports.Label
		Me.Label795 = New DataDynamics.ActiveReports.Label
		Me.Label801 = New DataDynamics.ActiveReports.Label
		Me.Line215 = New DataDynamics.ActiveReports.Line
		Me.Label812 = New DataDynamics.ActiveReports.Label
		Me.Label803 = New DataDynamics.ActiveReports.Label
		Me.Po_p1 = New DataDynamics.ActiveReports.Label
		Me.Label815 = New DataDynamics.ActiveReports.Label
		Me.Label816 = New DataDynamics.ActiveReports.Label
		Me.Label813 = New DataDynamics.ActiveReports.Label
		Me.Label814 = New DataDynamics.ActiveReports.Label
		Me.Pr_P3 = New DataDynamics.ActiveReports.Label
		Me.Label817 = New DataDynamics.ActiveReports.Label
		Me.Label818 = New DataDynamics.ActiveReports.Label
		Me.Pc_p2 = New DataDynamics.ActiveReports.Label
		Me.Label819 = New DataDynamics.ActiveReports.Label
		Me.Wc_wo = New DataDynamics.ActiveReports.Label
		Me.Label820 = New DataDynamics.ActiveReports.Label
		Me.Wc_wm = New DataDynamics.ActiveReports.Label
		Me.Label822 = New DataDynamics.ActiveReports.Label
		Me.Lk_l = New DataDynamics.ActiveReports.Label
		Me.Line216 = New DataDynamics.ActiveReports.Line
		Me.Label823 = New DataDynamics.ActiveReports.Label
		Me.Label824 = New DataDynamics.ActiveReports.Label
		Me.Ap_po = New DataDynamics.ActiveReports.Label
		Me.Label825 = New DataDynamics.ActiveReports.Label
		Me.Label827 = New DataDynamics.ActiveReports.Label
		Me.ww_dm = New DataDynamics.ActiveReports.Label
		Me.Label829 = New DataDynamics.ActiveReports.Label
		Me.Line40 = New DataDynamics.ActiveReports.Line
		Me.Line80 = New DataDynamics.ActiveReports.Line
		Me.Line94 = New DataDynamics.ActiveReports.Line
		Me.Line99 = New DataDynamics.ActiveReports.Line
		Me.Line101 = New DataDynamics.ActiveReports.Line
		Me.Line194 = New DataDynamics.ActiveReports.Line
		Me.Line200 = New DataDynamics.ActiveReports.Line
		Me.Label28 = New DataDynamics.ActiveReports.Label
		Me.MakiAnzen = New DataDynamics.ActiveReports.Label
		Me.Label30 = New DataDynamics.ActiveReports.Label
		Me.SyuAnzen = New DataDynamics.ActiveReports.Label
		Me.Label582 = New DataDynamics.ActiveReports.Label
		Me.Line3 = New DataDynamics.ActiveReports.Line
		Me.Label145 = New DataDynamics.ActiveReports.Label
		Me.Label149 = New DataDynamics.ActiveReports.Label
		Me.Line208 = New DataDynamics.ActiveReports.Line
		Me.Label2 = New DataDynamics.ActiveReports.Label
		Me.Label26 = New DataDynamics.ActiveReports.Label
		Me.Label31 = New DataDynamics.ActiveReports.Label
		Me.Label32 = New DataDynamics.ActiveReports.Label
		Me.Label35 = New DataDynamics.ActiveReports.Label
		Me.Label49 = New DataDynamics.ActiveReports.Label
		Me.Label50 = New DataDynamics.ActiveReports.Label
		Me.Label51 = New DataDynamics.ActiveReports.Label
		Me.Line166 = New DataDynamics.ActiveReports.Line
		Me.Label75 = New DataDynamics.ActiveReports.Label
		Me.Label76 = New DataDynamics.ActiveReports.Label
		Me.Line167 = New DataDynamics.ActiveReports.Line
		Me.Label77 = New DataDynamics.ActiveReports.Label
		Me.Label821 = New DataDynamics.ActiveReports.Label
		Me.ww_do = New DataDynamics.ActiveReports.Label
		Me.Label249 = New DataDynamics.ActiveReports.Label
		Me.Label78 = New DataDynamics.ActiveReports.Label
		Me.Label79 = New DataDynamics.ActiveReports.Label
		Me.Label80 = New DataDynamics.ActiveReports.Label
		Me.Line100 = New DataDynamics.ActiveReports.Line
		Me.Label81 = New DataDynamics.ActiveReports.Label
		Me.Label518 = New DataDynamics.ActiveReports.Label
		Me.Label675 = New DataDynamics.ActiveReports.Label
		Me.Label722 = New DataDynamics.ActiveReports.Label
		Me.Line184 = New DataDynamics.ActiveReports.Line
		Me.Line144 = New DataDynamics.ActiveReports.Line
		Me.Label765 = New DataDynamics.ActiveReports.Label
		Me.Line204 = New DataDynamics.ActiveReports.Line
		Me.Label467 = New DataDynamics.ActiveReports.Label
		Me.Label676 = New DataDynamics.ActiveReports.Label
		Me.Line168 = New DataDynamics.ActiveReports.Line
		Me.Label614 = New DataDynamics.ActiveReports.Label
		Me.Line9 = New DataDynamics.ActiveReports.Line
		Me.Label678 = New DataDynamics.ActiveReports.Label
		Me.Label679 = New DataDynamics.ActiveReports.Label
		Me.SF_TA_o = New DataDynamics.ActiveReports.Label
		Me.Line169 = New DataDynamics.ActiveReports.Line
		Me.SF_OTT = New DataDynamics.ActiveReports.Label
		Me.Label685 = New DataDynamics.ActiveReports.Label
		Me.SF_SFOE = New DataDynamics.ActiveReports.Label
		Me.Label688 = New DataDynamics.ActiveReports.Label
		Me.Label689 = New DataDynamics.ActiveReports.Label
		Me.OukouAnzen = New DataDynamics.ActiveReports.Label
		Me.Label659 = New DataDynamics.ActiveReports.Label
		Me.Label660 = New DataDynamics.ActiveReports.Label
		Me.Label661 = New DataDynamics.ActiveReports.Label
		Me.Wl_W = New DataDynamics.ActiveReports.Label
		Me.Label665 = New DataDynamics.ActiveReports.Label
		Me.Label682 = New DataDynamics.ActiveReports.Label
		Me.Wl_Wl = New DataDynamics.ActiveReports.Label
		Me.Label686 = New DataDynamics.ActiveReports.Label
		Me.Label690 = New DataDynamics.ActiveReports.Label
		Me.Label691 = New DataDynamics.ActiveReports.Label
		Me.Tb_Wl = New DataDynamics.ActiveReports.Label
		Me.Label694 = New DataDynamics.ActiveReports.Label
		Me.Label696 = New DataDynamics.ActiveReports.Label
		Me.Line160 = New DataDynamics.ActiveReports.Line
		Me.Label697 = New DataDynamics.ActiveReports.Label
		Me.Label698 = New DataDynamics.ActiveReports.Label
		Me.Label701 = New DataDynamics.ActiveReports.Label
		Me.Label703 = New DataDynamics.ActiveReports.Label
		Me.Tb_L2 = New DataDynamics.ActiveReports.Label
		Me.Label828 = New DataDynamics.ActiveReports.Label
		Me.Tb_NM1 = New DataDynamics.ActiveReports.Label
		Me.Tb_K = New DataDynamics.ActiveReports.Label
		Me.Label832 = New DataDynamics.ActiveReports.Label
		Me.Tb_P1N = New DataDynamics.ActiveReports.Label
		Me.Label834 = New DataDynamics.ActiveReports.Label
		Me.Tb_P9N = New DataDynamics.ActiveReports.Label
		Me.Line161 = New DataDynamics.ActiveReports.Line
		Me.Label836 = New DataDynamics.ActiveReports.Label
		Me.Tb_Wl_2 = New DataDynamics.ActiveReports.Label
		Me.Label838 = New DataDynamics.ActiveReports.Label
		Me.Label839 = New DataDynamics.ActiveReports.Label
		Me.Label840 = New DataDynamics.ActiveReports.Label
		Me.Tb_HT = New DataDynamics.ActiveReports.Label
		Me.Label842 = New DataDynamics.ActiveReports.Label
		Me.Tb_TNMAX = New DataDynamics.ActiveReports.Label
		Me.Label844 = New DataDynamics.ActiveReports.Label
		Me.Line173 = New DataDynamics.ActiveReports.Line
		Me.Line174 = New DataDynamics.ActiveReports.Line
		Me.Line32 = New DataDynamics.ActiveReports.Line
		Me.Line116 = New DataDynamics.ActiveReports.Line
		Me.Label662 = New DataDynamics.ActiveReports.Label
		Me.Label677 = New DataDynamics.ActiveReports.Label
		Me.Label684 = New DataDynamics.ActiveReports.Label
		Me.Label639 = New DataDynamics.ActiveReports.Label
		Me.Label640 = New DataDynamics.ActiveReports.Label
		Me.Label239 = New DataDynamics.ActiveReports.Label
		Me.Label29 = New DataDynamics.ActiveReports.Label
		Me.Label835 = New DataDynamics.ActiveReports.Label
		Me.Label768 = New DataDynamics.ActiveReports.Label
		CType(Me.rptDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.H_h2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.H_Sijiten, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.H_L0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.H_h1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.H_L1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.H_KeikanNo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.H_α, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SyuWire, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OuWire, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.MakiWire, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_Ds, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_As, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_Ws, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_Ts, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_Es, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_Do, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_Ao, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_Wo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_To, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_Eo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_Dm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_Am, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_Wm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_Tm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_Em, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_N, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_S, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_P1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_P2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_P3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_ht, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_h, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_Lo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_t, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_Ah, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_Ar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_uv, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_v, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.r_η, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSakuName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblTyuusyaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label638, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label692, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label826, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label830, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label831, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label833, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label633, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label358, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label775, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.MaxKeikan, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Kentou3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.a_i_ℓ, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.a_i_β1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.a_ii_W01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.a_i_β2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.a_i_β3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.a_ii_W02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.a_ii_W03, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.a_i_L, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.a_iii_w1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.a_iii_w2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label135, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.iv_φ01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.iv_φ02, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label139, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.iv_φ03, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label140, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label144, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label147, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label143, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.b_i_w1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.b_i_w2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label152, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label153, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label154, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label155, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label156, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.b_i_w3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label159, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label160, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label161, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label162, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label163, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.a_iv_t01, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label166, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label173, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label170, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label172, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label177, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.b_ii_w21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label180, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label181, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label182, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label184, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label185, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label188, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_i_p1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label187, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_i_p2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label191, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_i_p3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_i_p4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label195, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label196, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_i_p5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label199, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_i_p6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label200, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label201, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_i_p1n, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label205, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_i_p9n, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label208, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label209, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_i_p8n, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_i_w23n, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label217, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label218, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label219, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label221, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_i_Lk1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label224, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label225, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label226, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_i_wp1n, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label229, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label230, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label232, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_i_Ar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label233, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label234, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label235, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label236, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label237, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label238, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label240, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label241, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_i_AH, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label242, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label244, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label245, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label246, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_i_D23N, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label248, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label247, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label203, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label216, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label222, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label228, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label251, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label252, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_ii_pchu, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label253, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label254, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_ii_i1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_i_idk, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label256, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label255, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label257, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label258, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label259, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label260, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.a_2_wwsaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label261, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label262, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.a_2_l5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label263, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.a_2_wssaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label265, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label266, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label267, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label268, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.b_2_wssaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label270, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.b_2_faio, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label272, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.b_2_twsaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label269, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label271, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_2_psaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_2_wssaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label276, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c_2_nsaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label273, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label275, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label277, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label278, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label279, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label280, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label281, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label282, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label283, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label284, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label285, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label286, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.d_2_nsaku3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.d_2_nsaku1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label288, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.d_2_nsaku2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label289, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label287, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label290, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label291, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label292, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.e_2_s1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label293, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label294, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label295, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label296, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label297, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label298, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label299, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label301, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label302, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.f_2_ssaku1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label303, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.f_2_arufa1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label305, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label306, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.f_2_ssaku2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label304, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label307, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label308, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label309, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.g_2_t1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label310, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label311, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label312, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label313, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label314, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label315, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label316, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label317, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.h_i_Bunshi, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.h_i_Bunbo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label318, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label319, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label320, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label321, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label322, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label323, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label324, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label325, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label326, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label327, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label328, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label329, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label330, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label331, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label332, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label333, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label334, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label335, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label336, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label337, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label338, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label339, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label340, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label343, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label344, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label346, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.h_i_dele, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.h_i_s2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label341, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label342, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label348, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.h_i_arufa1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label350, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label351, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.h_i_ee, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label347, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label349, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label352, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label353, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label354, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label355, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label356, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ii_2_dl1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ii_2_l3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label357, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ii_2_l6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label364, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label365, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label366, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label367, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label369, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label370, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label371, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label372, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label359, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label361, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label362, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label363, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label374, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label375, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label376, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ii_1_l61, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ii_1_l62, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ii_2_s2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label368, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label373, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label379, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ii_2_arufa1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label381, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label360, System.ComponentModel.ISupportInitialize).BeginInit()
	End Sub

End Class
