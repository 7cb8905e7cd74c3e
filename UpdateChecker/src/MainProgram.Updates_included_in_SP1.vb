' Builds, in the module-level array Updates_included_in_SP1, an ascending list of update (KB)
' numbers grouped under Windows 7 SP1, and keeps its working length in
' NumberOfUpdates_included_in_SP1. Get_Updates_included_in_SP1 first writes each number into a
' fixed slot, leaves some slots unwritten, and stores 1 in slot 0, which lies outside every later
' step. It then sets the length to 973 and sorts slots 1 through 973. Next it moves the highest
' entries into the zero slots while shrinking the length, and finally sorts the shortened range
' again. Both the array and the count are state shared through the partial module, so the array
' must already exist with room for slot 973 before the sub runs, and readers should look only at
' slots 1 through the final count.
Option Explicit On
Imports System.IO
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports System.Text.RegularExpressions
Imports Microsoft.Win32
Imports System.Globalization.Calendar
Imports System.Threading.Thread

Partial Module MainProgram
#Region "HelpOther Constants"

#Region "List of updates included with Windows7 SP1"
    ''' <summary>
    ''' Takes no arguments and returns nothing; its whole result is left in the module's array and
    ''' count. Each number goes into a hard-coded slot, so the slot order here is only a storage
    ''' position and the two sorts at the end decide the final order. Any slot this sub does not
    ''' write is expected to hold zero, so that the compaction at the end can find and drop it.
    ''' </summary>
    Sub Get_Updates_included_in_SP1()
        ' These updates were installed in SP1 upgraded Windows 7 Machines
        ' They are not detected as installed on a Windows 7 RTM Machine  'KB Number Not Found ' this entry should increment by 2 each time expanded.  --> Increment by 30 for current array values (17Sep2017)
        Updates_included_in_SP1(0) = 1 : Updates_included_in_SP1(1) = 888092 : Updates_included_in_SP1(3) = 907286 : Updates_included_in_SP1(4) = 925681 : Updates_included_in_SP1(5) = 925683 : Updates_included_in_SP1(6) = 951418
        ' Slot 7 is never written, like slot 2 on the previous line, so it stays zero and is
        ' dropped later. The five named constants are used as slot numbers here. Unless they are
        ' the five distinct slots between 9 and 15, one of those slots stays zero and a number
        ' lands on a slot that is also written elsewhere, which silently replaces one KB.
        Updates_included_in_SP1(8) = 953297 : Updates_included_in_SP1(9) = 954430 : Updates_included_in_SP1(SBS2011) = 954664 : Updates_included_in_SP1(WSS2008) = 955547 : Updates_included_in_SP1(WHS2011) = 958685 : Updates_included_in_SP1(PosReady7) = 959162 : Updates_included_in_SP1(ThinPC) = 959554 : Updates_included_in_SP1(15) = 968930
        ' Slot 23 is skipped between 22 and 24. An unwritten slot does no harm to the result,
        ' because the compaction at the end removes every zero entry and shortens the count by one
        ' for each.
        Updates_included_in_SP1(16) = 969274 : Updates_included_in_SP1(17) = 969851 : Updates_included_in_SP1(18) = 969867 : Updates_included_in_SP1(19) = 970360 : Updates_included_in_SP1(20) = 970413 : Updates_included_in_SP1(21) = 970840 : Updates_included_in_SP1(22) = 970924 : Updates_included_in_SP1(24) = 971163
        ' missing  KB number not found for above entry
        Updates_included_in_SP1(25) = 971257 : Updates_included_in_SP1(26) = 971277 : Updates_included_in_SP1(27) = 971447 : Updates_included_in_SP1(28) = 971468 : Updates_included_in_SP1(29) = 971521 : Updates_included_in_SP1(30) = 971601 : Updates_included_in_SP1(31) = 971736 : Updates_included_in_SP1(32) = 971988
        ' In this early block the numbers rise together with the slot numbers, but nothing depends
        ' on that, because the whole range is sorted before use. A new number can go into any slot
        ' that is not already written, as long as the slot is no higher than the count set near
        ' the end.
        Updates_included_in_SP1(33) = 972069 : Updates_included_in_SP1(34) = 972251 : Updates_included_in_SP1(35) = 972260 : Updates_included_in_SP1(36) = 972270 : Updates_included_in_SP1(37) = 972774 : Updates_included_in_SP1(38) = 972831 : Updates_included_in_SP1(39) = 972848 : Updates_included_in_SP1(40) = 973062 ' 07-Aug-2017 21:43 UTC
        ' Consecutive numbers such as 973533 through 973536 each get their own slot. The final
        ' steps remove only zeros, so every non-zero value is kept, and writing the same KB into
        ' two slots would leave it in the list twice.
        Updates_included_in_SP1(41) = 973510 : Updates_included_in_SP1(42) = 973525 : Updates_included_in_SP1(43) = 973528 : Updates_included_in_SP1(44) = 973533 : Updates_included_in_SP1(45) = 973534 : Updates_included_in_SP1(46) = 973535 : Updates_included_in_SP1(47) = 973536 : Updates_included_in_SP1(48) = 973538 ' 07-Aug-2017 22:29 UTC
        ' Slot 51 is left unwritten here, and the next assignment resumes at slot 52 a few lines
        ' down.
        Updates_included_in_SP1(49) = 973572 : Updates_included_in_SP1(50) = 973685
        ' not found  for (1) Not found above entry
        Updates_included_in_SP1(52) = 973746
        ' Each statement on these multi-assignment lines stands alone, and the colon only joins
        ' statements. Reordering them or splitting them across lines changes nothing in the
        ' result.
        Updates_included_in_SP1(53) = 973975 : Updates_included_in_SP1(54) = 974043 : Updates_included_in_SP1(55) = 974065 : Updates_included_in_SP1(56) = 974168 : Updates_included_in_SP1(57) = 974176 : Updates_included_in_SP1(58) = 974259 : Updates_included_in_SP1(59) = 974286 : Updates_included_in_SP1(60) = 974322 ' 08-Aug-2017 13:40" UTC
        ' A value written to a slot that is written again later in this sub is lost without any
        ' error. A new entry should therefore use a slot number that no other assignment here
        ' uses.
        Updates_included_in_SP1(61) = 974324 : Updates_included_in_SP1(62) = 974332 : Updates_included_in_SP1(63) = 974333 : Updates_included_in_SP1(64) = 974372 : Updates_included_in_SP1(65) = 974410 : Updates_included_in_SP1(66) = 974431 : Updates_included_in_SP1(67) = 974455 : Updates_included_in_SP1(68) = 974476 ' 08-Aug-2017 14:58 UTC
        ' Every stored number is positive. After the first sort, every unwritten zero slot
        ' therefore gathers at the low end of the range, ahead of the smallest KB number.
        Updates_included_in_SP1(69) = 974477 : Updates_included_in_SP1(70) = 974537 : Updates_included_in_SP1(71) = 974571 : Updates_included_in_SP1(72) = 974598 : Updates_included_in_SP1(73) = 974624 : Updates_included_in_SP1(74) = 974625 : Updates_included_in_SP1(75) = 974636 : Updates_included_in_SP1(76) = 974639 ' 08-Aug-2017 16:18" UTC
        ' Resumes at slot 78. Slot 77 is never written, so it becomes one of the zero entries that
        ' the compaction removes.
        Updates_included_in_SP1(78) = 974719 : Updates_included_in_SP1(79) = 974813 : Updates_included_in_SP1(80) = 974842 : Updates_included_in_SP1(81) = 974893 : Updates_included_in_SP1(82) = 974909 : Updates_included_in_SP1(83) = 974912 : Updates_included_in_SP1(84) = 974930 : Updates_included_in_SP1(85) = 975053 ' 08-Aug-2017 20:05 UTC
        ' Slot 92 follows this line unwritten, and the next line resumes at slot 93.
        Updates_included_in_SP1(86) = 975142 : Updates_included_in_SP1(87) = 975169 : Updates_included_in_SP1(88) = 975214 : Updates_included_in_SP1(89) = 975243 : Updates_included_in_SP1(90) = 975332 : Updates_included_in_SP1(91) = 975354
        Updates_included_in_SP1(93) = 975415 : Updates_included_in_SP1(94) = 975443 : Updates_included_in_SP1(95) = 975467 : Updates_included_in_SP1(96) = 975488 : Updates_included_in_SP1(97) = 975499 : Updates_included_in_SP1(98) = 975512 : Updates_included_in_SP1(99) = 975525 : Updates_included_in_SP1(100) = 975535 ' 08-Aug-2017 22:23 UTC
        Updates_included_in_SP1(101) = 975538 : Updates_included_in_SP1(102) = 975561 : Updates_included_in_SP1(103) = 975599 : Updates_included_in_SP1(104) = 975617 : Updates_included_in_SP1(105) = 975624 : Updates_included_in_SP1(106) = 975680 : Updates_included_in_SP1(107) = 975688 : Updates_included_in_SP1(108) = 975696 ' 09-Aug-2017 08:01 UTC
        Updates_included_in_SP1(109) = 975710 : Updates_included_in_SP1(110) = 975741 : Updates_included_in_SP1(111) = 975762 : Updates_included_in_SP1(112) = 975763 : Updates_included_in_SP1(113) = 975777 : Updates_included_in_SP1(114) = 975778 : Updates_included_in_SP1(115) = 975806
        Updates_included_in_SP1(116) = 975849 : Updates_included_in_SP1(117) = 975851 : Updates_included_in_SP1(118) = 975858 : Updates_included_in_SP1(119) = 975891 : Updates_included_in_SP1(120) = 975921 : Updates_included_in_SP1(121) = 975954 : Updates_included_in_SP1(122) = 975992
        ' Slot 123 is skipped just before this line starts at slot 124, adding another zero to the
        ' range.
        Updates_included_in_SP1(124) = 976036 : Updates_included_in_SP1(125) = 976038 : Updates_included_in_SP1(126) = 976090 : Updates_included_in_SP1(127) = 976092 : Updates_included_in_SP1(128) = 976096 : Updates_included_in_SP1(129) = 976098 : Updates_included_in_SP1(130) = 976099 : Updates_included_in_SP1(131) = 976117 ' 09-Aug-2017 17:23 UTC
        Updates_included_in_SP1(132) = 976127 : Updates_included_in_SP1(133) = 976187 : Updates_included_in_SP1(134) = 976240 : Updates_included_in_SP1(135) = 976264 : Updates_included_in_SP1(136) = 976323 : Updates_included_in_SP1(137) = 976329
        ' Slot 138 is skipped just before this line starts at slot 139.
        Updates_included_in_SP1(139) = 976398 : Updates_included_in_SP1(140) = 976399 : Updates_included_in_SP1(141) = 976417 : Updates_included_in_SP1(142) = 976418 : Updates_included_in_SP1(143) = 976419 : Updates_included_in_SP1(144) = 976422 : Updates_included_in_SP1(145) = 976424 : Updates_included_in_SP1(146) = 976425 ' 09-Aug-2017 17:23 UTC
        Updates_included_in_SP1(147) = 976427 : Updates_included_in_SP1(148) = 976438 : Updates_included_in_SP1(149) = 976443 : Updates_included_in_SP1(150) = 976449 : Updates_included_in_SP1(151) = 976462 : Updates_included_in_SP1(152) = 976483 : Updates_included_in_SP1(153) = 976484 : Updates_included_in_SP1(154) = 976494 ' 09-Aug-2017 20:19 UTC
        Updates_included_in_SP1(155) = 976525 : Updates_included_in_SP1(156) = 976538 : Updates_included_in_SP1(157) = 976566 : Updates_included_in_SP1(158) = 976571 : Updates_included_in_SP1(159) = 976586 : Updates_included_in_SP1(160) = 976627 : Updates_included_in_SP1(161) = 976655 : Updates_included_in_SP1(162) = 976658 ' 10-Aug-2017 11:31 UTC
        Updates_included_in_SP1(163) = 976662 : Updates_included_in_SP1(164) = 976700 : Updates_included_in_SP1(165) = 976746 : Updates_included_in_SP1(166) = 976755 : Updates_included_in_SP1(167) = 976759 : Updates_included_in_SP1(168) = 976781 : Updates_included_in_SP1(169) = 976782 ' 10-Aug-2017 12:17 UTC
        Updates_included_in_SP1(170) = 976816 : Updates_included_in_SP1(171) = 976883 : Updates_included_in_SP1(172) = 976898 : Updates_included_in_SP1(173) = 977015 : Updates_included_in_SP1(174) = 977020 : Updates_included_in_SP1(175) = 977067 : Updates_included_in_SP1(176) = 977068 : Updates_included_in_SP1(177) = 977069
        Updates_included_in_SP1(178) = 977071 : Updates_included_in_SP1(179) = 977074 : Updates_included_in_SP1(180) = 977096 : Updates_included_in_SP1(181) = 977158 : Updates_included_in_SP1(182) = 977172 : Updates_included_in_SP1(183) = 977180 : Updates_included_in_SP1(184) = 977182 : Updates_included_in_SP1(185) = 977184
        ' Slots 191 and 192 are never written. Together with slot 200 below, they put three more
        ' zeros at the front of the range after the first sort.
        Updates_included_in_SP1(186) = 977186 : Updates_included_in_SP1(187) = 977206 : Updates_included_in_SP1(188) = 977222 : Updates_included_in_SP1(189) = 977225 : Updates_included_in_SP1(190) = 977229 ' 10-Aug-2017 15:06 UTC ' not found 191
        ' Slot 200 stays zero and becomes one more entry for the compaction to remove; the next
        ' line resumes at slot 201.
        Updates_included_in_SP1(193) = 977307 : Updates_included_in_SP1(194) = 977314 : Updates_included_in_SP1(195) = 977342 : Updates_included_in_SP1(196) = 977346 : Updates_included_in_SP1(197) = 977353 : Updates_included_in_SP1(198) = 977357 : Updates_included_in_SP1(199) = 977375 ' 10-Aug-2017 15:39 UTC ' skip 200
        Updates_included_in_SP1(201) = 977380 : Updates_included_in_SP1(202) = 977381 : Updates_included_in_SP1(203) = 977397 : Updates_included_in_SP1(204) = 977416 : Updates_included_in_SP1(205) = 977417 : Updates_included_in_SP1(206) = 977419
        ' Slot 208 is written on the very next line, so no zero slot is left here despite the
        ' trailing remark.
        Updates_included_in_SP1(207) = 977420 ' skip 208
        ' From here through slot 232, every slot is written in order, with no zero slots in
        ' between.
        Updates_included_in_SP1(208) = 977542 : Updates_included_in_SP1(209) = 977579 : Updates_included_in_SP1(210) = 977589 : Updates_included_in_SP1(211) = 977609 : Updates_included_in_SP1(212) = 977615 : Updates_included_in_SP1(213) = 977620 : Updates_included_in_SP1(214) = 977627 : Updates_included_in_SP1(215) = 977643
        Updates_included_in_SP1(216) = 977648 : Updates_included_in_SP1(217) = 977692 : Updates_included_in_SP1(218) = 977695 : Updates_included_in_SP1(219) = 977716 : Updates_included_in_SP1(220) = 977748 : Updates_included_in_SP1(221) = 977787 : Updates_included_in_SP1(222) = 977863 ' 11-Aug-2017 00:51 UTC
        Updates_included_in_SP1(223) = 977866 : Updates_included_in_SP1(224) = 977911 : Updates_included_in_SP1(225) = 977944 : Updates_included_in_SP1(226) = 978000 : Updates_included_in_SP1(227) = 978001 : Updates_included_in_SP1(228) = 978019 ' 11-Aug-2017 00:51 UTC
        Updates_included_in_SP1(229) = 978034 : Updates_included_in_SP1(230) = 978042 : Updates_included_in_SP1(231) = 978044 : Updates_included_in_SP1(232) = 978048
        ' Slot 234 is also written on the next line, so the slots run on without a gap.
        Updates_included_in_SP1(233) = 978055 ' 11-Aug-2017 14:06 UTC ' not found  234
        Updates_included_in_SP1(234) = 978116 : Updates_included_in_SP1(235) = 978155 : Updates_included_in_SP1(236) = 978157 : Updates_included_in_SP1(237) = 978205
        ' Slot 240 is written two lines further down, which keeps this stretch free of zero slots.
        Updates_included_in_SP1(238) = 978206 : Updates_included_in_SP1(239) = 978207
        ' Not Found 240
        Updates_included_in_SP1(240) = 978249 : Updates_included_in_SP1(241) = 978254 : Updates_included_in_SP1(242) = 978258 : Updates_included_in_SP1(243) = 978262 : Updates_included_in_SP1(244) = 978265 : Updates_included_in_SP1(245) = 978277
        Updates_included_in_SP1(246) = 978309
        ' Ten assignments share this line. The number of statements on a line has no effect on the
        ' contents of the table.
        Updates_included_in_SP1(247) = 978330 : Updates_included_in_SP1(248) = 978347 : Updates_included_in_SP1(249) = 978387 : Updates_included_in_SP1(250) = 978433 : Updates_included_in_SP1(251) = 978462 : Updates_included_in_SP1(252) = 978476 : Updates_included_in_SP1(253) = 978489 : Updates_included_in_SP1(254) = 978491 : Updates_included_in_SP1(255) = 978500 : Updates_included_in_SP1(256) = 978516
        Updates_included_in_SP1(257) = 978526 : Updates_included_in_SP1(258) = 978527 : Updates_included_in_SP1(259) = 978529 : Updates_included_in_SP1(260) = 978535 : Updates_included_in_SP1(261) = 978562 : Updates_included_in_SP1(262) = 978571 : Updates_included_in_SP1(263) = 978601
        Updates_included_in_SP1(264) = 978622 : Updates_included_in_SP1(265) = 978632 : Updates_included_in_SP1(266) = 978637 : Updates_included_in_SP1(267) = 978714 : Updates_included_in_SP1(268) = 978738 : Updates_included_in_SP1(269) = 978836 : Updates_included_in_SP1(270) = 978837 : Updates_included_in_SP1(271) = 978838 : Updates_included_in_SP1(272) = 978869 : Updates_included_in_SP1(273) = 978884 : Updates_included_in_SP1(274) = 978886 : Updates_included_in_SP1(275) = 978898 : Updates_included_in_SP1(276) = 978909
        Updates_included_in_SP1(277) = 978917 : Updates_included_in_SP1(278) = 978918 : Updates_included_in_SP1(279) = 978943
        Updates_included_in_SP1(280) = 978977 : Updates_included_in_SP1(281) = 978982 : Updates_included_in_SP1(282) = 979039 : Updates_included_in_SP1(283) = 979099
        Updates_included_in_SP1(284) = 979101
        Updates_included_in_SP1(285) = 979137
        Updates_included_in_SP1(286) = 979140 '11-Aug-2017 20:24 UTC
        ' Slot 293 is written two lines down, so the remark between them leaves no zero slot
        ' behind. The same holds for slots 301 and 311 further on.
        Updates_included_in_SP1(287) = 979149 : Updates_included_in_SP1(288) = 979150 : Updates_included_in_SP1(289) = 979155 : Updates_included_in_SP1(290) = 979158 : Updates_included_in_SP1(291) = 979163 : Updates_included_in_SP1(292) = 979164
        ' not found 293 'NotFound Above
        Updates_included_in_SP1(293) = 979214 : Updates_included_in_SP1(294) = 979223 : Updates_included_in_SP1(295) = 979224 : Updates_included_in_SP1(296) = 979241 : Updates_included_in_SP1(297) = 979275 : Updates_included_in_SP1(298) = 979278 : Updates_included_in_SP1(299) = 979294
        Updates_included_in_SP1(300) = 979309
        ' not found 301 'NotFound Above
        Updates_included_in_SP1(301) = 979344 : Updates_included_in_SP1(302) = 979346 : Updates_included_in_SP1(303) = 979366 : Updates_included_in_SP1(304) = 979373 : Updates_included_in_SP1(305) = 979374 : Updates_included_in_SP1(306) = 979383 : Updates_included_in_SP1(307) = 979425
        Updates_included_in_SP1(308) = 979443 : Updates_included_in_SP1(309) = 979444 : Updates_included_in_SP1(310) = 979470
        ' not found 311 'NotFound Above
        Updates_included_in_SP1(311) = 979491 : Updates_included_in_SP1(312) = 979495 : Updates_included_in_SP1(313) = 979524 : Updates_included_in_SP1(314) = 979530 : Updates_included_in_SP1(315) = 979532 : Updates_included_in_SP1(316) = 979533 : Updates_included_in_SP1(317) = 979539 : Updates_included_in_SP1(318) = 979543
        ' Slot 325 is left unwritten. The block that follows also skips slot 336, between slots
        ' 335 and 337.
        Updates_included_in_SP1(319) = 979548 : Updates_included_in_SP1(320) = 979559 : Updates_included_in_SP1(321) = 979560 : Updates_included_in_SP1(322) = 979562 : Updates_included_in_SP1(323) = 979564 : Updates_included_in_SP1(324) = 979567
        ' not found 325 'NotFound Above
        Updates_included_in_SP1(326) = 979619 : Updates_included_in_SP1(327) = 979643 : Updates_included_in_SP1(328) = 979645 : Updates_included_in_SP1(329) = 979646 : Updates_included_in_SP1(330) = 979681 : Updates_included_in_SP1(331) = 979688 : Updates_included_in_SP1(332) = 979710 : Updates_included_in_SP1(333) = 979711 : Updates_included_in_SP1(334) = 979720 : Updates_included_in_SP1(335) = 979731 : Updates_included_in_SP1(337) = 979744 : Updates_included_in_SP1(338) = 979745 : Updates_included_in_SP1(339) = 979751 : Updates_included_in_SP1(340) = 979782 : Updates_included_in_SP1(341) = 979791 : Updates_included_in_SP1(342) = 979808
        Updates_included_in_SP1(343) = 979896 : Updates_included_in_SP1(344) = 979898 : Updates_included_in_SP1(345) = 979900 : Updates_included_in_SP1(346) = 979917 : Updates_included_in_SP1(347) = 979926 : Updates_included_in_SP1(348) = 979940 : Updates_included_in_SP1(349) = 979942 : Updates_included_in_SP1(350) = 979954 '13-Aug-2017 23:31 UTC
        Updates_included_in_SP1(351) = 980027 : Updates_included_in_SP1(352) = 980073 : Updates_included_in_SP1(353) = 980078 : Updates_included_in_SP1(354) = 980082 : Updates_included_in_SP1(355) = 980120 : Updates_included_in_SP1(356) = 980138 : Updates_included_in_SP1(357) = 980143 : Updates_included_in_SP1(358) = 980182
        ' The next block leaves slots 365 and 367 unwritten, so two more zeros enter the range
        ' there.
        Updates_included_in_SP1(359) = 980226 : Updates_included_in_SP1(360) = 980232 : Updates_included_in_SP1(361) = 980251 : Updates_included_in_SP1(362) = 980254 : Updates_included_in_SP1(363) = 980255 : Updates_included_in_SP1(364) = 980259
        ' Missing  Add to SP1 array   980279, adds 321 and 322 to dotNET bitmaps
        Updates_included_in_SP1(366) = 980358 : Updates_included_in_SP1(368) = 980368 : Updates_included_in_SP1(369) = 980369 : Updates_included_in_SP1(370) = 980382 : Updates_included_in_SP1(371) = 980385 : Updates_included_in_SP1(372) = 980393 : Updates_included_in_SP1(373) = 980399 : Updates_included_in_SP1(374) = 980409 : Updates_included_in_SP1(375) = 980423 : Updates_included_in_SP1(376) = 980436 : Updates_included_in_SP1(377) = 980598 : Updates_included_in_SP1(378) = 980628 : Updates_included_in_SP1(379) = 980654 : Updates_included_in_SP1(380) = 980663 : Updates_included_in_SP1(381) = 980681 : Updates_included_in_SP1(382) = 980711 : Updates_included_in_SP1(383) = 980730
        ' Slot 384 sits alone on this line but is treated exactly like any other entry by the
        ' sorts and the compaction.
        Updates_included_in_SP1(384) = 980731
        ' After this line, slots 400, 404 and 414 are left unwritten. Each becomes a zero that the
        ' compaction removes.
        Updates_included_in_SP1(385) = 980794 : Updates_included_in_SP1(386) = 980817 : Updates_included_in_SP1(387) = 980846 : Updates_included_in_SP1(388) = 980856 : Updates_included_in_SP1(389) = 980909 : Updates_included_in_SP1(390) = 980922 : Updates_included_in_SP1(391) = 980932 : Updates_included_in_SP1(392) = 980933 ' 15-Aug-2017 13:16 UTC)
        ' KB980934 not a real update, but found in Windows Update
        Updates_included_in_SP1(393) = 980951 : Updates_included_in_SP1(394) = 980985 : Updates_included_in_SP1(395) = 980992 : Updates_included_in_SP1(396) = 980994 : Updates_included_in_SP1(397) = 981002 : Updates_included_in_SP1(398) = 981013 : Updates_included_in_SP1(399) = 981054
        ' not found 400
        Updates_included_in_SP1(401) = 981076 : Updates_included_in_SP1(402) = 981107 : Updates_included_in_SP1(403) = 981109 : Updates_included_in_SP1(405) = 981112 : Updates_included_in_SP1(406) = 981118 : Updates_included_in_SP1(407) = 981119 : Updates_included_in_SP1(408) = 981124 : Updates_included_in_SP1(409) = 981128 : Updates_included_in_SP1(410) = 981129 : Updates_included_in_SP1(411) = 981130 : Updates_included_in_SP1(412) = 981145 : Updates_included_in_SP1(413) = 981152
        Updates_included_in_SP1(415) = 981177 : Updates_included_in_SP1(416) = 981180 : Updates_included_in_SP1(417) = 981187 : Updates_included_in_SP1(418) = 981190 : Updates_included_in_SP1(419) = 981194 : Updates_included_in_SP1(420) = 981197 : Updates_included_in_SP1(421) = 981208 : Updates_included_in_SP1(422) = 981214
        Updates_included_in_SP1(423) = 981265 : Updates_included_in_SP1(424) = 981266 : Updates_included_in_SP1(425) = 981275 : Updates_included_in_SP1(426) = 981286 : Updates_included_in_SP1(427) = 981306 : Updates_included_in_SP1(428) = 981314 : Updates_included_in_SP1(429) = 981344 : Updates_included_in_SP1(430) = 981347 ' 17-Aug-2017 23:24 UTC
        ' Slots 433, 434 and 435 are not written, and the block that follows starts at slot 436.
        Updates_included_in_SP1(431) = 981357 : Updates_included_in_SP1(432) = 981382
        'not found 433
        ' added 17-Aug-2017
        Updates_included_in_SP1(436) = 981394 : Updates_included_in_SP1(437) = 981429 : Updates_included_in_SP1(438) = 981431 : Updates_included_in_SP1(439) = 981466 : Updates_included_in_SP1(440) = 981506
        Updates_included_in_SP1(441) = 981542 : Updates_included_in_SP1(442) = 981559 ' 17-Aug-2017 23:24 UTC
        Updates_included_in_SP1(443) = 981574 : Updates_included_in_SP1(444) = 981575 : Updates_included_in_SP1(445) = 981577 : Updates_included_in_SP1(446) = 981603
        Updates_included_in_SP1(447) = 981609 : Updates_included_in_SP1(448) = 981613 : Updates_included_in_SP1(449) = 981619 : Updates_included_in_SP1(450) = 981620 : Updates_included_in_SP1(451) = 981621 : Updates_included_in_SP1(452) = 981636 : Updates_included_in_SP1(453) = 981637 : Updates_included_in_SP1(454) = 981667 : Updates_included_in_SP1(455) = 981679
        Updates_included_in_SP1(456) = 981709 : Updates_included_in_SP1(457) = 981710 : Updates_included_in_SP1(458) = 981711 : Updates_included_in_SP1(459) = 981721 : Updates_included_in_SP1(460) = 981730 : Updates_included_in_SP1(461) = 981738 : Updates_included_in_SP1(462) = 981750 : Updates_included_in_SP1(463) = 981761 : Updates_included_in_SP1(464) = 981765 : Updates_included_in_SP1(465) = 981770
        ' Slot 469 is skipped within this line, between slots 468 and 470.
        Updates_included_in_SP1(466) = 981773 : Updates_included_in_SP1(467) = 981776 : Updates_included_in_SP1(468) = 981793 : Updates_included_in_SP1(470) = 981830 : Updates_included_in_SP1(471) = 981836 : Updates_included_in_SP1(472) = 981845 : Updates_included_in_SP1(473) = 981848 : Updates_included_in_SP1(474) = 981851 : Updates_included_in_SP1(475) = 981864 : Updates_included_in_SP1(476) = 981871 : Updates_included_in_SP1(477) = 981872 : Updates_included_in_SP1(478) = 981878 : Updates_included_in_SP1(479) = 981884
        ' Slot 487 is left unwritten before the next assignment at slot 488.
        Updates_included_in_SP1(480) = 981890 : Updates_included_in_SP1(481) = 981892 : Updates_included_in_SP1(482) = 981898 : Updates_included_in_SP1(483) = 981936 : Updates_included_in_SP1(484) = 981957 : Updates_included_in_SP1(485) = 981983 : Updates_included_in_SP1(486) = 981991
        ' 17-Aug-2017 23:24 UTC
        Updates_included_in_SP1(488) = 982046
        Updates_included_in_SP1(489) = 982070 : Updates_included_in_SP1(490) = 982085 : Updates_included_in_SP1(491) = 982086 : Updates_included_in_SP1(492) = 982087 : Updates_included_in_SP1(493) = 982094 : Updates_included_in_SP1(494) = 982110
        Updates_included_in_SP1(495) = 982115 : Updates_included_in_SP1(496) = 982132 : Updates_included_in_SP1(497) = 982199 : Updates_included_in_SP1(498) = 982210 : Updates_included_in_SP1(499) = 982214 : Updates_included_in_SP1(500) = 982293 : Updates_included_in_SP1(501) = 982300 : Updates_included_in_SP1(502) = 982303 : Updates_included_in_SP1(503) = 982307 : Updates_included_in_SP1(504) = 982323
        Updates_included_in_SP1(505) = 982367 : Updates_included_in_SP1(506) = 982368 : Updates_included_in_SP1(507) = 982370 : Updates_included_in_SP1(508) = 982372 : Updates_included_in_SP1(509) = 982375 : Updates_included_in_SP1(510) = 982381 : Updates_included_in_SP1(511) = 982383 : Updates_included_in_SP1(512) = 982386
        Updates_included_in_SP1(513) = 982405 : Updates_included_in_SP1(514) = 982479 : Updates_included_in_SP1(515) = 982502 : Updates_included_in_SP1(516) = 982519 : Updates_included_in_SP1(517) = 982520 : Updates_included_in_SP1(518) = 982606 : Updates_included_in_SP1(519) = 982613 : Updates_included_in_SP1(520) = 982615 : Updates_included_in_SP1(521) = 982635 : Updates_included_in_SP1(522) = 982643
        Updates_included_in_SP1(523) = 982667
        Updates_included_in_SP1(524) = 982669 : Updates_included_in_SP1(525) = 982671 : Updates_included_in_SP1(526) = 982674 : Updates_included_in_SP1(527) = 982709
        Updates_included_in_SP1(528) = 982720 : Updates_included_in_SP1(529) = 982728
        Updates_included_in_SP1(530) = 982822 : Updates_included_in_SP1(531) = 982847 : Updates_included_in_SP1(532) = 982856 : Updates_included_in_SP1(533) = 982867
        ' Slot 534 just before this line and slot 538 just after it are both left unwritten.
        Updates_included_in_SP1(535) = 982929 : Updates_included_in_SP1(536) = 983177 : Updates_included_in_SP1(537) = 983224
        Updates_included_in_SP1(539) = 983289 : Updates_included_in_SP1(540) = 983315 : Updates_included_in_SP1(541) = 983385 : Updates_included_in_SP1(542) = 983396 : Updates_included_in_SP1(543) = 983401 : Updates_included_in_SP1(544) = 983402 : Updates_included_in_SP1(545) = 983426 : Updates_included_in_SP1(546) = 983440
        Updates_included_in_SP1(547) = 983458
        Updates_included_in_SP1(548) = 983460
        Updates_included_in_SP1(549) = 983466 : Updates_included_in_SP1(550) = 983476 : Updates_included_in_SP1(551) = 983478 : Updates_included_in_SP1(552) = 983484 : Updates_included_in_SP1(553) = 983528 : Updates_included_in_SP1(554) = 983531 : Updates_included_in_SP1(555) = 983533 ' 20Aug2017 12:42UTC
        Updates_included_in_SP1(556) = 983543 : Updates_included_in_SP1(557) = 983544 : Updates_included_in_SP1(558) = 983545 ' 20Aug2017  13:54UTC
        Updates_included_in_SP1(559) = 983550 : Updates_included_in_SP1(560) = 983551 ' 20Aug2017  16:17UTC
        Updates_included_in_SP1(561) = 983574 : Updates_included_in_SP1(562) = 983590 : Updates_included_in_SP1(563) = 983618 : Updates_included_in_SP1(564) = 983620 : Updates_included_in_SP1(565) = 983633
        ' 20Aug2017  18:16UTC)
        Updates_included_in_SP1(566) = 2028551 ' Above originally 565
        ' From slot 566 onward the values are seven-digit numbers, and every one of them is larger
        ' than any six-digit number. After sorting they therefore follow every six-digit entry, no
        ' matter which slot either is stored in.
        Updates_included_in_SP1(567) = 2028560 : Updates_included_in_SP1(568) = 2028566 : Updates_included_in_SP1(569) = 2028605 : Updates_included_in_SP1(570) = 2028610 : Updates_included_in_SP1(571) = 2028625 : Updates_included_in_SP1(572) = 2028666
        Updates_included_in_SP1(573) = 2028685 : Updates_included_in_SP1(574) = 2028687 : Updates_included_in_SP1(575) = 2028749 : Updates_included_in_SP1(576) = 2028771 : Updates_included_in_SP1(577) = 2028815 : Updates_included_in_SP1(578) = 2028827 : Updates_included_in_SP1(579) = 2028840
        Updates_included_in_SP1(580) = 2028960
        Updates_included_in_SP1(581) = 2028962 : Updates_included_in_SP1(582) = 2028965 : Updates_included_in_SP1(583) = 2028988 : Updates_included_in_SP1(584) = 2028997 : Updates_included_in_SP1(585) = 2029006 : Updates_included_in_SP1(586) = 2029054
        ' 20Aug2017 23:52 UTC
        Updates_included_in_SP1(587) = 2029558 : Updates_included_in_SP1(588) = 2030901
        Updates_included_in_SP1(589) = 2032276
        Updates_included_in_SP1(590) = 2064460 : Updates_included_in_SP1(591) = 2069802 : Updates_included_in_SP1(592) = 2077754 : Updates_included_in_SP1(593) = 2078804
        Updates_included_in_SP1(594) = 2078942 : Updates_included_in_SP1(595) = 2079403
        Updates_included_in_SP1(596) = 2096902 : Updates_included_in_SP1(597) = 2102850
        Updates_included_in_SP1(598) = 2120976 : Updates_included_in_SP1(599) = 2121850 : Updates_included_in_SP1(600) = 2122063 : Updates_included_in_SP1(601) = 2133637
        Updates_included_in_SP1(602) = 2154088 : Updates_included_in_SP1(603) = 2157332 : Updates_included_in_SP1(604) = 2157973
        Updates_included_in_SP1(605) = 2158563 : Updates_included_in_SP1(606) = 2159238 : Updates_included_in_SP1(607) = 2171571
        Updates_included_in_SP1(608) = 2173749 : Updates_included_in_SP1(609) = 2175609 : Updates_included_in_SP1(610) = 2175840
        Updates_included_in_SP1(611) = 2182005 : Updates_included_in_SP1(612) = 2182039
        Updates_included_in_SP1(613) = 2182466 : Updates_included_in_SP1(614) = 2183461
        Updates_included_in_SP1(615) = 2194664
        Updates_included_in_SP1(616) = 2200118 : Updates_included_in_SP1(617) = 2203302 : Updates_included_in_SP1(618) = 2203330
        Updates_included_in_SP1(619) = 2207559 : Updates_included_in_SP1(620) = 2209360
        Updates_included_in_SP1(621) = 2213729
        Updates_included_in_SP1(622) = 2217044 : Updates_included_in_SP1(623) = 2221763 : Updates_included_in_SP1(624) = 2222746
        Updates_included_in_SP1(625) = 2223005 : Updates_included_in_SP1(626) = 2223201 : Updates_included_in_SP1(627) = 2223832 : Updates_included_in_SP1(628) = 2225490
        Updates_included_in_SP1(629) = 2248145
        Updates_included_in_SP1(630) = 2249684 : Updates_included_in_SP1(631) = 2249715
        Updates_included_in_SP1(632) = 2249857
        Updates_included_in_SP1(633) = 2253063 : Updates_included_in_SP1(634) = 2253693 : Updates_included_in_SP1(635) = 2254157
        Updates_included_in_SP1(636) = 2254251 : Updates_included_in_SP1(637) = 2254265
        Updates_included_in_SP1(638) = 2254512
        Updates_included_in_SP1(639) = 2254754
        Updates_included_in_SP1(640) = 2255746
        Updates_included_in_SP1(641) = 2257487 : Updates_included_in_SP1(642) = 2257924 : Updates_included_in_SP1(643) = 2258620 : Updates_included_in_SP1(644) = 2259539
        Updates_included_in_SP1(645) = 2260182 : Updates_included_in_SP1(646) = 2261116 : Updates_included_in_SP1(647) = 2261826
        Updates_included_in_SP1(648) = 2264080 : Updates_included_in_SP1(649) = 2265716 : Updates_included_in_SP1(650) = 2265741
        Updates_included_in_SP1(651) = 2266287 : Updates_included_in_SP1(652) = 2266686
        Updates_included_in_SP1(653) = 2268318 : Updates_included_in_SP1(654) = 2268596
        Updates_included_in_SP1(655) = 2272691
        Updates_included_in_SP1(656) = 2273487 : Updates_included_in_SP1(657) = 2274102
        Updates_included_in_SP1(658) = 2275315 : Updates_included_in_SP1(659) = 2275950 : Updates_included_in_SP1(660) = 2276255 : Updates_included_in_SP1(661) = 2276597 : Updates_included_in_SP1(662) = 2276755
        ' 22-Nov-2017 13:36 UTC
        Updates_included_in_SP1(663) = 2277439 : Updates_included_in_SP1(664) = 2277775
        ' some new updates 22-Nov-2017
        Updates_included_in_SP1(666) = 2277918 ' this one too New 2019 01 Mar
        ' Slot 665 is left unwritten; slot 664 is the last written slot before it and slot 666 the
        ' next.
        Updates_included_in_SP1(667) = 2277956
        Updates_included_in_SP1(668) = 2277998
        Updates_included_in_SP1(669) = 2278842
        Updates_included_in_SP1(670) = 2278855
        ' Slot 671 is skipped, between slots 670 and 672.
        Updates_included_in_SP1(672) = 2280515 : Updates_included_in_SP1(673) = 2280699
        Updates_included_in_SP1(674) = 2280758 : Updates_included_in_SP1(675) = 2280777
        Updates_included_in_SP1(676) = 2281456 : Updates_included_in_SP1(677) = 2281679
        Updates_included_in_SP1(678) = 2282372 : Updates_included_in_SP1(679) = 2283445
        Updates_included_in_SP1(680) = 2284538 : Updates_included_in_SP1(681) = 2284742
        Updates_included_in_SP1(682) = 2285823 : Updates_included_in_SP1(683) = 2285835
        Updates_included_in_SP1(684) = 2286198
        Updates_included_in_SP1(685) = 2287493
        Updates_included_in_SP1(686) = 2287812 : Updates_included_in_SP1(687) = 2288055
        Updates_included_in_SP1(688) = 2288297 : Updates_included_in_SP1(689) = 2288487
        Updates_included_in_SP1(690) = 2289553
        Updates_included_in_SP1(691) = 2291175
        Updates_included_in_SP1(692) = 2292867
        Updates_included_in_SP1(693) = 2293330
        Updates_included_in_SP1(694) = 2294419 : Updates_included_in_SP1(695) = 2295805 : Updates_included_in_SP1(696) = 2295825
        Updates_included_in_SP1(697) = 2296011
        Updates_included_in_SP1(698) = 2297652
        Updates_included_in_SP1(699) = 2299380
        Updates_included_in_SP1(700) = 2300535 : Updates_included_in_SP1(701) = 2300639
        ' Slot 702 is skipped, between slots 701 and 703.
        Updates_included_in_SP1(703) = 2302026
        Updates_included_in_SP1(704) = 2302075
        ' Only 2302077 is stored. The other numbers named in the remark are not in the table, so a
        ' search of this table for either of them finds nothing.
        Updates_included_in_SP1(705) = 2302077 ' Listed as 2302078 in another list, other for Windows 2008 R2 originally 2507770 Which no longer exists for Windows 7
        Updates_included_in_SP1(706) = 2303458
        Updates_included_in_SP1(707) = 2304914
        Updates_included_in_SP1(708) = 2307198
        Updates_included_in_SP1(709) = 2309290
        Updates_included_in_SP1(710) = 2309344
        Updates_included_in_SP1(711) = 2309371
        Updates_included_in_SP1(712) = 2310259
        Updates_included_in_SP1(713) = 2314467
        Updates_included_in_SP1(714) = 2315295
        Updates_included_in_SP1(715) = 2315936
        Updates_included_in_SP1(716) = 2316513
        Updates_included_in_SP1(717) = 2320550 : Updates_included_in_SP1(718) = 2344941 : Updates_included_in_SP1(719) = 2344949 : Updates_included_in_SP1(720) = 2344959
        Updates_included_in_SP1(721) = 2345131 : Updates_included_in_SP1(722) = 2347290 : Updates_included_in_SP1(723) = 2351254 : Updates_included_in_SP1(724) = 2353143
        Updates_included_in_SP1(725) = 2353808 : Updates_included_in_SP1(726) = 2353832 : Updates_included_in_SP1(727) = 2354868 : Updates_included_in_SP1(728) = 2359223
        Updates_included_in_SP1(729) = 2359344 : Updates_included_in_SP1(730) = 2360872 : Updates_included_in_SP1(731) = 2360987
        Updates_included_in_SP1(732) = 2378944 : Updates_included_in_SP1(733) = 2379592 : Updates_included_in_SP1(734) = 2381191 : Updates_included_in_SP1(735) = 2382370 : Updates_included_in_SP1(736) = 2383827 : Updates_included_in_SP1(737) = 2383928 : Updates_included_in_SP1(738) = 2384602
        Updates_included_in_SP1(739) = 2385146 : Updates_included_in_SP1(740) = 2385296 : Updates_included_in_SP1(741) = 2385405 : Updates_included_in_SP1(742) = 2385596 : Updates_included_in_SP1(743) = 2385678
        Updates_included_in_SP1(744) = 2385775
        ' Slot 745 just before this line and slot 748 just after it are skipped.
        Updates_included_in_SP1(746) = 2386184 : Updates_included_in_SP1(747) = 2386288
        Updates_included_in_SP1(749) = 2386717 : Updates_included_in_SP1(750) = 2386730 : Updates_included_in_SP1(751) = 2386759 : Updates_included_in_SP1(752) = 2386792 : Updates_included_in_SP1(753) = 2386802 : Updates_included_in_SP1(754) = 2386854 : Updates_included_in_SP1(755) = 2387149
        Updates_included_in_SP1(756) = 2387778 : Updates_included_in_SP1(757) = 2388028 : Updates_included_in_SP1(758) = 2388142 : Updates_included_in_SP1(759) = 2388144 : Updates_included_in_SP1(760) = 2388381 : Updates_included_in_SP1(761) = 2389167 : Updates_included_in_SP1(762) = 2390986
        Updates_included_in_SP1(763) = 2391536 : Updates_included_in_SP1(764) = 2392951
        Updates_included_in_SP1(765) = 2393659
        ' Slot 766 is skipped, between slots 765 and 767.
        Updates_included_in_SP1(767) = 2394120
        Updates_included_in_SP1(768) = 2394663
        Updates_included_in_SP1(769) = 2397463
        Updates_included_in_SP1(770) = 2398906
        Updates_included_in_SP1(771) = 2401600
        Updates_included_in_SP1(772) = 2403142
        Updates_included_in_SP1(773) = 2406635
        Updates_included_in_SP1(774) = 2408147
        Updates_included_in_SP1(775) = 2408734
        Updates_included_in_SP1(776) = 2408903
        Updates_included_in_SP1(777) = 2409336
        Updates_included_in_SP1(778) = 2409615
        Updates_included_in_SP1(779) = 2409711
        Updates_included_in_SP1(780) = 2410263
        Updates_included_in_SP1(781) = 2411053
        Updates_included_in_SP1(782) = 2411758
        Updates_included_in_SP1(783) = 2411958
        Updates_included_in_SP1(784) = 2413679
        Updates_included_in_SP1(785) = 2414971
        Updates_included_in_SP1(786) = 2415115
        Updates_included_in_SP1(787) = 2416400
        Updates_included_in_SP1(788) = 2434932
        Updates_included_in_SP1(789) = 2436673
        Updates_included_in_SP1(790) = 2442962
        Updates_included_in_SP1(791) = 2443685
        ' Slot 792 is skipped, between slots 791 and 793.
        Updates_included_in_SP1(793) = 2447568
        Updates_included_in_SP1(794) = 2454826
        Updates_included_in_SP1(795) = 2462856
        ' Slot 796 closes the long run in which values rise with slot numbers. Entries from slot
        ' 797 onward break that order: 977336 in slot 797, for instance, is far below the 2465204
        ' stored here. The list is ordered only after the sort near the end.
        Updates_included_in_SP1(796) = 2465204
        ' 01Jun2018

        ' Add some missing entries
        ' these will be inherently included in SP1
        Updates_included_in_SP1(797) = 977336 'MS09-054 oem-infrastructure-package for WinXP/Vista/2k3  Security Update has SP1-S, RTM & LDR-S, and no SP-only
        ' IE9 and IE10
        Updates_included_in_SP1(798) = 961260 : Updates_included_in_SP1(799) = 962921 : Updates_included_in_SP1(800) = 969497
        ' MS13-006
        Updates_included_in_SP1(801) = 971930
        ' MS14-041
        Updates_included_in_SP1(802) = 2294255
        ' MS16-007
        Updates_included_in_SP1(803) = 2360131
        ' MS16-142
        Updates_included_in_SP1(804) = 2416754
        ' Office Updates
        ' Office 32bit Only
        Updates_included_in_SP1(805) = 972636 'MS10-030 Office XP/2003/2007/2010? Security Update has no SP1 or -S only
        ' These have no SP1 detection Rules
        Updates_included_in_SP1(806) = 973874 'MS09-067 Office 2007/2010 Security Update only has SP2 detection rules for Updating SP2 Machine
        ' From here the statements are sometimes joined by colons without spaces. The compiler
        ' treats that exactly like the spaced form used above.
        Updates_included_in_SP1(807) = 975364
        Updates_included_in_SP1(808) = 975496:Updates_included_in_SP1(809) = 975560
        Updates_included_in_SP1(810) = 976325:Updates_included_in_SP1(811) = 976749:Updates_included_in_SP1(812) = 976972:Updates_included_in_SP1(813) = 977165:Updates_included_in_SP1(814) = 977617
        Updates_included_in_SP1(815) = 977632:Updates_included_in_SP1(816) = 977894:Updates_included_in_SP1(817) = 978118:Updates_included_in_SP1(818) = 978251:Updates_included_in_SP1(819) = 978506:Updates_included_in_SP1(820) = 978542:Updates_included_in_SP1(821) = 979306:Updates_included_in_SP1(822) = 979482
        Updates_included_in_SP1(823) = 979538
        Updates_included_in_SP1(824) = 979683:Updates_included_in_SP1(825) = 979687:Updates_included_in_SP1(826) = 979916
        Updates_included_in_SP1(827) = 980195:Updates_included_in_SP1(828) = 980218  :Updates_included_in_SP1(829) = 980302  :Updates_included_in_SP1(830) = 980408
        Updates_included_in_SP1(831) = 981078
        Updates_included_in_SP1(832) = 981332 : Updates_included_in_SP1(833) = 981550 : Updates_included_in_SP1(834) = 981852 : Updates_included_in_SP1(835) = 981981 : Updates_included_in_SP1(836) = 982316
        ' Slot 841 ends this group, and the next group begins at slot 842 with no gap.
        Updates_included_in_SP1(837) = 982632 : Updates_included_in_SP1(838) = 982664 : Updates_included_in_SP1(839) = 982665 : Updates_included_in_SP1(840) = 982666 : Updates_included_in_SP1(841) = 982799

        ' The following entries were replaced as a result of an unannounced Preview rollup being removed when the January 2018  Group A rollup was superseded without patch numbers changing.
        ' File names/versions etc were reused

        ' so instead of installing the preview rollups, causing problems for WMI Corruption, added the following entries
        Updates_included_in_SP1(842) = 2124261 'MS11-005 replaced preview 2467998 Cumulative for IE9
        ' Only the replacement number is stored, as in the entry above. The preview number in the
        ' remark is not in the table, so a lookup for it here finds nothing.
        Updates_included_in_SP1(843) = 2160329 'MS10-047 replaced preview 2467999 Security Update for Windows (KB2160329)
        ' Office 2007
        Updates_included_in_SP1(844) = 2207566 'MS11-080 replaced preview 2475956 Security Update for Microsoft Office Products (kB2687313)
        Updates_included_in_SP1(845) = 2271195 'MS12-060 replaced preview 2648049 Windows security update (KB2271195)
        ' Only 2296199 is stored in this slot. The number in parentheses in the remark is not
        ' entered in this table and takes no part in any comparison.
        Updates_included_in_SP1(846) = 2296199 'MS12-089 replaced preview 2688338 Security Update for Windows 7 for x64-based Systems (KB2688338)

        ' Add some missing entries  " " 1 1 "  and from the sorted PackageProd.csv file
        ' Same  MS13-037  CSV file and Co. Diagnostics already has these 
        Updates_included_in_SP1(847) = 2345316 ' " " 8 1 "
        ' The quoted text after each value on these lines is comment only and has no effect on the
        ' table.
        Updates_included_in_SP1(848) = 2345886 ' " " 9 1 "
        Updates_included_in_SP1(849) = 2362765 ' " " 12 1 "
        Updates_included_in_SP1(850) = 2378111 ' " " 14 1 "
        Updates_included_in_SP1(851) = 2387530 ' " " 16 1 "
        Updates_included_in_SP1(852) = 2388210 ' " " 17 1 "
        ' MS16-084
        Updates_included_in_SP1(853) = 2398632 ' " " 18 1 "
        ' MSI0COMP_Aug2016
        Updates_included_in_SP1(854) = 2416471 ' " " 30 1 "
        ' MS16-153 Updates November 2016 to December 2016
        Updates_included_in_SP1(855) = 2419640 ' " " 32 1 "
        Updates_included_in_SP1(856) = 2423089 ' " " 64 1 "
        ' MS17-009
        Updates_included_in_SP1(857) = 2467023
        ' Slot 858 is the last slot of this group. Slots 860 and 861 below are never written.
        Updates_included_in_SP1(858) = 2467659

        ' List of updates that appear in other lists of updates that we don't find in our PackageProd.csv files
        Updates_included_in_SP1(859) = 941158 ' " " 3 1 "
        ' Slot 862 comes after the unwritten slots 860 and 861, and slot 864, between the next two
        ' entries, is also skipped.
        Updates_included_in_SP1(862) = 960715  ' " " 6 1 "
        Updates_included_in_SP1(863) = 962965  ' " " 7  1 "
        Updates_included_in_SP1(865) = 970486 ' " " 9 1 "
        Updates_included_in_SP1(866) = 970691 ' " " 10 1 "
        Updates_included_in_SP1(867) = 970916 ' " " 11 1 "
        Updates_included_in_SP1(868) = 971338 ' " " 12 1 "
        Updates_included_in_SP1(869) = 972551 ' " " 13 1 "
        Updates_included_in_SP1(870) = 973529 ' " " 14 1 "
        Updates_included_in_SP1(871) = 973751 ' " " 17 1 "
        Updates_included_in_SP1(872) = 974031 ' " " 18 1 "
        ' IE Updates
        Updates_included_in_SP1(873) = 974090 ' " " 19 1 "
        Updates_included_in_SP1(874) = 974560 ' " " 20 1 "
        Updates_included_in_SP1(875) = 974672 ' " " 21 1 "
        Updates_included_in_SP1(876) = 975351 ' " " 24 1 "
        Updates_included_in_SP1(877) = 975469 ' " " 25 1 "
        Updates_included_in_SP1(878) = 975500 ' " " 26 1 "
        Updates_included_in_SP1(879) = 975530 ' " " 27 1 "
        Updates_included_in_SP1(880) = 975616 ' " " 28 1 "
        Updates_included_in_SP1(881) = 975619 ' " " 29 1 "
        Updates_included_in_SP1(882) = 975665 ' " " 30 1 "
        Updates_included_in_SP1(883) = 975803 ' " " 32 1 "
        ' Slot 885 is skipped before the next entry at slot 886.
        Updates_included_in_SP1(884) = 976123 ' " " 64 1 "
        Updates_included_in_SP1(886) = 976265
        Updates_included_in_SP1(887) = 976482
        Updates_included_in_SP1(888) = 976527
        Updates_included_in_SP1(889) = 976528
        Updates_included_in_SP1(890) = 977036
        Updates_included_in_SP1(891) = 977132
        Updates_included_in_SP1(892) = 977178
        ' Slot 893 is skipped, between slots 892 and 894.
        Updates_included_in_SP1(894) = 977392
        Updates_included_in_SP1(895) = 977432
        Updates_included_in_SP1(896) = 977453
        ' Some more  " " 1 1 " entries
        Updates_included_in_SP1(897) = 977751 ' " " 1 1 "
        Updates_included_in_SP1(898) = 977832 ' " " 2 1 "
        Updates_included_in_SP1(899) = 977926 ' " " 3 1 "
        Updates_included_in_SP1(900) = 977977 ' " " 4 1 "
        Updates_included_in_SP1(901) = 978454 '" "  2  1 "
        Updates_included_in_SP1(902) = 978520 '" "  3  1 "
        Updates_included_in_SP1(903) = 978795 '" "  4  1 "
        ' MS11-029 changed to 978949
        Updates_included_in_SP1(904) = 978949 '" "  5  1 "
        Updates_included_in_SP1(905) = 979222 '" "  10  1 "
        Updates_included_in_SP1(906) = 979265 '" "  11  1 "
        ' Slot 907 is skipped, between slots 906 and 908.
        Updates_included_in_SP1(908) = 979612 '" "  11  1 "
        Updates_included_in_SP1(909) = 979743 '" "  12  1 "
        Updates_included_in_SP1(910) = 979903 '" "  13  1 "
        Updates_included_in_SP1(911) = 980077 '" "  14  1 "
        Updates_included_in_SP1(912) = 980135 '" "  15  1 "
        Updates_included_in_SP1(913) = 980299 '" "  16  1 "
        Updates_included_in_SP1(914) = 980333 '" "  17  1 "
        Updates_included_in_SP1(915) = 980396 '" "  18  1 "
        Updates_included_in_SP1(916) = 980486 '" "  19  1 "
        Updates_included_in_SP1(917) = 980959 '" "  20  1 "
        Updates_included_in_SP1(918) = 981096 '" "  21  1 "
        Updates_included_in_SP1(919) = 981166 '" "  22  1 "
        Updates_included_in_SP1(920) = 981303 '" "  23  1 "
        Updates_included_in_SP1(921) = 981351 '" "  24  1 "
        ' MSI0COMP_Sep2010.....I have 981379 not 981369 ???
        Updates_included_in_SP1(922) = 981379 '" "  25  1 "
        Updates_included_in_SP1(923) = 981618 '" "  26  1 "
        ' Slot 924 is skipped, between slots 923 and 925.
        Updates_included_in_SP1(925) = 981842 '" "  28  1 "
        Updates_included_in_SP1(926) = 981844 '" "  29  1 "
        Updates_included_in_SP1(927) = 981877 '" "  30  1 "
        Updates_included_in_SP1(928) = 981880 '" "  31  1 "
        Updates_included_in_SP1(929) = 981889 '" "  32  1 "
        Updates_included_in_SP1(930) = 982000 '" "  34  1 "
        Updates_included_in_SP1(931) = 982063 '" "  35  1 "
        Updates_included_in_SP1(932) = 982064 '" "  36  1 "
        Updates_included_in_SP1(933) = 982164
        Updates_included_in_SP1(934) = 982646
        Updates_included_in_SP1(935) = 982860
        Updates_included_in_SP1(936) = 983461
        ' Slots 938 and 940 are never written, which leaves zeros on either side of slot 939.
        Updates_included_in_SP1(937) = 983464
        'MS11-034 / KB 983627, 983629, 983632, 983635
        Updates_included_in_SP1(939) = 983615
        Updates_included_in_SP1(941) = 2032595
        Updates_included_in_SP1(942) = 2123459
        ' MS11-073 Replaced
        Updates_included_in_SP1(943) = 2155024
        Updates_included_in_SP1(944) = 2155311 '" "  1  1 "
        Updates_included_in_SP1(945) = 2166877 '" "  1  1 "
        Updates_included_in_SP1(946) = 2171141 '" "  1  1 "
        ' Slots 947 and 949 are left unwritten on either side of this entry.
        Updates_included_in_SP1(948) = 2263779
        Updates_included_in_SP1(950) = 2272717 : Updates_included_in_SP1(951) = 2275019 : Updates_included_in_SP1(952) = 2276690
        Updates_included_in_SP1(953) = 2286940 : Updates_included_in_SP1(954) = 2300135 : Updates_included_in_SP1(955) = 2300561
        ' missing winreinstall.exe, Winre is now present in SP1 updated machines
        Updates_included_in_SP1(957) = 2308228
        ' Slot 956 is not written, and after slot 958 the next written slot is 962.
        Updates_included_in_SP1(958) = 2316412
        ' extras
        Updates_included_in_SP1(962) = 2410477
        ' Slot 963 is skipped before this entry at slot 964.
        Updates_included_in_SP1(964) = 2422556
        Updates_included_in_SP1(965) = 2437070
        Updates_included_in_SP1(966) = 2444558
        ' Slot 971 is the highest slot written. Slots 967 to 970 and the two slots above it, 972
        ' and 973, stay zero and lie within the count set next.
        Updates_included_in_SP1(971) = 2492705

        ' Sets the working length to 973, so the sort that follows covers slots 1 to 973. The
        ' count must be at least the highest written slot, because any slot above it is left out
        ' of both sorts and the compaction. The array must also reach slot 973, or Array.Sort
        ' throws an ArgumentException. Slot 0 is never inside this range, so its value 1 stays
        ' where it is.
        NumberOfUpdates_included_in_SP1 = 973

        ' For Service Pack updated machines, not for who need to first install SP1 which includes all of these Updates

        ' Search through array, find entries with zeros and re-array

        ' sort the list again
        Array.Sort(Updates_included_in_SP1, 1, NumberOfUpdates_included_in_SP1)

        ' Row cursor for the compaction. It only moves forward, while the count shrinks toward it
        ' from the top.
        Dim Updates_included_in_SP1_Row As Long
        ' Starts at 1, so slot 0 is never examined or overwritten; this matches the sorted range,
        ' which also begins at slot 1.
        Updates_included_in_SP1_Row = 1
        ' The count is re-read on every pass because the inner loop lowers it. Example: if slots 1
        ' to 3 are zero after the first sort, row 1 takes the value from slot 973 and the count
        ' drops to 972. Row 2 then takes slot 972's value and row 3 takes slot 971's, leaving the
        ' count at 970. Those three largest numbers now sit at the front in falling order, which
        ' is why the range is sorted again after the loop.
        While Updates_included_in_SP1_Row <= NumberOfUpdates_included_in_SP1
            ' process non-zero entries
            While (Updates_included_in_SP1(Updates_included_in_SP1_Row) = 0) And (Updates_included_in_SP1_Row <= NumberOfUpdates_included_in_SP1)
                ' correct 0 entries
                Updates_included_in_SP1(Updates_included_in_SP1_Row) = Updates_included_in_SP1(NumberOfUpdates_included_in_SP1)
                ' Clears the slot the value came from, so the slot just past the shrinking range
                ' always holds zero. When the row equals the count and the value there is zero,
                ' the entry is copied onto itself and then cleared. The count then drops below the
                ' row, which ends both loops.
                Updates_included_in_SP1(NumberOfUpdates_included_in_SP1) = 0
                ' Shrinks the range by one for each zero removed, so at the end the count equals
                ' the number of non-zero slots between 1 and 973. The inner test uses And, which
                ' evaluates both sides even after the row passes the count, but the row never
                ' exceeds 973, so that array read stays in bounds. The second sort, over slots 1
                ' to the final count, then puts the moved entries back into ascending order.
                NumberOfUpdates_included_in_SP1 = NumberOfUpdates_included_in_SP1 - 1
            End While
            ' next non zero or select row >  NumberOfUpdates_included_in_SP1
            Updates_included_in_SP1_Row = Updates_included_in_SP1_Row + 1
        End While

        ' sort the list again
        Array.Sort(Updates_included_in_SP1, 1, NumberOfUpdates_included_in_SP1)

    End Sub

#End Region

#End Region

End Module
