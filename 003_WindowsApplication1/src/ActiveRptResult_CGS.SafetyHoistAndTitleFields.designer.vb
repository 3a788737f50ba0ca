Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Friend WithEvents Label827 As DataDynamics.ActiveReports.Label
    Friend WithEvents ww_dm As DataDynamics.ActiveReports.Label
    Friend WithEvents Label829 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label123 As DataDynamics.ActiveReports.Label
    Friend WithEvents W_Pw As DataDynamics.ActiveReports.Label
    Friend WithEvents Label125 As DataDynamics.ActiveReports.Label

    Friend WithEvents w2_Pw As DataDynamics.ActiveReports.Label
    Friend WithEvents Label130 As DataDynamics.ActiveReports.Label
    Friend WithEvents ww_pw1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label131 As DataDynamics.ActiveReports.Label
    Friend WithEvents ww_pw2 As DataDynamics.ActiveReports.Label

    Friend WithEvents lblSakuName As DataDynamics.ActiveReports.Label
    Friend WithEvents lblTyuusyaku As DataDynamics.ActiveReports.Label

    Friend WithEvents Label28 As DataDynamics.ActiveReports.Label
    Friend WithEvents MakiAnzen As DataDynamics.ActiveReports.Label

    Friend WithEvents Label30 As DataDynamics.ActiveReports.Label
    Friend WithEvents SyuAnzen As DataDynamics.ActiveReports.Label

    Friend WithEvents Label26 As DataDynamics.ActiveReports.Label
    Friend WithEvents H_α As DataDynamics.ActiveReports.Label

    Friend WithEvents Picture1 As DataDynamics.ActiveReports.Picture

    Friend WithEvents Label680 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label681 As DataDynamics.ActiveReports.Label

    Friend WithEvents Label2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label31 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label32 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label35 As DataDynamics.ActiveReports.Label

    Friend WithEvents Label49 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label50 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line167 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label76 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label77 As DataDynamics.ActiveReports.Label

    Friend WithEvents Line168 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label78 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label79 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label75 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label51 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label80 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label81 As DataDynamics.ActiveReports.Label

    Friend WithEvents Label124 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label146 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label151 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label157 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label158 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label166 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label176 As DataDynamics.ActiveReports.Label

    Friend WithEvents Line166 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label189 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label190 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line169 As DataDynamics.ActiveReports.Line

    Friend WithEvents SF_TA_o As DataDynamics.ActiveReports.Label
    Friend WithEvents SF_OTT As DataDynamics.ActiveReports.Label
    Friend WithEvents Label202 As DataDynamics.ActiveReports.Label

    Friend WithEvents SF_SFOE As DataDynamics.ActiveReports.Label
    Friend WithEvents Label211 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label215 As DataDynamics.ActiveReports.Label

    Friend WithEvents OukouAnzen As DataDynamics.ActiveReports.Label
    Friend WithEvents Label659 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label660 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label661 As DataDynamics.ActiveReports.Label

    Friend WithEvents Wl_W As DataDynamics.ActiveReports.Label
    Friend WithEvents Label691 As DataDynamics.ActiveReports.Label
    Friend WithEvents Tb_Wl As DataDynamics.ActiveReports.Label
    Friend WithEvents Line160 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label697 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label698 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label701 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label703 As DataDynamics.ActiveReports.Label
    Friend WithEvents Tb_L2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label828 As DataDynamics.ActiveReports.Label
    Friend WithEvents Tb_NM1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Tb_K As DataDynamics.ActiveReports.Label
    Friend WithEvents Label832 As DataDynamics.ActiveReports.Label
    Friend WithEvents Tb_P1N As DataDynamics.ActiveReports.Label
    Friend WithEvents Label834 As DataDynamics.ActiveReports.Label
    Friend WithEvents Tb_P9N As DataDynamics.ActiveReports.Label
    Friend WithEvents Line161 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label836 As DataDynamics.ActiveReports.Label
    Friend WithEvents Tb_Wl_2 As DataDynamics.ActiveReports.Label
End Class
