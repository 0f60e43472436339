' Loads a fixed table of 365 Decimal values into SolS, which the whole partial ModuleSol shares.
' Each call writes indices 1 through 365 in ascending order. Nothing is computed at run time. The
' values form a chain of straight-line segments of roughly thirty entries each. The slope changes
' near indices 15, 46, 74, 105, 135, 166, 196, 227, 258, 288, 319 and 349, so changing one segment
' means editing every literal inside it.
Partial Module ModuleSol
    ''' <summary>
    ''' Takes no arguments and has no return value; its only effect is to overwrite SolS(1) to
    ''' SolS(365) with the same literals on every call. Index 0 is never touched, so callers must
    ''' index the table from 1.
    ''' </summary>
    Sub SubCrnaGoraNiksicSolSMatrix()

' Indices 1 to 14 rise by 0.8918 per step, e.g. SolS(2) = 131.10496 + 0.8918 = 131.99676.
SolS(1) = 131.10496D : SolS(2) = 131.99676D : SolS(3) = 132.88856D : SolS(4) = 133.78036D : SolS(5) = 134.67216D : SolS(6) = 135.56396D : SolS(7) = 136.45577D : SolS(8) = 137.34757D : SolS(9) = 138.23937D : SolS(10) = 139.13117D : SolS(11) = 140.02297D
' SolS(15) repeats SolS(14) at 142.69837. From there the rise slows to 0.66547 per step, so
' SolS(16) = 142.69837 + 0.66547 = 143.36384.
SolS(12) = 140.91477D : SolS(13) = 141.80657D : SolS(14) = 142.69837D : SolS(15) = 142.69837D : SolS(16) = 143.36384D : SolS(17) = 144.02932D : SolS(18) = 144.69479D : SolS(19) = 145.36027D : SolS(20) = 146.02574D
SolS(21) = 146.69121D : SolS(22) = 147.35669D : SolS(23) = 148.02216D : SolS(24) = 148.68764D : SolS(25) = 149.35311D : SolS(26) = 150.01858D : SolS(27) = 150.68406D : SolS(28) = 151.34953D : SolS(29) = 152.01501D : SolS(30) = 152.68048D : SolS(31) = 153.34595D
SolS(32) = 154.01143D : SolS(33) = 154.6769D : SolS(34) = 155.34238D : SolS(35) = 156.00785D : SolS(36) = 156.67332D : SolS(37) = 157.3388D : SolS(38) = 158.00427D : SolS(39) = 158.66975D : SolS(40) = 159.33522D : SolS(41) = 160.00069D : SolS(42) = 160.66617D
SolS(43) = 161.33164D : SolS(44) = 161.99712D : SolS(45) = 162.66259D : SolS(46) = 163.32806D : SolS(47) = 162.1938D : SolS(48) = 161.72501D : SolS(49) = 161.25622D : SolS(50) = 160.78743D : SolS(51) = 160.31863D : SolS(52) = 159.84984D : SolS(53) = 159.38105D
SolS(54) = 158.91226D : SolS(55) = 158.44347D : SolS(56) = 157.97468D : SolS(57) = 157.50589D : SolS(58) = 157.0371D : SolS(59) = 156.56831D : SolS(60) = 156.09952D : SolS(61) = 155.63072D : SolS(62) = 155.16193D : SolS(63) = 154.69314D : SolS(64) = 154.22435D
' SolS(74) lies two such steps below SolS(73): 150.00523 − 2 × 0.46879 = 149.06765. After that the
' fall steepens to 0.65355 per step (149.06765 − 0.65355 = 148.4141).
SolS(65) = 153.75556D : SolS(66) = 153.28677D : SolS(67) = 152.81798D : SolS(68) = 152.34919D : SolS(69) = 151.8804D : SolS(70) = 151.41161D : SolS(71) = 150.94281D : SolS(72) = 150.47402D : SolS(73) = 150.00523D : SolS(74) = 149.06765D : SolS(75) = 148.4141D
SolS(76) = 147.76054D : SolS(77) = 147.10699D : SolS(78) = 146.45344D : SolS(79) = 145.79988D : SolS(80) = 145.14633D : SolS(81) = 144.49278D : SolS(82) = 143.83922D : SolS(83) = 143.18567D : SolS(84) = 142.53212D : SolS(85) = 141.87856D : SolS(86) = 141.22501D
SolS(87) = 140.57146D : SolS(88) = 139.9179D : SolS(89) = 139.26435D : SolS(90) = 138.6108D : SolS(91) = 137.95725D : SolS(92) = 137.30369D : SolS(93) = 136.65014D : SolS(94) = 135.99659D : SolS(95) = 135.34303D : SolS(96) = 134.68948D : SolS(97) = 134.03593D
' From SolS(105) = 128.8075 the decline eases to 0.52373 per step, giving SolS(106) = 128.8075 −
' 0.52373 = 128.28377.
SolS(98) = 133.38237D : SolS(99) = 132.72882D : SolS(100) = 132.07527D : SolS(101) = 131.42171D : SolS(102) = 130.76816D : SolS(103) = 130.11461D : SolS(104) = 129.46105D : SolS(105) = 128.8075D : SolS(106) = 128.28377D : SolS(107) = 127.76003D : SolS(108) = 127.2363D
SolS(109) = 126.71256D : SolS(110) = 126.18883D : SolS(111) = 125.66509D : SolS(112) = 125.14136D : SolS(113) = 124.61763D : SolS(114) = 124.09389D : SolS(115) = 123.57016D : SolS(116) = 123.04642D : SolS(117) = 122.52269D : SolS(118) = 121.99895D
SolS(119) = 121.47522D : SolS(120) = 120.95149D : SolS(121) = 120.42775D : SolS(122) = 119.90402D : SolS(123) = 119.38028D : SolS(124) = 118.85655D : SolS(125) = 118.33281D : SolS(126) = 117.80908D : SolS(127) = 117.28534D
' From SolS(135) = 113.09547 the decline eases again to about 0.4261 per step. Rounding to five
' places makes successive differences alternate between 0.42611 and 0.42612.
SolS(128) = 116.76161D : SolS(129) = 116.23788D : SolS(130) = 115.71414D : SolS(131) = 115.19041D : SolS(132) = 114.66667D : SolS(133) = 114.14294D : SolS(134) = 113.6192D : SolS(135) = 113.09547D : SolS(136) = 112.66936D : SolS(137) = 112.24324D
SolS(138) = 111.81713D : SolS(139) = 111.39101D : SolS(140) = 110.9649D : SolS(141) = 110.53878D : SolS(142) = 110.11267D : SolS(143) = 109.68655D : SolS(144) = 109.26044D : SolS(145) = 108.83432D : SolS(146) = 108.40821D
SolS(147) = 107.98209D : SolS(148) = 107.55598D : SolS(149) = 107.12986D : SolS(150) = 106.70375D
SolS(151) = 106.27763D : SolS(152) = 105.85152D : SolS(153) = 105.4254D : SolS(154) = 104.99929D : SolS(155) = 104.57317D : SolS(156) = 104.14706D : SolS(157) = 103.72094D
SolS(158) = 103.29483D : SolS(159) = 102.86871D : SolS(160) = 102.4426D : SolS(161) = 102.01648D : SolS(162) = 101.59037D : SolS(163) = 101.16425D : SolS(164) = 100.73814D
' SolS(166) = 99.88591 is the lowest value in the table. The values turn upward there, climbing
' about 0.40567 per step (99.88591 + 0.40567 = 100.29158).
SolS(165) = 100.31202D : SolS(166) = 99.88591D : SolS(167) = 100.29158D : SolS(168) = 100.69725D : SolS(169) = 101.10292D : SolS(170) = 101.5086D
SolS(171) = 101.91427D : SolS(172) = 102.31994D : SolS(173) = 102.72561D : SolS(174) = 103.13128D : SolS(175) = 103.53695D : SolS(176) = 103.94262D : SolS(177) = 104.34829D
SolS(178) = 104.75397D : SolS(179) = 105.15964D : SolS(180) = 105.56531D : SolS(181) = 105.97098D : SolS(182) = 106.37665D : SolS(183) = 106.78232D : SolS(184) = 107.18799D
SolS(185) = 107.59367D : SolS(186) = 107.99934D : SolS(187) = 108.40501D : SolS(188) = 108.81068D : SolS(189) = 109.21635D : SolS(190) = 109.62202D : SolS(191) = 110.02769D
' From SolS(196) = 112.05605 the climb steepens to about 0.98425 per step, so SolS(197) =
' 112.05605 + 0.98425 = 113.0403.
SolS(192) = 110.43336D : SolS(193) = 110.83904D : SolS(194) = 111.24471D : SolS(195) = 111.65038D : SolS(196) = 112.05605D : SolS(197) = 113.0403D : SolS(198) = 114.02455D
SolS(199) = 115.0088D : SolS(200) = 115.99305D : SolS(201) = 116.9773D : SolS(202) = 117.96155D : SolS(203) = 118.9458D : SolS(204) = 119.93004D : SolS(205) = 120.91429D
SolS(206) = 121.89854D : SolS(207) = 122.88279D : SolS(208) = 123.86704D : SolS(209) = 124.85129D : SolS(210) = 125.83554D : SolS(211) = 126.81979D : SolS(212) = 127.80404D
SolS(213) = 128.78829D : SolS(214) = 129.77254D : SolS(215) = 130.75679D : SolS(216) = 131.74104D : SolS(217) = 132.72529D : SolS(218) = 133.70954D : SolS(219) = 134.69379D
SolS(220) = 135.67803D : SolS(221) = 136.66228D : SolS(222) = 137.64653D : SolS(223) = 138.63078D : SolS(224) = 139.61503D : SolS(225) = 140.59928D : SolS(226) = 141.58353D
' Past SolS(227) = 142.56778 the values sink slowly, about 0.05335 per step (142.56778 − 0.05335 =
' 142.51443). They reach 140.91403 at SolS(258).
SolS(227) = 142.56778D : SolS(228) = 142.51443D : SolS(229) = 142.46109D : SolS(230) = 142.40774D : SolS(231) = 142.35439D : SolS(232) = 142.30105D : SolS(233) = 142.2477D
SolS(234) = 142.19435D : SolS(235) = 142.14101D : SolS(236) = 142.08766D : SolS(237) = 142.03431D : SolS(238) = 141.98097D : SolS(239) = 141.92762D : SolS(240) = 141.87427D
SolS(241) = 141.82093D : SolS(242) = 141.76758D : SolS(243) = 141.71423D : SolS(244) = 141.66088D : SolS(245) = 141.60754D : SolS(246) = 141.55419D : SolS(247) = 141.50084D
SolS(248) = 141.4475D : SolS(249) = 141.39415D : SolS(250) = 141.3408D : SolS(251) = 141.28746D : SolS(252) = 141.23411D : SolS(253) = 141.18076D : SolS(254) = 141.12742D
' From SolS(258) the values rise again by about 0.22481 per step (140.91403 + 0.22481 =
' 141.13884), up to 147.65843 at SolS(288).
SolS(255) = 141.07407D : SolS(256) = 141.02072D : SolS(257) = 140.96738D : SolS(258) = 140.91403D : SolS(259) = 141.13884D : SolS(260) = 141.36366D : SolS(261) = 141.58847D
SolS(262) = 141.81328D : SolS(263) = 142.0381D : SolS(264) = 142.26291D : SolS(265) = 142.48772D : SolS(266) = 142.71254D : SolS(267) = 142.93735D : SolS(268) = 143.16216D
SolS(269) = 143.38698D : SolS(270) = 143.61179D : SolS(271) = 143.8366D : SolS(272) = 144.06142D : SolS(273) = 144.28623D : SolS(274) = 144.51104D : SolS(275) = 144.73586D
SolS(276) = 144.96067D : SolS(277) = 145.18548D : SolS(278) = 145.4103D : SolS(279) = 145.63511D : SolS(280) = 145.85992D : SolS(281) = 146.08474D : SolS(282) = 146.30955D
' After SolS(288) the values fall about 0.66034 per step (147.65843 − 0.66034 = 146.99809), down
' to SolS(319) = 127.18797.
SolS(283) = 146.53436D : SolS(284) = 146.75918D : SolS(285) = 146.98399D : SolS(286) = 147.2088D : SolS(287) = 147.43362D : SolS(288) = 147.65843D : SolS(289) = 146.99809D
SolS(290) = 146.33776D : SolS(291) = 145.67742D : SolS(292) = 145.01708D : SolS(293) = 144.35674D : SolS(294) = 143.69641D : SolS(295) = 143.03607D : SolS(296) = 142.37573D
SolS(297) = 141.71539D : SolS(298) = 141.05506D : SolS(299) = 140.39472D : SolS(300) = 139.73438D : SolS(301) = 139.07404D : SolS(302) = 138.41371D : SolS(303) = 137.75337D
SolS(304) = 137.09303D : SolS(305) = 136.43269D : SolS(306) = 135.77236D : SolS(307) = 135.11202D : SolS(308) = 134.45168D : SolS(309) = 133.79134D : SolS(310) = 133.13101D
SolS(311) = 132.47067D : SolS(312) = 131.81033D : SolS(313) = 131.14999D : SolS(314) = 130.48966D : SolS(315) = 129.82932D : SolS(316) = 129.16898D : SolS(317) = 128.50864D
' From SolS(319) the fall slows to about 0.37479 per step (127.18797 − 0.37479 = 126.81318),
' ending at 115.94435 at SolS(349).
SolS(318) = 127.84831D : SolS(319) = 127.18797D : SolS(320) = 126.81318D : SolS(321) = 126.4384D : SolS(322) = 126.06361D : SolS(323) = 125.68882D : SolS(324) = 125.31403D : SolS(325) = 124.93925D : SolS(326) = 124.56446D : SolS(327) = 124.18967D
SolS(328) = 123.81488D : SolS(329) = 123.4401D : SolS(330) = 123.06531D : SolS(331) = 122.69052D : SolS(332) = 122.31573D : SolS(333) = 121.94095D : SolS(334) = 121.56616D
SolS(335) = 121.19137D : SolS(336) = 120.81659D : SolS(337) = 120.4418D : SolS(338) = 120.06701D : SolS(339) = 119.69222D : SolS(340) = 119.31744D : SolS(341) = 118.94265D
SolS(342) = 118.56786D : SolS(343) = 118.19307D : SolS(344) = 117.81829D : SolS(345) = 117.4435D : SolS(346) = 117.06871D : SolS(347) = 116.69392D : SolS(348) = 116.31914D
' The last segment climbs about 0.86303 per step from SolS(349) (115.94435 + 0.86303 = 116.80738).
' It reaches 129.75288 at SolS(365), which is 1.35208 below SolS(1), so the end of the table does
' not meet its start.
SolS(349) = 115.94435D : SolS(350) = 116.80738D : SolS(351) = 117.67042D : SolS(352) = 118.53345D : SolS(353) = 119.39648D : SolS(354) = 120.25951D : SolS(355) = 121.12255D
SolS(356) = 121.98558D : SolS(357) = 122.84861D : SolS(358) = 123.71165D : SolS(359) = 124.57468D : SolS(360) = 125.43771D : SolS(361) = 126.30074D : SolS(362) = 127.16378D
' SolS(365) is the last index written; any entry above it keeps whatever it held before the call.
SolS(363) = 128.02681D : SolS(364) = 128.88984D : SolS(365) = 129.75288D

    End Sub
End Module
