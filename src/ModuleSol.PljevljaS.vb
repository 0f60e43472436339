' Fills the SolS array with a fixed table of 365 Decimal values at indices 1 through 365, one
' assignment per index. It leaves index 0 and anything above 365 untouched. The table is made of
' straight-line runs: inside each run, neighbouring entries differ by a constant step, and the
' step changes at a few indices, so the values fall, rise, fall, rise, fall and rise again. The
' sub only writes. It reads nothing and returns nothing, so it must run before any code that
' expects these values in SolS, and running it again rewrites the same numbers.
Partial Module ModuleSol
    ''' <summary>
    ''' Every literal carries the D suffix, so the values are stored as exact Decimal numbers with
    ''' at most five fractional digits rather than as binary floating point. SolS must accept
    ''' indices up to 365. If it is an array with a smaller upper bound, the first assignment past
    ''' that bound throws IndexOutOfRangeException, and the entries written before it keep their new
    ''' values.
    ''' </summary>
    Public Sub SubCrnaGoraPljevljaSolSMatrix()
        ' The first run covers indices 1 to 14, where each entry is 0.14244 below the one before
        ' it, for example 126.08996 - 0.14244 = 125.94752 at index 2.
        SolS(1) = 126.08996D : SolS(2) = 125.94752D : SolS(3) = 125.80508D : SolS(4) = 125.66264D
        SolS(5) = 125.5202D : SolS(6) = 125.37776D : SolS(7) = 125.23531D : SolS(8) = 125.09287D
        SolS(9) = 124.95043D : SolS(10) = 124.80799D : SolS(11) = 124.66555D : SolS(12) = 124.52311D
        ' Index 15 repeats index 14 (124.23823), which makes one flat step. From index 16 the run
        ' climbs by 1.44598 per index, so 124.23823 + 1.44598 = 125.68421.
        SolS(13) = 124.38067D : SolS(14) = 124.23823D : SolS(15) = 124.23823D : SolS(16) = 125.68421D
        SolS(17) = 127.13018D : SolS(18) = 128.57616D : SolS(19) = 130.02214D : SolS(20) = 131.46812D
        SolS(21) = 132.91409D : SolS(22) = 134.36007D : SolS(23) = 135.80605D : SolS(24) = 137.25203D
        SolS(25) = 138.698D : SolS(26) = 140.14398D : SolS(27) = 141.58996D : SolS(28) = 143.03594D
        SolS(29) = 144.48191D : SolS(30) = 145.92789D : SolS(31) = 147.37387D : SolS(32) = 148.81984D
        SolS(33) = 150.26582D : SolS(34) = 151.7118D : SolS(35) = 153.15778D : SolS(36) = 154.60375D
        SolS(37) = 156.04973D : SolS(38) = 157.49571D : SolS(39) = 158.94169D : SolS(40) = 160.38766D
        SolS(41) = 161.83364D : SolS(42) = 163.27962D : SolS(43) = 164.7256D : SolS(44) = 166.17157D
        ' Index 46 holds the largest value in the table, 169.06353. Index 47 drops 2.35975 to
        ' 166.70378, and the entries after it fall by about 0.91377 per index, with the last digit
        ' alternating from rounding.
        SolS(45) = 167.61755D : SolS(46) = 169.06353D : SolS(47) = 166.70378D : SolS(48) = 165.79D
        SolS(49) = 164.87623D : SolS(50) = 163.96245D : SolS(51) = 163.04868D : SolS(52) = 162.1349D
        SolS(53) = 161.22113D : SolS(54) = 160.30735D : SolS(55) = 159.39358D : SolS(56) = 158.4798D
        SolS(57) = 157.56603D : SolS(58) = 156.65225D : SolS(59) = 155.73848D : SolS(60) = 154.8247D
        SolS(61) = 153.91093D : SolS(62) = 152.99715D : SolS(63) = 152.08338D : SolS(64) = 151.1696D
        SolS(65) = 150.25583D : SolS(66) = 149.34205D : SolS(67) = 148.42828D : SolS(68) = 147.5145D
        SolS(69) = 146.60073D : SolS(70) = 145.68695D : SolS(71) = 144.77318D : SolS(72) = 143.8594D
        ' Index 74 falls 1.82755 from index 73, about two steps of the previous run. A gentler
        ' descent of 0.82647 per index then runs to 115.49759 at index 105.
        SolS(73) = 142.94563D : SolS(74) = 141.11808D : SolS(75) = 140.29161D : SolS(76) = 139.46515D
        SolS(77) = 138.63868D : SolS(78) = 137.81221D : SolS(79) = 136.98574D : SolS(80) = 136.15928D
        SolS(81) = 135.33281D : SolS(82) = 134.50634D : SolS(83) = 133.67987D : SolS(84) = 132.85341D
        SolS(85) = 132.02694D : SolS(86) = 131.20047D : SolS(87) = 130.374D : SolS(88) = 129.54754D
        SolS(89) = 128.72107D : SolS(90) = 127.8946D : SolS(91) = 127.06813D : SolS(92) = 126.24167D
        SolS(93) = 125.4152D : SolS(94) = 124.58873D : SolS(95) = 123.76226D : SolS(96) = 122.9358D
        SolS(97) = 122.10933D : SolS(98) = 121.28286D : SolS(99) = 120.45639D : SolS(100) = 119.62993D
        SolS(101) = 118.80346D : SolS(102) = 117.97699D : SolS(103) = 117.15052D : SolS(104) = 116.32406D
        ' From index 106 the slope flattens to 0.34756 per index, so 115.49759 - 0.34756 =
        ' 115.15003, ending at 105.07086 at index 135.
        SolS(105) = 115.49759D : SolS(106) = 115.15003D : SolS(107) = 114.80247D : SolS(108) = 114.45492D
        SolS(109) = 114.10736D : SolS(110) = 113.7598D : SolS(111) = 113.41224D : SolS(112) = 113.06469D
        SolS(113) = 112.71713D : SolS(114) = 112.36957D : SolS(115) = 112.02201D : SolS(116) = 111.67446D
        SolS(117) = 111.3269D : SolS(118) = 110.97934D : SolS(119) = 110.63178D : SolS(120) = 110.28423D
        SolS(121) = 109.93667D : SolS(122) = 109.58911D : SolS(123) = 109.24155D : SolS(124) = 108.89399D
        SolS(125) = 108.54644D : SolS(126) = 108.19888D : SolS(127) = 107.85132D : SolS(128) = 107.50376D
        SolS(129) = 107.15621D : SolS(130) = 106.80865D : SolS(131) = 106.46109D : SolS(132) = 106.11353D
        ' Index 136 starts a still shallower descent of about 0.28449 per index. It ends at
        ' 96.25177 at index 166, the smallest value in the table.
        SolS(133) = 105.76598D : SolS(134) = 105.41842D : SolS(135) = 105.07086D : SolS(136) = 104.78637D
        SolS(137) = 104.50189D : SolS(138) = 104.2174D : SolS(139) = 103.93291D : SolS(140) = 103.64843D
        SolS(141) = 103.36394D : SolS(142) = 103.07945D : SolS(143) = 102.79497D : SolS(144) = 102.51048D
        SolS(145) = 102.22599D : SolS(146) = 101.94151D : SolS(147) = 101.65702D : SolS(148) = 101.37253D
        SolS(149) = 101.08805D : SolS(150) = 100.80356D : SolS(151) = 100.51907D : SolS(152) = 100.23458D
        SolS(153) = 99.9501D : SolS(154) = 99.66561D : SolS(155) = 99.38112D : SolS(156) = 99.09664D
        SolS(157) = 98.81215D : SolS(158) = 98.52766D : SolS(159) = 98.24318D : SolS(160) = 97.95869D
        SolS(161) = 97.6742D : SolS(162) = 97.38972D : SolS(163) = 97.10523D : SolS(164) = 96.82074D
        ' The table turns upward at index 167, climbing 0.43813 per index (96.25177 + 0.43813 =
        ' 96.6899) up to 109.39569 at index 196.
        SolS(165) = 96.53626D : SolS(166) = 96.25177D : SolS(167) = 96.6899D : SolS(168) = 97.12803D
        SolS(169) = 97.56616D : SolS(170) = 98.00429D : SolS(171) = 98.44242D : SolS(172) = 98.88055D
        SolS(173) = 99.31868D : SolS(174) = 99.75682D : SolS(175) = 100.19495D : SolS(176) = 100.63308D
        SolS(177) = 101.07121D : SolS(178) = 101.50934D : SolS(179) = 101.94747D : SolS(180) = 102.3856D
        SolS(181) = 102.82373D : SolS(182) = 103.26186D : SolS(183) = 103.69999D : SolS(184) = 104.13812D
        SolS(185) = 104.57625D : SolS(186) = 105.01438D : SolS(187) = 105.45251D : SolS(188) = 105.89064D
        SolS(189) = 106.32878D : SolS(190) = 106.76691D : SolS(191) = 107.20504D : SolS(192) = 107.64317D
        SolS(193) = 108.0813D : SolS(194) = 108.51943D : SolS(195) = 108.95756D : SolS(196) = 109.39569D
        ' The climb steepens at index 197 to 0.70395 per index, so 109.39569 + 0.70395 =
        ' 110.09964, reaching 131.21816 at index 227.
        SolS(197) = 110.09964D : SolS(198) = 110.80359D : SolS(199) = 111.50754D : SolS(200) = 112.21149D
        SolS(201) = 112.91544D : SolS(202) = 113.61939D : SolS(203) = 114.32334D : SolS(204) = 115.0273D
        SolS(205) = 115.73125D : SolS(206) = 116.4352D : SolS(207) = 117.13915D : SolS(208) = 117.8431D
        SolS(209) = 118.54705D : SolS(210) = 119.251D : SolS(211) = 119.95495D : SolS(212) = 120.6589D
        SolS(213) = 121.36285D : SolS(214) = 122.0668D : SolS(215) = 122.77075D : SolS(216) = 123.4747D
        SolS(217) = 124.17865D : SolS(218) = 124.8826D : SolS(219) = 125.58655D : SolS(220) = 126.29051D
        SolS(221) = 126.99446D : SolS(222) = 127.69841D : SolS(223) = 128.40236D : SolS(224) = 129.10631D
        ' Index 228 begins a nearly flat rise of 0.03788 per index, so 131.21816 + 0.03788 =
        ' 131.25604, ending at 132.39248 at index 258.
        SolS(225) = 129.81026D : SolS(226) = 130.51421D : SolS(227) = 131.21816D : SolS(228) = 131.25604D
        SolS(229) = 131.29392D : SolS(230) = 131.3318D : SolS(231) = 131.36969D : SolS(232) = 131.40757D
        SolS(233) = 131.44545D : SolS(234) = 131.48333D : SolS(235) = 131.52121D : SolS(236) = 131.55909D
        SolS(237) = 131.59697D : SolS(238) = 131.63485D : SolS(239) = 131.67274D : SolS(240) = 131.71062D
        SolS(241) = 131.7485D : SolS(242) = 131.78638D : SolS(243) = 131.82426D : SolS(244) = 131.86214D
        SolS(245) = 131.90002D : SolS(246) = 131.9379D : SolS(247) = 131.97579D : SolS(248) = 132.01367D
        SolS(249) = 132.05155D : SolS(250) = 132.08943D : SolS(251) = 132.12731D : SolS(252) = 132.16519D
        SolS(253) = 132.20307D : SolS(254) = 132.24095D : SolS(255) = 132.27884D : SolS(256) = 132.31672D
        ' After the local high at index 258, the values slip by 0.06497 per index, so 132.39248 -
        ' 0.06497 = 132.32751, down to 130.4433 at index 288.
        SolS(257) = 132.3546D : SolS(258) = 132.39248D : SolS(259) = 132.32751D : SolS(260) = 132.26253D
        SolS(261) = 132.19756D : SolS(262) = 132.13259D : SolS(263) = 132.06762D : SolS(264) = 132.00264D
        SolS(265) = 131.93767D : SolS(266) = 131.8727D : SolS(267) = 131.80773D : SolS(268) = 131.74275D
        SolS(269) = 131.67778D : SolS(270) = 131.61281D : SolS(271) = 131.54784D : SolS(272) = 131.48286D
        SolS(273) = 131.41789D : SolS(274) = 131.35292D : SolS(275) = 131.28794D : SolS(276) = 131.22297D
        SolS(277) = 131.158D : SolS(278) = 131.09303D : SolS(279) = 131.02805D : SolS(280) = 130.96308D
        SolS(281) = 130.89811D : SolS(282) = 130.83314D : SolS(283) = 130.76816D : SolS(284) = 130.70319D
        SolS(285) = 130.63822D : SolS(286) = 130.57325D : SolS(287) = 130.50827D : SolS(288) = 130.4433D
        ' Index 289 starts a steep fall of 0.60709 per index, so 130.4433 - 0.60709 = 129.83621,
        ' reaching a low of 111.62344 at index 319.
        SolS(289) = 129.83621D : SolS(290) = 129.22912D : SolS(291) = 128.62202D : SolS(292) = 128.01493D
        SolS(293) = 127.40784D : SolS(294) = 126.80075D : SolS(295) = 126.19365D : SolS(296) = 125.58656D
        SolS(297) = 124.97947D : SolS(298) = 124.37238D : SolS(299) = 123.76529D : SolS(300) = 123.15819D
        SolS(301) = 122.5511D : SolS(302) = 121.94401D : SolS(303) = 121.33692D : SolS(304) = 120.72982D
        SolS(305) = 120.12273D : SolS(306) = 119.51564D : SolS(307) = 118.90855D : SolS(308) = 118.30145D
        SolS(309) = 117.69436D : SolS(310) = 117.08727D : SolS(311) = 116.48018D : SolS(312) = 115.87309D
        SolS(313) = 115.26599D : SolS(314) = 114.6589D : SolS(315) = 114.05181D : SolS(316) = 113.44472D
        ' From index 320 the values climb again by 0.56293 per index, so 111.62344 + 0.56293 =
        ' 112.18637, up to 128.51145 at index 349.
        SolS(317) = 112.83762D : SolS(318) = 112.23053D : SolS(319) = 111.62344D : SolS(320) = 112.18637D
        SolS(321) = 112.74931D : SolS(322) = 113.31224D : SolS(323) = 113.87517D : SolS(324) = 114.43811D
        SolS(325) = 115.00104D : SolS(326) = 115.56398D : SolS(327) = 116.12691D : SolS(328) = 116.68984D
        SolS(329) = 117.25278D : SolS(330) = 117.81571D : SolS(331) = 118.37864D : SolS(332) = 118.94158D
        SolS(333) = 119.50451D : SolS(334) = 120.06745D : SolS(335) = 120.63038D : SolS(336) = 121.19331D
        SolS(337) = 121.75625D : SolS(338) = 122.31918D : SolS(339) = 122.88211D : SolS(340) = 123.44505D
        SolS(341) = 124.00798D : SolS(342) = 124.57091D : SolS(343) = 125.13385D : SolS(344) = 125.69678D
        SolS(345) = 126.25972D : SolS(346) = 126.82265D : SolS(347) = 127.38558D : SolS(348) = 127.94852D
        ' The last run, indices 350 to 365, descends by 0.13785 per index, so 128.51145 - 0.13785
        ' = 128.3736.
        SolS(349) = 128.51145D : SolS(350) = 128.3736D : SolS(351) = 128.23576D : SolS(352) = 128.09791D
        SolS(353) = 127.96007D : SolS(354) = 127.82222D : SolS(355) = 127.68438D : SolS(356) = 127.54653D
        SolS(357) = 127.40868D : SolS(358) = 127.27084D : SolS(359) = 127.13299D : SolS(360) = 126.99515D
        SolS(361) = 126.8573D : SolS(362) = 126.71945D : SolS(363) = 126.58161D : SolS(364) = 126.44376D
        ' Index 365 is the final entry written. Its value, 126.30592, differs from index 1's
        ' 126.08996 by only 0.21596, so the two ends of the table nearly meet.
        SolS(365) = 126.30592D
    End Sub
End Module
