Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        CType(Me.Label463, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t1_tchu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label471, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_e_delechu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label473, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label475, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label476, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label477, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label478, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label479, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label482, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label485, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.εe_eechu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label420, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label433, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label459, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label490, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_l6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label498, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label499, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label502, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label503, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.εd_ED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label505, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label509, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label512, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label513, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label514, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label515, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label516, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label517, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.εt_ET, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.εt_edchu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_hschu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label519, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label520, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label521, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label522, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label523, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label524, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label525, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label527, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label528, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label529, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_hmchu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label530, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T1_hchutmax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label535, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label504, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label537, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label538, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label543, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label544, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label545, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label546, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label547, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label548, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label549, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label550, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label551, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label552, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label553, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label554, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label555, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_p, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label560, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kenNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label556, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label559, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label561, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label562, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label563, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label564, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label565, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label566, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label567, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label568, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label569, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label570, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label571, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label572, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label576, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label577, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label578, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label583, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label584, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label587, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label588, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label593, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label594, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label596, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label597, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label598, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_n_p, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_n_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label603, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label604, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label605, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label606, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label617, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label618, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label620, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label621, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label622, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label623, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label624, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.w_wwsaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label626, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.w_l5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label625, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.w_wssaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wc_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label629, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wc_w23n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_n_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label599, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tanθ_arufa1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tanθ_s2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label636, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tanθ_nsaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label637, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tanθ_otans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.θ_osita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label635, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pt_p1n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pt_p8n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label639, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pt_p9n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label640, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pt_w23n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label641, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pt_l5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label643, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pt_opt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label644, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tp_opt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tp_osita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label647, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label649, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tp_Tp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tu_Tu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ft_ft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tq_w1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tq_l3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label653, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tq_oft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label646, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tq_otq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Th_w1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label656, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Th_ht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label655, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Th_oht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tt_Tt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label663, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label664, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label666, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label667, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label668, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label671, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label672, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF_TA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF_TNMAX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label673, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label674, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label693, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label695, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label699, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label700, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label702, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label706, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ps_Ps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label708, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label709, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label710, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label711, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label712, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.W_W2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label683, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_W_L5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label704, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label705, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label707, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label713, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label714, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_PCHU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_WSCHU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label716, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label715, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label718, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label439, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Z1_NCHU3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Z1_NCHU1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label717, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Z1_NCHU2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.φ_8S1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label721, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label722, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label723, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.φ_SCHU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label720, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.φ_ARUFA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_Bunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_Bunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label726, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label719, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label724, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label727, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label728, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label729, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label730, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label731, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label732, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label733, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label734, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label735, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label736, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label737, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.e_DELECHU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label739, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label740, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.e_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.e_arufa1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label743, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DD_LL0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DD_L0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label744, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label738, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label742, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label745, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label746, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label747, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label748, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ED_L6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ED_Bunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ED_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label752, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label753, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label754, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ED_α, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label756, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label749, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label750, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label751, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label755, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label757, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label758, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label759, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ET_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label762, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ET_ARUFA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label764, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ET_C1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label766, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.φ1_Bunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label763, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label767, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.φ_HSCHU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label769, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.φ_arufa1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label771, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label770, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label772, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label773, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label774, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label777, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label778, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label779, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Po, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label781, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Pr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label783, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label784, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label785, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label786, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Pc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label788, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Wc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label790, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Lk1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Wp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label792, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Ap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label794, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Ar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label796, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Wh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label798, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Ah, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label800, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Ww, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label802, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_lk2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label789, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label791, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label793, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I_uv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label797, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label799, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.W_WIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.W_kei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label804, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label806, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label807, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label809, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label810, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label811, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label795, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_i_p1n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_i_p9n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_i_p8n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_i_w23n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_i_Lk1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label226, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_i_AH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_i_D23N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label801, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label812, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label803, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wc_wo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label820, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wc_wm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label822, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lk_l, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label823, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label824, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ap_po, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label825, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label821, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ww_do, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label827, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ww_dm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label829, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.W_Pw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.w2_Pw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ww_pw1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ww_pw2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MakiAnzen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyuAnzen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label680, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label681, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label765, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label590, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF_TA_o, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF_OTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF_SFOE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OukouAnzen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label660, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label661, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wl_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label691, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tb_Wl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label697, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label698, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label701, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label703, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tb_L2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label828, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tb_NM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tb_K, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label832, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tb_P1N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label834, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tb_P9N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label836, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tb_Wl_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label840, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tb_HT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label842, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tb_TNMAX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label677, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label694, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.rptDateTime})
        Me.PageHeader.Height = 0.2083333!
        Me.PageHeader.Name = "PageHeader"
        '
        'rptDateTime
        '
        Me.rptDateTime.Border.BottomColor = System.Drawing.Color.Black
        Me.rptDateTime.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptDateTime.Border.LeftColor = System.Drawing.Color.Black
        Me.rptDateTime.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptDateTime.Border.RightColor = System.Drawing.Color.Black
        Me.rptDateTime.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptDateTime.Border.TopColor = System.Drawing.Color.Black
        Me.rptDateTime.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptDateTime.Height = 0.1979167!
        Me.rptDateTime.Left = 5.433071!
        Me.rptDateTime.Name = "rptDateTime"
        Me.rptDateTime.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ 明朝; vertical-align: middl" & _
            "e; "
        Me.rptDateTime.Text = "平成@@年@@月@@日"
        Me.rptDateTime.Top = 0!
        Me.rptDateTime.Width = 1.354167!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.H_h2, Me.H_Sijiten, Me.H_L0, Me.H_h1, Me.H_L1, Me.H_KeikanNo, Me.H_α})
        Me.Detail.Height = 0.2637796!
        Me.Detail.Name = "Detail"
        '
        'H_h2
        '
        Me.H_h2.Border.BottomColor = System.Drawing.Color.Black
        Me.H_h2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_h2.Border.LeftColor = System.Drawing.Color.Black
        Me.H_h2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_h2.Border.RightColor = System.Drawing.Color.Black
        Me.H_h2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_h2.Border.TopColor = System.Drawing.Color.Black
        Me.H_h2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_h2.Height = 0.2637796!
        Me.H_h2.HyperLink = Nothing
        Me.H_h2.Left = 5.541667!
        Me.H_h2.Name = "H_h2"
        Me.H_h2.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.H_h2.Text = "h2             (m)"
        Me.H_h2.Top = 0!
        Me.H_h2.Width = 0.8228346!
        '
        'H_Sijiten
        '
        Me.H_Sijiten.Border.BottomColor = System.Drawing.Color.Black
        Me.H_Sijiten.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_Sijiten.Border.LeftColor = System.Drawing.Color.Black
        Me.H_Sijiten.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_Sijiten.Border.RightColor = System.Drawing.Color.Black
        Me.H_Sijiten.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_Sijiten.Border.TopColor = System.Drawing.Color.Black
        Me.H_Sijiten.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_Sijiten.Height = 0.2637796!
        Me.H_Sijiten.HyperLink = Nothing
        Me.H_Sijiten.Left = 2.25!
        Me.H_Sijiten.Name = "H_Sijiten"
        Me.H_Sijiten.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.H_Sijiten.Text = "支持点高低差       (m)"
        Me.H_Sijiten.Top = 0!
        Me.H_Sijiten.Width = 0.8228346!
        '
        'H_L0
        '
        Me.H_L0.Border.BottomColor = System.Drawing.Color.Black
        Me.H_L0.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_L0.Border.LeftColor = System.Drawing.Color.Black
        Me.H_L0.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_L0.Border.RightColor = System.Drawing.Color.Black
        Me.H_L0.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_L0.Border.TopColor = System.Drawing.Color.Black
        Me.H_L0.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_L0.Height = 0.2637796!
        Me.H_L0.HyperLink = Nothing
        Me.H_L0.Left = 1.427084!
        Me.H_L0.Name = "H_L0"
        Me.H_L0.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.H_L0.Text = "径間長ℓ0         (m)"
        Me.H_L0.Top = 0!
        Me.H_L0.Width = 0.8228346!
        '
        'H_h1
        '
        Me.H_h1.Border.BottomColor = System.Drawing.Color.Black
        Me.H_h1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_h1.Border.LeftColor = System.Drawing.Color.Black
        Me.H_h1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_h1.Border.RightColor = System.Drawing.Color.Black
        Me.H_h1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_h1.Border.TopColor = System.Drawing.Color.Black
        Me.H_h1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_h1.Height = 0.2637796!
        Me.H_h1.HyperLink = Nothing
        Me.H_h1.Left = 4.71875!
        Me.H_h1.Name = "H_h1"
        Me.H_h1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.H_h1.Text = "h1           (m)"
        Me.H_h1.Top = 0!
        Me.H_h1.Width = 0.8228346!
        '
        'H_L1
        '
        Me.H_L1.Border.BottomColor = System.Drawing.Color.Black
        Me.H_L1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_L1.Border.LeftColor = System.Drawing.Color.Black
        Me.H_L1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_L1.Border.RightColor = System.Drawing.Color.Black
        Me.H_L1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_L1.Border.TopColor = System.Drawing.Color.Black
        Me.H_L1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_L1.Height = 0.2637796!
        Me.H_L1.HyperLink = Nothing
        Me.H_L1.Left = 3.895834!
        Me.H_L1.Name = "H_L1"
        Me.H_L1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.H_L1.Text = "ℓ1          (m)"
        Me.H_L1.Top = 0!
        Me.H_L1.Width = 0.8228346!
        '
        'H_KeikanNo
        '
        Me.H_KeikanNo.Border.BottomColor = System.Drawing.Color.Black
        Me.H_KeikanNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_KeikanNo.Border.LeftColor = System.Drawing.Color.Black
        Me.H_KeikanNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_KeikanNo.Border.RightColor = System.Drawing.Color.Black
        Me.H_KeikanNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_KeikanNo.Border.TopColor = System.Drawing.Color.Black
        Me.H_KeikanNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_KeikanNo.Height = 0.2637796!
        Me.H_KeikanNo.HyperLink = Nothing
        Me.H_KeikanNo.Left = 0.6041667!
        Me.H_KeikanNo.Name = "H_KeikanNo"
        Me.H_KeikanNo.Style = "text-decoration: none; text-align: center; font-weight: normal; font-style: norma" & _
            "l; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.H_KeikanNo.Text = "径間No"
        Me.H_KeikanNo.Top = 0!
        Me.H_KeikanNo.Width = 0.8228346!
        '
        'H_α
        '
        Me.H_α.Border.BottomColor = System.Drawing.Color.Black
        Me.H_α.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_α.Border.LeftColor = System.Drawing.Color.Black
        Me.H_α.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_α.Border.RightColor = System.Drawing.Color.Black
        Me.H_α.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_α.Border.TopColor = System.Drawing.Color.Black
        Me.H_α.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_α.Height = 0.2637796!
        Me.H_α.HyperLink = Nothing
        Me.H_α.Left = 3.072917!
        Me.H_α.Name = "H_α"
        Me.H_α.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.H_α.Text = "仰角　α       (°)"
        Me.H_α.Top = 0!
        Me.H_α.Width = 0.8228346!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPageNo, Me.TextBox134, Me.TextBox136})
        Me.PageFooter.Height = 0.2916667!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPageNo
        '
        Me.txtPageNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.CanGrow = False
        Me.txtPageNo.Height = 0.1940104!
        Me.txtPageNo.Left = 3.926509!
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Style = "text-align: left; vertical-align: middle; "
        Me.txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNo.Text = "PageNo"
        Me.txtPageNo.Top = 0.0431174!
        Me.txtPageNo.Width = 1.099702!
        '
        'TextBox134
        '
        Me.TextBox134.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox134.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox134.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox134.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox134.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.CanGrow = False
        Me.TextBox134.Height = 0.1940104!
        Me.TextBox134.Left = 2.5!
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Style = "text-align: right; vertical-align: middle; "
        Me.TextBox134.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.TextBox134.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.TextBox134.Text = "PageNo"
        Me.TextBox134.Top = 0.0431174!
        Me.TextBox134.Width = 1.099702!
        '
        'TextBox136
        '
        Me.TextBox136.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox136.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox136.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox136.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox136.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.CanGrow = False
        Me.TextBox136.Height = 0.1940104!
        Me.TextBox136.Left = 3.671131!
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Style = "text-align: center; vertical-align: middle; "
        Me.TextBox136.Text = "/"
    End Sub

End Class
