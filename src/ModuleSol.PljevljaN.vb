' Fills SolN at indices 1 through 365 with fixed Decimal values under the Pljevlja name; it has no
' parameters, no return value and no branching. Every slot is set from a literal, so the result
' never depends on what SolN held before, and calling it again gives the same contents. Index 0
' and any index above 365 are never touched and keep whatever they held. SolN must already accept
' index 365 before this runs, and readers see these values only after the call. The values form
' straight runs that climb from 27.24799 to a peak of 81.42127 at index 196, fall to a low of
' 22.37289 at index 319, and rise again to 27.01045 at index 365.
Partial Module ModuleSol
    ''' <summary>
    ''' The D suffix makes every literal a Decimal, so the digits reach the assignment exactly as
    ''' written. Any rounding can only come from the element type of SolN when each value is stored.
    ''' </summary>
    Sub SubCrnaGoraPljevljaSolNMatrix()
        ' The first run rises by about 0.15667 per index, so 27.24799 + 0.15667 = 27.40466 at
        ' index 2, reaching 29.28475 by index 14.
        SolN(1) = 27.24799D
        SolN(2) = 27.40466D
        SolN(3) = 27.56134D
        SolN(4) = 27.71801D
        SolN(5) = 27.87468D
        SolN(6) = 28.03136D
        SolN(7) = 28.18803D
        SolN(8) = 28.34471D
        SolN(9) = 28.50138D
        SolN(10) = 28.65805D
        SolN(11) = 28.81473D
        SolN(12) = 28.9714D
        SolN(13) = 29.12808D
        SolN(14) = 29.28475D
        SolN(15) = 29.28475D

        ' From index 16 each value adds about 0.49581 to the one before. For example, 29.28475 +
        ' 0.49581 = 29.78056, and the run reaches 44.65481 at index 46.
        SolN(16) = 29.78056D
        SolN(17) = 30.27637D
        SolN(18) = 30.77218D
        ' Steps here are not all equal: 30.77218 to 31.26798 is 0.49580, while neighbours step
        ' 0.49581. The runs are straight only to five decimals, so any check of a constant step
        ' needs a tolerance of 0.00001.
        SolN(19) = 31.26798D
        SolN(20) = 31.76379D

        SolN(21) = 32.2596D
        SolN(22) = 32.75541D
        SolN(23) = 33.25122D
        SolN(24) = 33.74703D
        SolN(25) = 34.24283D
        SolN(26) = 34.73864D
        SolN(27) = 35.23445D
        SolN(28) = 35.73026D
        SolN(29) = 36.22607D
        SolN(30) = 36.72188D
        SolN(31) = 37.21768D
        SolN(32) = 37.71349D

        SolN(33) = 38.2093D
        SolN(34) = 38.70511D
        SolN(35) = 39.20092D
        SolN(36) = 39.69673D
        SolN(37) = 40.19253D
        SolN(38) = 40.68834D
        SolN(39) = 41.18415D
        SolN(40) = 41.67996D
        SolN(41) = 42.17577D
        SolN(42) = 42.67158D
        SolN(43) = 43.16738D
        SolN(44) = 43.66319D

        SolN(45) = 44.159D
        SolN(46) = 44.65481D
        SolN(47) = 44.60044D
        ' From index 48 the slope is about 0.44144 per index, as in 45.04187 to 45.48331. This run
        ' continues up to 56.07777 at index 73.
        SolN(48) = 45.04187D
        SolN(49) = 45.48331D
        SolN(50) = 45.92474D
        SolN(51) = 46.36618D
        SolN(52) = 46.80762D
        SolN(53) = 47.24905D
        SolN(54) = 47.69049D
        SolN(55) = 48.13192D
        SolN(56) = 48.57336D
        SolN(57) = 49.01479D
        SolN(58) = 49.45623D
        SolN(59) = 49.89767D

        SolN(60) = 50.3391D
        SolN(61) = 50.78054D
        SolN(62) = 51.22197D
        SolN(63) = 51.66341D
        SolN(64) = 52.10485D
        SolN(65) = 52.54628D
        SolN(66) = 52.98772D
        SolN(67) = 53.42915D
        SolN(68) = 53.87059D
        SolN(69) = 54.31202D
        SolN(70) = 54.75346D
        SolN(71) = 55.1949D

        SolN(72) = 55.63633D
        SolN(73) = 56.07777D
        SolN(74) = 56.96064D
        ' From index 75 the values fall by about 0.06065 per index, so 56.89999 - 0.06066 =
        ' 56.83933. The fall ends at 55.08034 at index 105.
        SolN(75) = 56.89999D
        SolN(76) = 56.83933D
        SolN(77) = 56.77868D
        SolN(78) = 56.71802D
        SolN(79) = 56.65737D
        SolN(80) = 56.59671D
        SolN(81) = 56.53606D
        SolN(82) = 56.4754D
        SolN(83) = 56.41475D

        SolN(84) = 56.35409D
        SolN(85) = 56.29344D
        SolN(86) = 56.23278D
        SolN(87) = 56.17213D
        SolN(88) = 56.11147D
        SolN(89) = 56.05082D
        SolN(90) = 55.99016D
        SolN(91) = 55.92951D
        SolN(92) = 55.86885D
        SolN(93) = 55.8082D
        SolN(94) = 55.74754D
        SolN(95) = 55.68689D

        SolN(96) = 55.62623D
        SolN(97) = 55.56558D
        SolN(98) = 55.50492D
        SolN(99) = 55.44427D
        SolN(100) = 55.38361D
        SolN(101) = 55.32296D
        SolN(102) = 55.2623D
        SolN(103) = 55.20165D
        SolN(104) = 55.14099D
        SolN(105) = 55.08034D
        ' Index 106 starts a rise of about 0.42684 per index: 55.08034 + 0.42684 = 55.50718. The
        ' rise reaches 67.88562 at index 135.
        SolN(106) = 55.50718D

        SolN(107) = 55.93403D
        SolN(108) = 56.36087D
        SolN(109) = 56.78771D
        SolN(110) = 57.21455D
        SolN(111) = 57.6414D

        SolN(112) = 58.06824D
        SolN(113) = 58.49508D
        SolN(114) = 58.92192D
        SolN(115) = 59.34877D
        SolN(116) = 59.77561D
        SolN(117) = 60.20245D
        SolN(118) = 60.62929D
        SolN(119) = 61.05614D
        SolN(120) = 61.48298D
        SolN(121) = 61.90982D
        SolN(122) = 62.33667D
        SolN(123) = 62.76351D
        SolN(124) = 63.19035D
        SolN(125) = 63.61719D
        SolN(126) = 64.04404D
        SolN(127) = 64.47088D
        SolN(128) = 64.89772D
        SolN(129) = 65.32456D
        SolN(130) = 65.75141D
        SolN(131) = 66.17825D
        SolN(132) = 66.60509D
        SolN(133) = 67.03193D
        SolN(134) = 67.45878D
        SolN(135) = 67.88562D
        ' Index 136 switches to a smaller step of 0.35562: 67.88562 + 0.35562 = 68.24124. This run
        ' ends at 78.90981 at index 166.
        SolN(136) = 68.24124D

        SolN(137) = 68.59686D
        SolN(138) = 68.95248D
        SolN(139) = 69.3081D

        SolN(140) = 69.66372D
        SolN(141) = 70.01933D
        SolN(142) = 70.37495D
        SolN(143) = 70.73057D
        SolN(144) = 71.08619D
        SolN(145) = 71.44181D
        SolN(146) = 71.79743D
        SolN(147) = 72.15305D
        SolN(148) = 72.50867D
        SolN(149) = 72.86429D
        SolN(150) = 73.21991D
        SolN(151) = 73.57552D

        SolN(152) = 73.93114D
        SolN(153) = 74.28676D
        SolN(154) = 74.64238D
        SolN(155) = 74.998D
        SolN(156) = 75.35362D
        SolN(157) = 75.70924D
        SolN(158) = 76.06486D
        SolN(159) = 76.42048D
        SolN(160) = 76.7761D

        SolN(161) = 77.13171D
        SolN(162) = 77.48733D
        SolN(163) = 77.84295D
        SolN(164) = 78.19857D
        SolN(165) = 78.55419D
        SolN(166) = 78.90981D
        ' Index 167 begins the flattest rise, about 0.08372 per index: 78.90981 + 0.08372 =
        ' 78.99353. It ends at index 196 with 81.42127, the largest value written.
        SolN(167) = 78.99353D

        SolN(168) = 79.07724D
        SolN(169) = 79.16096D
        SolN(170) = 79.24467D
        SolN(171) = 79.32839D
        SolN(172) = 79.4121D
        SolN(173) = 79.49582D
        SolN(174) = 79.57953D
        SolN(175) = 79.66325D
        SolN(176) = 79.74696D
        SolN(177) = 79.83068D
        SolN(178) = 79.91439D
        SolN(179) = 79.99811D

        SolN(180) = 80.08182D
        SolN(181) = 80.16554D
        SolN(182) = 80.24926D
        SolN(183) = 80.33297D
        SolN(184) = 80.41669D
        SolN(185) = 80.5004D

        SolN(186) = 80.58412D
        SolN(187) = 80.66783D
        SolN(188) = 80.75155D
        SolN(189) = 80.83526D
        SolN(190) = 80.91898D
        SolN(191) = 81.00269D
        SolN(192) = 81.08641D
        SolN(193) = 81.17012D
        SolN(194) = 81.25384D
        SolN(195) = 81.33755D
        SolN(196) = 81.42127D
        ' Index 197 starts the steepest fall, about 0.71522 per index: 81.42127 - 0.71522 =
        ' 80.70605. The fall runs down to 59.2496 at index 227.
        SolN(197) = 80.70605D

        SolN(198) = 79.99084D
        SolN(199) = 79.27562D
        SolN(200) = 78.56041D
        SolN(201) = 77.84519D
        SolN(202) = 77.12998D
        SolN(203) = 76.41476D
        SolN(204) = 75.69955D
        SolN(205) = 74.98433D
        SolN(206) = 74.26912D
        SolN(207) = 73.5539D
        SolN(208) = 72.83869D
        SolN(209) = 72.12347D

        SolN(210) = 71.40826D
        SolN(211) = 70.69304D
        SolN(212) = 69.97783D
        SolN(213) = 69.26261D
        SolN(214) = 68.5474D
        SolN(215) = 67.83218D
        SolN(216) = 67.11697D
        SolN(217) = 66.40175D
        SolN(218) = 65.68654D
        SolN(219) = 64.97132D
        SolN(220) = 64.25611D
        SolN(221) = 63.54089D

        SolN(222) = 62.82568D
        SolN(223) = 62.11046D
        SolN(224) = 61.39525D
        SolN(225) = 60.68003D
        SolN(226) = 59.96482D
        SolN(227) = 59.2496D

        ' From index 228 the fall slows to about 0.38114 per index: 59.2496 - 0.38114 = 58.86846.
        ' This continues down to 47.43422 at index 258.
        SolN(228) = 58.86846D
        SolN(229) = 58.48732D
        SolN(230) = 58.10618D
        SolN(231) = 57.72503D
        SolN(232) = 57.34389D
        SolN(233) = 56.96275D
        SolN(234) = 56.58161D
        SolN(235) = 56.20047D
        SolN(236) = 55.81933D
        SolN(237) = 55.43819D
        SolN(238) = 55.05705D
        SolN(239) = 54.6759D
        SolN(240) = 54.29476D

        SolN(241) = 53.91362D
        SolN(242) = 53.53248D
        SolN(243) = 53.15134D
        SolN(244) = 52.7702D
        SolN(245) = 52.38906D
        SolN(246) = 52.00792D
        SolN(247) = 51.62677D
        SolN(248) = 51.24563D
        SolN(249) = 50.86449D
        SolN(250) = 50.48335D
        SolN(251) = 50.10221D
        SolN(252) = 49.72107D
        SolN(253) = 49.33993D
        SolN(254) = 48.95879D
        SolN(255) = 48.57764D
        SolN(256) = 48.1965D

        SolN(257) = 47.81536D
        SolN(258) = 47.43422D
        ' Index 259 steepens the fall to about 0.44205 per index: 47.43422 - 0.44205 = 46.99217.
        ' The run ends at 34.17261 at index 288.
        SolN(259) = 46.99217D
        SolN(260) = 46.55011D
        SolN(261) = 46.10806D
        SolN(262) = 45.66601D
        SolN(263) = 45.22395D
        SolN(264) = 44.7819D
        SolN(265) = 44.33984D
        SolN(266) = 43.89779D
        SolN(267) = 43.45574D
        SolN(268) = 43.01368D
        SolN(269) = 42.57163D
        SolN(270) = 42.12958D
        SolN(271) = 41.68752D
        SolN(272) = 41.24547D
        SolN(273) = 40.80342D
        SolN(274) = 40.36136D
        SolN(275) = 39.91931D
        SolN(276) = 39.47725D
        SolN(277) = 39.0352D

        SolN(278) = 38.59315D
        SolN(279) = 38.15109D
        SolN(280) = 37.70904D
        SolN(281) = 37.26699D
        SolN(282) = 36.82493D
        SolN(283) = 36.38288D
        SolN(284) = 35.94082D
        SolN(285) = 35.49877D
        SolN(286) = 35.05672D
        SolN(287) = 34.61466D
        SolN(288) = 34.17261D
        ' From index 289 the step is about -0.38064: 34.17261 - 0.38064 = 33.79197. The run
        ' bottoms out at 22.37289 at index 319, the smallest value written.
        SolN(289) = 33.79197D
        SolN(290) = 33.41134D
        SolN(291) = 33.0307D
        SolN(292) = 32.65007D
        SolN(293) = 32.26943D
        SolN(294) = 31.88879D
        SolN(295) = 31.50816D
        SolN(296) = 31.12752D
        SolN(297) = 30.74688D
        SolN(298) = 30.36625D
        SolN(299) = 29.98561D
        SolN(300) = 29.60498D
        SolN(301) = 29.22434D
        SolN(302) = 28.8437D

        SolN(303) = 28.46307D
        SolN(304) = 28.08243D
        SolN(305) = 27.7018D

        SolN(306) = 27.32116D
        SolN(307) = 26.94052D
        SolN(308) = 26.55989D
        SolN(309) = 26.17925D
        SolN(310) = 25.79862D
        SolN(311) = 25.41798D
        SolN(312) = 25.03734D
        SolN(313) = 24.65671D
        SolN(314) = 24.27607D
        SolN(315) = 23.89543D
        SolN(316) = 23.5148D

        SolN(317) = 23.13416D
        SolN(318) = 22.75353D
        SolN(319) = 22.37289D
        ' Index 320 turns upward by about 0.07372 per index: 22.37289 + 0.07372 = 22.44661. The
        ' rise reaches 24.58453 at index 349.
        SolN(320) = 22.44661D
        SolN(321) = 22.52033D

        SolN(322) = 22.59405D
        SolN(323) = 22.66778D
        SolN(324) = 22.7415D
        SolN(325) = 22.81522D
        SolN(326) = 22.88894D
        SolN(327) = 22.96266D
        SolN(328) = 23.03638D
        SolN(329) = 23.1101D
        SolN(330) = 23.18382D
        SolN(331) = 23.25755D
        SolN(332) = 23.33127D
        SolN(333) = 23.40499D
        SolN(334) = 23.47871D
        SolN(335) = 23.55243D
        SolN(336) = 23.62615D
        SolN(337) = 23.69987D
        SolN(338) = 23.7736D
        SolN(339) = 23.84732D
        SolN(340) = 23.92104D
        SolN(341) = 23.99476D
        SolN(342) = 24.06848D
        SolN(343) = 24.1422D
        SolN(344) = 24.21592D
        SolN(345) = 24.28964D
        SolN(346) = 24.36337D

        SolN(347) = 24.43709D
        SolN(348) = 24.51081D
        SolN(349) = 24.58453D
        ' The last run rises by about 0.15162 per index: 24.58453 + 0.15162 = 24.73615. Sixteen
        ' steps take it to 27.01045 at index 365.
        SolN(350) = 24.73615D
        SolN(351) = 24.88777D
        SolN(352) = 25.03939D
        SolN(353) = 25.19101D
        SolN(354) = 25.34263D
        SolN(355) = 25.49425D
        SolN(356) = 25.64587D
        SolN(357) = 25.79749D
        SolN(358) = 25.94911D
        SolN(359) = 26.10073D
        SolN(360) = 26.25235D
        SolN(361) = 26.40397D
        SolN(362) = 26.55559D
        SolN(363) = 26.70721D
        SolN(364) = 26.85883D
        ' This is the highest index written. It is a plain store with no wrap back to index 1, so
        ' 27.01045 here and 27.24799 at index 1 stay separate values.
        SolN(365) = 27.01045D
    End Sub

End Module
