Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " ActiveReports  Designer generated code "
    Friend WithEvents Label417 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label418 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line120 As DataDynamics.ActiveReports.Line
    Friend WithEvents φ1_hssaku2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label419 As DataDynamics.ActiveReports.Label
    Friend WithEvents φ1_hmsaku As DataDynamics.ActiveReports.Label
    Friend WithEvents Label421 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label422 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label423 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label424 As DataDynamics.ActiveReports.Label
    Friend WithEvents i_T1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label425 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label426 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line121 As DataDynamics.ActiveReports.Line
    Friend WithEvents sf_ta As DataDynamics.ActiveReports.Label
    Friend WithEvents sf_hsakutmax As DataDynamics.ActiveReports.Label
    Friend WithEvents Label427 As DataDynamics.ActiveReports.Label
    Friend WithEvents sf_sf2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label428 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label429 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label430 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label431 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label432 As DataDynamics.ActiveReports.Label
    Friend WithEvents w_wschu As DataDynamics.ActiveReports.Label
    Friend WithEvents Label434 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label435 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label437 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label436 As DataDynamics.ActiveReports.Label
    Friend WithEvents T0_twchu As DataDynamics.ActiveReports.Label
    Friend WithEvents Label438 As DataDynamics.ActiveReports.Label
    Friend WithEvents n_nchu As DataDynamics.ActiveReports.Label
    Friend WithEvents Label440 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label441 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line122 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label442 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label443 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label444 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label445 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label446 As DataDynamics.ActiveReports.Label
    Friend WithEvents z1_zchu As DataDynamics.ActiveReports.Label
    Friend WithEvents Label447 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label448 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label449 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label450 As DataDynamics.ActiveReports.Label
    Friend WithEvents s1_schu As DataDynamics.ActiveReports.Label
    Friend WithEvents Label451 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label452 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label453 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line127 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label454 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label455 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line128 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line129 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line130 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line131 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label456 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label457 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label458 As DataDynamics.ActiveReports.Label
    Friend WithEvents φ1_mchu As DataDynamics.ActiveReports.Label
    Friend WithEvents Label460 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label461 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label462 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label463 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label464 As DataDynamics.ActiveReports.Label
    Friend WithEvents t1_tchu As DataDynamics.ActiveReports.Label
    Friend WithEvents Label465 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label466 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label468 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line132 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label469 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label470 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label471 As DataDynamics.ActiveReports.Label
    Friend WithEvents H_e_delechu As DataDynamics.ActiveReports.Label
    Friend WithEvents Label472 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line133 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label473 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label474 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label475 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label476 As DataDynamics.ActiveReports.Label
#End Region


End Class
