Partial Module kody

    ''' <summary>
    ''' Fills slots 1 to 1000 of Form1.poleKoduLL with fixed codes, one assignment per slot. Slot 0
    ''' is never written, so any code that walks this table should start at index 1. Each slot gets
    ''' exactly one literal and the indices run from 1 to 1000 with no gaps or repeats. Calling the
    ''' routine again writes the same values into the same slots, so a second call changes nothing.
    ''' </summary>
    Public Sub PlnimSnLL()
        ' The empty Catch swallows every exception, and the caller gets no signal that filling
        ' stopped early. Slots assigned before the failure keep their new codes; the rest keep
        ' whatever they held before. If poleKoduLL is Nothing, the first assignment throws and no
        ' slot is filled. If its upper bound is below 1000, filling stops at the first index past
        ' the end.
        Try


            ' Every value here is eight uppercase letters beginning with "LL". A new entry that
            ' differs in length, case or prefix would sit beside the others without any check,
            ' because nothing in this routine validates the literals. The blank lines between
            ' groups are only visual; they have no effect on the indices.
            Form1.poleKoduLL(1) = "LLCQCQAD"
            Form1.poleKoduLL(2) = "LLCQDUGK"
            ' The first group holds the codes whose third and fourth letters are CQ, in slots 1 to
            ' 43, which is 43 entries. Slot 44 opens the DU group. Because each line names its
            ' slot with an index literal rather than a running counter, a code's slot depends only
            ' on the number written on its own line. Inserting a code inside this group means
            ' renumbering every later line by hand. If two lines end up with the same index, the
            ' later assignment overwrites the earlier one, and the overwritten code is no longer
            ' stored anywhere in the table.
            Form1.poleKoduLL(3) = "LLCQEQUA"
            Form1.poleKoduLL(4) = "LLCQEQUZ"
            Form1.poleKoduLL(5) = "LLCQEZGG"
            Form1.poleKoduLL(6) = "LLCQEZUK"

            ' Within a group the codes also climb in ascending order. Slots 7 to 9 share LLCQGB
            ' and end in BE, VZ and YQ. A new LLCQGB code that sorts between BE and VZ would
            ' belong between slots 7 and 8. Every index from 8 up to 1000 would then have to move
            ' up by one.
            Form1.poleKoduLL(7) = "LLCQGBBE"
            Form1.poleKoduLL(8) = "LLCQGBVZ"
            Form1.poleKoduLL(9) = "LLCQGBYQ"

            Form1.poleKoduLL(10) = "LLCQGTUE"
            Form1.poleKoduLL(11) = "LLCQGTUQ"

            Form1.poleKoduLL(12) = "LLCQJAGC"
            Form1.poleKoduLL(13) = "LLCQJAGQ"
            Form1.poleKoduLL(14) = "LLCQJAUC"
            Form1.poleKoduLL(15) = "LLCQJAVQ"
            Form1.poleKoduLL(16) = "LLCQJBAK"
            Form1.poleKoduLL(17) = "LLCQJBGQ"

            Form1.poleKoduLL(18) = "LLCQJTBQ"

            Form1.poleKoduLL(19) = "LLCQKOBK"
            Form1.poleKoduLL(20) = "LLCQKOYQ"

            Form1.poleKoduLL(21) = "LLCQLHBA"


            Form1.poleKoduLL(22) = "LLCQNUAX"
            Form1.poleKoduLL(23) = "LLCQNUVK"

            Form1.poleKoduLL(24) = "LLCQONUG"

            Form1.poleKoduLL(25) = "LLCQOXYE"

            Form1.poleKoduLL(26) = "LLCQTIUC"
            Form1.poleKoduLL(27) = "LLCQTLUK"

            Form1.poleKoduLL(28) = "LLCQTVGZ"
            Form1.poleKoduLL(29) = "LLCQTVUK"

            Form1.poleKoduLL(30) = "LLCQUSAA"
            Form1.poleKoduLL(31) = "LLCQUSGK"
            Form1.poleKoduLL(32) = "LLCQUSGZ"

            Form1.poleKoduLL(33) = "LLCQVMBA"
            Form1.poleKoduLL(34) = "LLCQVMZX"

            Form1.poleKoduLL(35) = "LLCQVZVG"

            Form1.poleKoduLL(36) = "LLCQWNVA"
            Form1.poleKoduLL(37) = "LLCQWNVK"

            Form1.poleKoduLL(38) = "LLCQXNUD"

            Form1.poleKoduLL(39) = "LLCQYPGE"
            Form1.poleKoduLL(40) = "LLCQYPUE"

            Form1.poleKoduLL(41) = "LLCQYZAQ"
            Form1.poleKoduLL(42) = "LLCQYZYD"
            Form1.poleKoduLL(43) = "LLCQYZZC"

            ' The DU group runs from slot 44 to slot 85, which is 42 entries. Lengthening the CQ
            ' group above by one code would push every index from 44 onward up by one. The final
            ' code would then need slot 1001, and the array would need an upper bound to match.
            Form1.poleKoduLL(44) = "LLDUCQGX"
            Form1.poleKoduLL(45) = "LLDUCQZG"
            Form1.poleKoduLL(46) = "LLDUCQZK"
            Form1.poleKoduLL(47) = "LLDUDUZG"
            ' Slots 44 to 49 sit in one visual block, although their fifth and sixth letters
            ' change from CQ to DU to EQ to EZ within it. Letters five and six, not the spacing,
            ' decide where a code belongs.
            Form1.poleKoduLL(48) = "LLDUEQZD"
            Form1.poleKoduLL(49) = "LLDUEZVG"

            Form1.poleKoduLL(50) = "LLDUGTUG"
            Form1.poleKoduLL(51) = "LLDUGTUZ"

            Form1.poleKoduLL(52) = "LLDUJAGZ"
            Form1.poleKoduLL(53) = "LLDUJAUX"
            Form1.poleKoduLL(54) = "LLDUJAVZ"
            Form1.poleKoduLL(55) = "LLDUJBGK"
            Form1.poleKoduLL(56) = "LLDUJBVZ"
            Form1.poleKoduLL(57) = "LLDUJBYG"

            Form1.poleKoduLL(58) = "LLDUJTAD"
            Form1.poleKoduLL(59) = "LLDUJTAZ"
            Form1.poleKoduLL(60) = "LLDUJTBK"
            Form1.poleKoduLL(61) = "LLDUJTZX"

            Form1.poleKoduLL(62) = "LLDUKOAG"
            Form1.poleKoduLL(63) = "LLDUKOZG"

            Form1.poleKoduLL(64) = "LLDULHUE"
            Form1.poleKoduLL(65) = "LLDULHYK"

            Form1.poleKoduLL(66) = "LLDUNUGX"

            Form1.poleKoduLL(67) = "LLDUONAG"
            Form1.poleKoduLL(68) = "LLDUONGQ"
            Form1.poleKoduLL(69) = "LLDUONUZ"

            Form1.poleKoduLL(70) = "LLDUOXAG"
            Form1.poleKoduLL(71) = "LLDUOXGE"
            Form1.poleKoduLL(72) = "LLDUOXGQ"
            Form1.poleKoduLL(73) = "LLDUOXUK"
            Form1.poleKoduLL(74) = "LLDUOXZE"

            Form1.poleKoduLL(75) = "LLDUTIUX"
            Form1.poleKoduLL(76) = "LLDUTLVE"

            Form1.poleKoduLL(77) = "LLDUUSZA"
            Form1.poleKoduLL(78) = "LLDUUSZK"

            Form1.poleKoduLL(79) = "LLDUVMAK"
            Form1.poleKoduLL(80) = "LLDUVZGA"

            Form1.poleKoduLL(81) = "LLDUXNUK"
            Form1.poleKoduLL(82) = "LLDUXNZX"

            Form1.poleKoduLL(83) = "LLDUYPZK"

            Form1.poleKoduLL(84) = "LLDUYZUA"
            Form1.poleKoduLL(85) = "LLDUYZVD"

            ' Codes with EQ as their third and fourth letters fill slots 86 to 127, which is 42
            ' entries. As a worked case, take an array declared with an upper bound of 100. Slots
            ' 86 to 100 would be written, and the assignment to slot 101 would raise an
            ' IndexOutOfRangeException. Slots 101 to 1000 would then keep whatever they held
            ' before the call.
            Form1.poleKoduLL(86) = "LLEQDUVK"

            Form1.poleKoduLL(87) = "LLEQEQAK"
            Form1.poleKoduLL(88) = "LLEQEQGQ"

            Form1.poleKoduLL(89) = "LLEQFIAE"

            Form1.poleKoduLL(90) = "LLEQGBUK"
            Form1.poleKoduLL(91) = "LLEQGBZE"

            Form1.poleKoduLL(92) = "LLEQGTAE"

            Form1.poleKoduLL(93) = "LLEQJAUC"

            Form1.poleKoduLL(94) = "LLEQJBUX"
            Form1.poleKoduLL(95) = "LLEQJBZD"

            Form1.poleKoduLL(96) = "LLEQJTBA"
            Form1.poleKoduLL(97) = "LLEQJTZK"

            Form1.poleKoduLL(98) = "LLEQKOUE"

            Form1.poleKoduLL(99) = "LLEQLHGA"
            Form1.poleKoduLL(100) = "LLEQLHGQ"
            Form1.poleKoduLL(101) = "LLEQLHGX"
            Form1.poleKoduLL(102) = "LLEQLHUK"
            Form1.poleKoduLL(103) = "LLEQLHZA"

            Form1.poleKoduLL(104) = "LLEQNUAG"
            Form1.poleKoduLL(105) = "LLEQNUGG"
            Form1.poleKoduLL(106) = "LLEQNUUK"

            Form1.poleKoduLL(107) = "LLEQONAZ"
            Form1.poleKoduLL(108) = "LLEQOXYZ"

            Form1.poleKoduLL(109) = "LLEQTIBK"
            Form1.poleKoduLL(110) = "LLEQTLBE"
            Form1.poleKoduLL(111) = "LLEQTLGX"
            Form1.poleKoduLL(112) = "LLEQTLUX"
            Form1.poleKoduLL(113) = "LLEQTLZZ"
            ' Slots 110 to 115 run from the TL sub-run into the TV sub-run without a blank line.
            ' Within TL the last two letters BE, GX, UX and ZZ climb in order, and TV then starts
            ' again at AK.
            Form1.poleKoduLL(114) = "LLEQTVAK"
            Form1.poleKoduLL(115) = "LLEQTVZE"

            Form1.poleKoduLL(116) = "LLEQUSVE"
            Form1.poleKoduLL(117) = "LLEQUSVK"

            Form1.poleKoduLL(118) = "LLEQVMUX"

            Form1.poleKoduLL(119) = "LLEQVZGX"

            Form1.poleKoduLL(120) = "LLEQWNGQ"
            Form1.poleKoduLL(121) = "LLEQWNZQ"

            Form1.poleKoduLL(122) = "LLEQXNAK"
            Form1.poleKoduLL(123) = "LLEQXNGC"

            Form1.poleKoduLL(124) = "LLEQYPBQ"
            Form1.poleKoduLL(125) = "LLEQYPUG"

            Form1.poleKoduLL(126) = "LLEQYZAC"
            Form1.poleKoduLL(127) = "LLEQYZUC"

            ' The EZ group covers slots 128 to 163, which is 36 entries. Deleting a code's line
            ' does not close the gap: that slot keeps whatever it held before this routine ran.
            ' For a newly allocated String array that value is Nothing. Code reading the table
            ' would then meet a Nothing entry in the middle unless every later index is renumbered
            ' down by one.
            Form1.poleKoduLL(128) = "LLEZDUAG"
            Form1.poleKoduLL(129) = "LLEZDUAK"
            Form1.poleKoduLL(130) = "LLEZDUZQ"

            Form1.poleKoduLL(131) = "LLEZEZGE"
            Form1.poleKoduLL(132) = "LLEZEZUK"
            Form1.poleKoduLL(133) = "LLEZEZZK"

            Form1.poleKoduLL(134) = "LLEZFIYD"

            Form1.poleKoduLL(135) = "LLEZGBBG"


            Form1.poleKoduLL(136) = "LLEZGTYX"

            Form1.poleKoduLL(137) = "LLEZJAVX"


            Form1.poleKoduLL(138) = "LLEZJBAC"

            Form1.poleKoduLL(139) = "LLEZJTGQ"
            Form1.poleKoduLL(140) = "LLEZJTUC"

            Form1.poleKoduLL(141) = "LLEZKOBD"
            Form1.poleKoduLL(142) = "LLEZKOGD"

            Form1.poleKoduLL(143) = "LLEZLHAC"

            Form1.poleKoduLL(144) = "LLEZNUVX"

            Form1.poleKoduLL(145) = "LLEZONBD"
            Form1.poleKoduLL(146) = "LLEZONGQ"
            Form1.poleKoduLL(147) = "LLEZONUD"

            Form1.poleKoduLL(148) = "LLEZOXGX"
            Form1.poleKoduLL(149) = "LLEZOXZE"

            Form1.poleKoduLL(150) = "LLEZTIGE"
            Form1.poleKoduLL(151) = "LLEZTLYG"

            Form1.poleKoduLL(152) = "LLEZUSVD"

            Form1.poleKoduLL(153) = "LLEZVMYK"
            Form1.poleKoduLL(154) = "LLEZVZUX"
            Form1.poleKoduLL(155) = "LLEZVZZA"

            Form1.poleKoduLL(156) = "LLEZWNYK"

            Form1.poleKoduLL(157) = "LLEZXNUK"
            Form1.poleKoduLL(158) = "LLEZXNZD"

            Form1.poleKoduLL(159) = "LLEZYPGG"
            Form1.poleKoduLL(160) = "LLEZYPYC"
            Form1.poleKoduLL(161) = "LLEZYZAQ"
            Form1.poleKoduLL(162) = "LLEZYZUE"
            Form1.poleKoduLL(163) = "LLEZYZUK"

            ' FI codes occupy slots 164 to 197, which is 34 entries. The blank lines mark only
            ' some of the sub-runs set by letters five and six. Slot 168 sits visually with 166
            ' and 167, which share LLFIFI, yet it starts with LLFIGT like slots 169 to 172.
            Form1.poleKoduLL(164) = "LLFIDUUA"
            Form1.poleKoduLL(165) = "LLFIEQGD"

            Form1.poleKoduLL(166) = "LLFIFIBZ"
            Form1.poleKoduLL(167) = "LLFIFIVD"
            Form1.poleKoduLL(168) = "LLFIGTAC"

            Form1.poleKoduLL(169) = "LLFIGTUA"
            Form1.poleKoduLL(170) = "LLFIGTUG"
            Form1.poleKoduLL(171) = "LLFIGTVK"
            Form1.poleKoduLL(172) = "LLFIGTZK"

            Form1.poleKoduLL(173) = "LLFIJBBD"
            Form1.poleKoduLL(174) = "LLFIJBGG"

            Form1.poleKoduLL(175) = "LLFIJTAC"
            Form1.poleKoduLL(176) = "LLFIJTGA"
            Form1.poleKoduLL(177) = "LLFIJTUG"

            Form1.poleKoduLL(178) = "LLFIKOGQ"

            Form1.poleKoduLL(179) = "LLFILHUD"
            Form1.poleKoduLL(180) = "LLFILHUG"
            Form1.poleKoduLL(181) = "LLFILHZQ"

            Form1.poleKoduLL(182) = "LLFINUVK"

            Form1.poleKoduLL(183) = "LLFIONBZ"
            Form1.poleKoduLL(184) = "LLFIONGA"
            Form1.poleKoduLL(185) = "LLFIONGZ"

            Form1.poleKoduLL(186) = "LLFITIAZ"
            Form1.poleKoduLL(187) = "LLFITIYX"

            Form1.poleKoduLL(188) = "LLFITLAD"
            Form1.poleKoduLL(189) = "LLFITLUX"

            Form1.poleKoduLL(190) = "LLFIUSUE"
            Form1.poleKoduLL(191) = "LLFIUSUQ"
            Form1.poleKoduLL(192) = "LLFIVZUD"

            Form1.poleKoduLL(193) = "LLFIWNGE"
            Form1.poleKoduLL(194) = "LLFIXNBA"
            Form1.poleKoduLL(195) = "LLFIXNGX"

            Form1.poleKoduLL(196) = "LLFIYZGQ"
            Form1.poleKoduLL(197) = "LLFIYZVK"

            ' GB codes take slots 198 to 238, which is 41 entries. Inside a group, the fifth and
            ' sixth letters follow the same order as the group letters themselves: CQ, DU, EZ, FI,
            ' GB, GT, JA and so on. So slots 198 and 199, with CQ, come before slots 200 to 202,
            ' with DU.
            Form1.poleKoduLL(198) = "LLGBCQYZ"
            Form1.poleKoduLL(199) = "LLGBCQZX"

            Form1.poleKoduLL(200) = "LLGBDUUZ"
            Form1.poleKoduLL(201) = "LLGBDUYA"
            Form1.poleKoduLL(202) = "LLGBDUZK"

            Form1.poleKoduLL(203) = "LLGBEZGC"

            Form1.poleKoduLL(204) = "LLGBFIBE"

            Form1.poleKoduLL(205) = "LLGBGBGC"
            Form1.poleKoduLL(206) = "LLGBGBYC"
            Form1.poleKoduLL(207) = "LLGBGTYD"

            Form1.poleKoduLL(208) = "LLGBJABA"
            Form1.poleKoduLL(209) = "LLGBJAGK"
            Form1.poleKoduLL(210) = "LLGBJBVC"
            Form1.poleKoduLL(211) = "LLGBJBVD"
            Form1.poleKoduLL(212) = "LLGBJTGK"

            Form1.poleKoduLL(213) = "LLGBKOGC"
            Form1.poleKoduLL(214) = "LLGBKOGK"

            Form1.poleKoduLL(215) = "LLGBLHAG"
            Form1.poleKoduLL(216) = "LLGBLHGZ"
            Form1.poleKoduLL(217) = "LLGBLHUK"
            Form1.poleKoduLL(218) = "LLGBNUBK"
            Form1.poleKoduLL(219) = "LLGBNUVG"
            Form1.poleKoduLL(220) = "LLGBNUZG"

            Form1.poleKoduLL(221) = "LLGBONAC"
            Form1.poleKoduLL(222) = "LLGBONGG"
            Form1.poleKoduLL(223) = "LLGBONUX"
            Form1.poleKoduLL(224) = "LLGBONYX"

            Form1.poleKoduLL(225) = "LLGBTIBK"

            Form1.poleKoduLL(226) = "LLGBTVGG"
            Form1.poleKoduLL(227) = "LLGBTVUK"

            Form1.poleKoduLL(228) = "LLGBVMGD"
            Form1.poleKoduLL(229) = "LLGBVMGK"
            Form1.poleKoduLL(230) = "LLGBVMGX"
            Form1.poleKoduLL(231) = "LLGBVMUA"

            Form1.poleKoduLL(232) = "LLGBWNGD"

            Form1.poleKoduLL(233) = "LLGBXNBD"

            Form1.poleKoduLL(234) = "LLGBYPUK"
            Form1.poleKoduLL(235) = "LLGBYPUZ"
            Form1.poleKoduLL(236) = "LLGBYPZX"

            Form1.poleKoduLL(237) = "LLGBYZYE"
            Form1.poleKoduLL(238) = "LLGBYZZX"

            ' The GT group runs from slot 239 to slot 287, which is 49 entries. It is tied with NU
            ' as the largest group. Nothing here rejects a code that is entered twice, in this
            ' group or anywhere else. The same text would then simply be stored at two indices.
            Form1.poleKoduLL(239) = "LLGTCQAA"

            Form1.poleKoduLL(240) = "LLGTDUGD"
            Form1.poleKoduLL(241) = "LLGTDUYX"

            Form1.poleKoduLL(242) = "LLGTEQGD"

            Form1.poleKoduLL(243) = "LLGTEZAK"
            Form1.poleKoduLL(244) = "LLGTEZUZ"

            Form1.poleKoduLL(245) = "LLGTFIGZ"

            Form1.poleKoduLL(246) = "LLGTGBAD"
            Form1.poleKoduLL(247) = "LLGTGBBC"
            Form1.poleKoduLL(248) = "LLGTGBGG"
            Form1.poleKoduLL(249) = "LLGTGBUG"

            Form1.poleKoduLL(250) = "LLGTGTGK"
            Form1.poleKoduLL(251) = "LLGTGTUE"
            Form1.poleKoduLL(252) = "LLGTGTZZ"

            Form1.poleKoduLL(253) = "LLGTJABG"
            Form1.poleKoduLL(254) = "LLGTJAUC"
            Form1.poleKoduLL(255) = "LLGTJAUG"
            Form1.poleKoduLL(256) = "LLGTJAVG"
            Form1.poleKoduLL(257) = "LLGTJAVX"
            Form1.poleKoduLL(258) = "LLGTJAZA"

            Form1.poleKoduLL(259) = "LLGTJBUE"
            Form1.poleKoduLL(260) = "LLGTJBZZ"

            Form1.poleKoduLL(261) = "LLGTKOUE"
            Form1.poleKoduLL(262) = "LLGTKOYD"

            Form1.poleKoduLL(263) = "LLGTLHVG"

            Form1.poleKoduLL(264) = "LLGTNUGK"
            Form1.poleKoduLL(265) = "LLGTNUUD"

            Form1.poleKoduLL(266) = "LLGTONUD"

            Form1.poleKoduLL(267) = "LLGTOXUA"
            Form1.poleKoduLL(268) = "LLGTOXUK"
            Form1.poleKoduLL(269) = "LLGTOXUZ"

            Form1.poleKoduLL(270) = "LLGTTIUZ"
            Form1.poleKoduLL(271) = "LLGTTIZZ"
            Form1.poleKoduLL(272) = "LLGTTLUD"
            Form1.poleKoduLL(273) = "LLGTTLUK"
            Form1.poleKoduLL(274) = "LLGTTLUX"
            Form1.poleKoduLL(275) = "LLGTTLUZ"
            Form1.poleKoduLL(276) = "LLGTTLZX"

            Form1.poleKoduLL(277) = "LLGTUSAZ"
            Form1.poleKoduLL(278) = "LLGTUSGZ"

            Form1.poleKoduLL(279) = "LLGTVMGC"
            Form1.poleKoduLL(280) = "LLGTVMUX"
            Form1.poleKoduLL(281) = "LLGTVMVK"
            Form1.poleKoduLL(282) = "LLGTVMYD"

            Form1.poleKoduLL(283) = "LLGTVZZC"

            Form1.poleKoduLL(284) = "LLGTXNAX"
            Form1.poleKoduLL(285) = "LLGTXNGK"

            Form1.poleKoduLL(286) = "LLGTYPYK"
            Form1.poleKoduLL(287) = "LLGTYZUA"

            ' JA codes fill slots 288 to 327, which is 40 entries. The three J groups appear as
            ' JA, JB and JT. A group whose two letters sort between JA and JB would go right after
            ' slot 327. It would push the JB group and every later group to higher indices.
            Form1.poleKoduLL(288) = "LLJACQUQ"

            Form1.poleKoduLL(289) = "LLJADUZE"

            Form1.poleKoduLL(290) = "LLJAEQAK"
            Form1.poleKoduLL(291) = "LLJAEQVK"

            Form1.poleKoduLL(292) = "LLJAFIGK"
            Form1.poleKoduLL(293) = "LLJAFIUE"

            ' Slots 294 to 297 form the GB sub-run and slots 298 to 301 the GT sub-run, four codes
            ' each. GB comes before GT here for the same reason the GB group comes before the GT
            ' group.
            Form1.poleKoduLL(294) = "LLJAGBGZ"
            Form1.poleKoduLL(295) = "LLJAGBUA"
            Form1.poleKoduLL(296) = "LLJAGBVE"
            Form1.poleKoduLL(297) = "LLJAGBZA"

            Form1.poleKoduLL(298) = "LLJAGTAQ"
            Form1.poleKoduLL(299) = "LLJAGTGE"
            Form1.poleKoduLL(300) = "LLJAGTGK"
            Form1.poleKoduLL(301) = "LLJAGTZD"

            Form1.poleKoduLL(302) = "LLJAJAYD"
            Form1.poleKoduLL(303) = "LLJAJBGG"
            Form1.poleKoduLL(304) = "LLJAJBUA"
            Form1.poleKoduLL(305) = "LLJAJBUX"
            Form1.poleKoduLL(306) = "LLJAJTVA"

            Form1.poleKoduLL(307) = "LLJAKOBQ"

            Form1.poleKoduLL(308) = "LLJALHGD"

            Form1.poleKoduLL(309) = "LLJANUAK"

            Form1.poleKoduLL(310) = "LLJAOXGD"

            Form1.poleKoduLL(311) = "LLJATIGK"
            Form1.poleKoduLL(312) = "LLJATIGQ"

            Form1.poleKoduLL(313) = "LLJATLYK"


            Form1.poleKoduLL(314) = "LLJATVBK"
            Form1.poleKoduLL(315) = "LLJATVGD"
            Form1.poleKoduLL(316) = "LLJATVGG"
            Form1.poleKoduLL(317) = "LLJATVGK"

            Form1.poleKoduLL(318) = "LLJAUSBX"
            Form1.poleKoduLL(319) = "LLJAUSGD"
            Form1.poleKoduLL(320) = "LLJAUSUQ"
            Form1.poleKoduLL(321) = "LLJAUSVZ"

            Form1.poleKoduLL(322) = "LLJAVMAX"

            Form1.poleKoduLL(323) = "LLJAVZAQ"


            Form1.poleKoduLL(324) = "LLJAWNUZ"

            Form1.poleKoduLL(325) = "LLJAXNZZ"

            Form1.poleKoduLL(326) = "LLJAYPBK"
            Form1.poleKoduLL(327) = "LLJAYPGK"

            ' Slots 328 to 363, which is 36 entries, hold the JB codes. Slots 339 to 342 all share
            ' LLJBLH and differ only in their last two letters, BA, UK, UZ and VE, which are in
            ' ascending order.
            Form1.poleKoduLL(328) = "LLJBCQBG"
            Form1.poleKoduLL(329) = "LLJBCQVC"

            Form1.poleKoduLL(330) = "LLJBDUZG"

            Form1.poleKoduLL(331) = "LLJBEQGC"

            Form1.poleKoduLL(332) = "LLJBGBUG"
            Form1.poleKoduLL(333) = "LLJBGBUK"

            Form1.poleKoduLL(334) = "LLJBGTGE"

            Form1.poleKoduLL(335) = "LLJBJABC"

            Form1.poleKoduLL(336) = "LLJBJTVK"

            Form1.poleKoduLL(337) = "LLJBKOUD"
            Form1.poleKoduLL(338) = "LLJBKOYK"

            Form1.poleKoduLL(339) = "LLJBLHBA"
            Form1.poleKoduLL(340) = "LLJBLHUK"
            Form1.poleKoduLL(341) = "LLJBLHUZ"
            Form1.poleKoduLL(342) = "LLJBLHVE"

            Form1.poleKoduLL(343) = "LLJBNUUQ"
            Form1.poleKoduLL(344) = "LLJBNUZK"

            Form1.poleKoduLL(345) = "LLJBONAG"

            Form1.poleKoduLL(346) = "LLJBOXGZ"

            Form1.poleKoduLL(347) = "LLJBTLUZ"
            Form1.poleKoduLL(348) = "LLJBTVUD"

            Form1.poleKoduLL(349) = "LLJBUSGX"
            Form1.poleKoduLL(350) = "LLJBUSVK"
            Form1.poleKoduLL(351) = "LLJBUSZZ"

            Form1.poleKoduLL(352) = "LLJBVMBX"
            Form1.poleKoduLL(353) = "LLJBVMUG"
            Form1.poleKoduLL(354) = "LLJBVMZG"

            Form1.poleKoduLL(355) = "LLJBVZAA"
            Form1.poleKoduLL(356) = "LLJBVZUZ"

            Form1.poleKoduLL(357) = "LLJBWNAA"

            Form1.poleKoduLL(358) = "LLJBXNAE"
            Form1.poleKoduLL(359) = "LLJBXNZK"

            Form1.poleKoduLL(360) = "LLJBYPUC"
            Form1.poleKoduLL(361) = "LLJBYPUG"
            Form1.poleKoduLL(362) = "LLJBYPUX"

            Form1.poleKoduLL(363) = "LLJBYZUA"

            ' JT codes run from slot 364 to slot 396, which is 33 entries. To find a code's slot
            ' by hand, first find the group by letters three and four, then the sub-run by letters
            ' five and six, then the last two letters in order. For LLJTJBGK this leads to the JB
            ' sub-run at slots 371 to 373, and then to slot 372.
            Form1.poleKoduLL(364) = "LLJTDUUD"

            Form1.poleKoduLL(365) = "LLJTEZAZ"
            Form1.poleKoduLL(366) = "LLJTEZZE"

            Form1.poleKoduLL(367) = "LLJTGBUA"
            Form1.poleKoduLL(368) = "LLJTGBUC"
            Form1.poleKoduLL(369) = "LLJTGBUE"

            Form1.poleKoduLL(370) = "LLJTJAGG"

            Form1.poleKoduLL(371) = "LLJTJBBK"
            Form1.poleKoduLL(372) = "LLJTJBGK"
            Form1.poleKoduLL(373) = "LLJTJBGZ"

            Form1.poleKoduLL(374) = "LLJTJTGC"

            Form1.poleKoduLL(375) = "LLJTKOGD"

            Form1.poleKoduLL(376) = "LLJTLHZZ"

            Form1.poleKoduLL(377) = "LLJTNUBK"
            Form1.poleKoduLL(378) = "LLJTNUUK"

            Form1.poleKoduLL(379) = "LLJTONBE"

            Form1.poleKoduLL(380) = "LLJTOXAQ"
            Form1.poleKoduLL(381) = "LLJTOXVE"

            Form1.poleKoduLL(382) = "LLJTTIUZ"
            Form1.poleKoduLL(383) = "LLJTTVZE"

            Form1.poleKoduLL(384) = "LLJTUSGD"
            Form1.poleKoduLL(385) = "LLJTUSYQ"

            Form1.poleKoduLL(386) = "LLJTVMAK"
            Form1.poleKoduLL(387) = "LLJTVZGK"
            Form1.poleKoduLL(388) = "LLJTVZVD"
            Form1.poleKoduLL(389) = "LLJTVZZX"

            Form1.poleKoduLL(390) = "LLJTWNUE"
            Form1.poleKoduLL(391) = "LLJTWNVA"

            Form1.poleKoduLL(392) = "LLJTXNGE"

            Form1.poleKoduLL(393) = "LLJTYPBC"
            Form1.poleKoduLL(394) = "LLJTYPGC"
            Form1.poleKoduLL(395) = "LLJTYPGX"
            Form1.poleKoduLL(396) = "LLJTYPUG"

            ' The KO group spans slots 397 to 433, which is 37 entries. Slot 397 stands alone
            ' behind a blank line even though slots 398 and 399 share its LLKOCQ start. This is
            ' another place where the spacing does not follow the letter runs.
            Form1.poleKoduLL(397) = "LLKOCQVQ"

            Form1.poleKoduLL(398) = "LLKOCQYC"
            Form1.poleKoduLL(399) = "LLKOCQYQ"

            Form1.poleKoduLL(400) = "LLKODUBD"
            Form1.poleKoduLL(401) = "LLKODUGK"
            Form1.poleKoduLL(402) = "LLKODUGZ"

            Form1.poleKoduLL(403) = "LLKOEZBQ"
            Form1.poleKoduLL(404) = "LLKOEZVE"

            Form1.poleKoduLL(405) = "LLKOGBUD"
            Form1.poleKoduLL(406) = "LLKOGBUX"
            Form1.poleKoduLL(407) = "LLKOGBVZ"

            Form1.poleKoduLL(408) = "LLKOGTVK"

            Form1.poleKoduLL(409) = "LLKOJAAD"
            Form1.poleKoduLL(410) = "LLKOJAGK"

            Form1.poleKoduLL(411) = "LLKOJBBZ"
            Form1.poleKoduLL(412) = "LLKOJBGA"

            Form1.poleKoduLL(413) = "LLKOJTBK"
            Form1.poleKoduLL(414) = "LLKOJTYX"

            Form1.poleKoduLL(415) = "LLKOKOUC"

            Form1.poleKoduLL(416) = "LLKOLHGA"
            Form1.poleKoduLL(417) = "LLKOLHGE"
            Form1.poleKoduLL(418) = "LLKOLHGG"
            Form1.poleKoduLL(419) = "LLKOLHYQ"

            Form1.poleKoduLL(420) = "LLKONUAK"

            Form1.poleKoduLL(421) = "LLKOOXAD"

            Form1.poleKoduLL(422) = "LLKOTIGG"
            Form1.poleKoduLL(423) = "LLKOTIGQ"

            Form1.poleKoduLL(424) = "LLKOTVGK"

            Form1.poleKoduLL(425) = "LLKOUSBE"
            Form1.poleKoduLL(426) = "LLKOUSUQ"
            Form1.poleKoduLL(427) = "LLKOUSVC"

            Form1.poleKoduLL(428) = "LLKOVMVK"

            Form1.poleKoduLL(429) = "LLKOVZUE"
            Form1.poleKoduLL(430) = "LLKOVZYZ"

            Form1.poleKoduLL(431) = "LLKOWNBZ"

            Form1.poleKoduLL(432) = "LLKOXNBC"

            Form1.poleKoduLL(433) = "LLKOYZVX"

            ' LH codes occupy slots 434 to 471, which is 38 entries. Suppose the array's upper
            ' bound fell inside this group, for example at 450. Slots 434 to 450 would get their
            ' codes, and the assignment to slot 451 would throw. The LH group would be left half
            ' filled and every later group untouched, with no sign of this outside the routine.
            Form1.poleKoduLL(434) = "LLLHCQUK"

            Form1.poleKoduLL(435) = "LLLHDUAC"
            Form1.poleKoduLL(436) = "LLLHDUGA"
            Form1.poleKoduLL(437) = "LLLHDUYA"

            Form1.poleKoduLL(438) = "LLLHEQGK"
            Form1.poleKoduLL(439) = "LLLHEQVX"
            Form1.poleKoduLL(440) = "LLLHEZYA"
            Form1.poleKoduLL(441) = "LLLHEZZC"

            Form1.poleKoduLL(442) = "LLLHFIAC"
            Form1.poleKoduLL(443) = "LLLHFIUC"
            Form1.poleKoduLL(444) = "LLLHFIYK"

            Form1.poleKoduLL(445) = "LLLHGBUK"

            Form1.poleKoduLL(446) = "LLLHGTUQ"
            Form1.poleKoduLL(447) = "LLLHGTVC"


            Form1.poleKoduLL(448) = "LLLHJAAC"
            Form1.poleKoduLL(449) = "LLLHJAGG"
            Form1.poleKoduLL(450) = "LLLHJBBZ"
            Form1.poleKoduLL(451) = "LLLHJTUD"

            Form1.poleKoduLL(452) = "LLLHKOGK"
            Form1.poleKoduLL(453) = "LLLHKOUX"

            Form1.poleKoduLL(454) = "LLLHLHBK"

            Form1.poleKoduLL(455) = "LLLHNUBG"
            Form1.poleKoduLL(456) = "LLLHNUZE"

            Form1.poleKoduLL(457) = "LLLHONZA"

            Form1.poleKoduLL(458) = "LLLHOXBK"
            Form1.poleKoduLL(459) = "LLLHOXVQ"

            Form1.poleKoduLL(460) = "LLLHTIBG"
            Form1.poleKoduLL(461) = "LLLHTIGC"

            Form1.poleKoduLL(462) = "LLLHTLGD"

            Form1.poleKoduLL(463) = "LLLHTVBD"
            Form1.poleKoduLL(464) = "LLLHTVGA"


            Form1.poleKoduLL(465) = "LLLHUSAA"
            Form1.poleKoduLL(466) = "LLLHUSGA"


            Form1.poleKoduLL(467) = "LLLHWNBQ"

            Form1.poleKoduLL(468) = "LLLHXNUG"

            Form1.poleKoduLL(469) = "LLLHYPAC"

            Form1.poleKoduLL(470) = "LLLHYPYA"
            Form1.poleKoduLL(471) = "LLLHYZYE"

            ' NU codes take slots 472 to 520, which is 49 entries. Slots 507 to 512 share the
            ' first six letters LLNUWN, the longest such run in this group. Their last two letters
            ' AC, AK, BC, BD, GA and UG show the ascending order inside a sub-run.
            Form1.poleKoduLL(472) = "LLNUCQGK"

            Form1.poleKoduLL(473) = "LLNUDUGA"
            Form1.poleKoduLL(474) = "LLNUDUUD"
            Form1.poleKoduLL(475) = "LLNUDUYC"

            Form1.poleKoduLL(476) = "LLNUEQGC"
            Form1.poleKoduLL(477) = "LLNUEQZK"

            Form1.poleKoduLL(478) = "LLNUEZAK"
            Form1.poleKoduLL(479) = "LLNUEZGA"
            Form1.poleKoduLL(480) = "LLNUEZVD"

            Form1.poleKoduLL(481) = "LLNUFIBK"
            Form1.poleKoduLL(482) = "LLNUFIUX"

            Form1.poleKoduLL(483) = "LLNUGBGC"

            Form1.poleKoduLL(484) = "LLNUGTBC"

            Form1.poleKoduLL(485) = "LLNUJAAZ"
            Form1.poleKoduLL(486) = "LLNUJAGD"
            Form1.poleKoduLL(487) = "LLNUJAUK"
            Form1.poleKoduLL(488) = "LLNUJAVZ"
            Form1.poleKoduLL(489) = "LLNUJBYK"

            Form1.poleKoduLL(490) = "LLNUJTVX"
            Form1.poleKoduLL(491) = "LLNUJTZE"

            Form1.poleKoduLL(492) = "LLNUKOGQ"
            Form1.poleKoduLL(493) = "LLNUKOZX"

            Form1.poleKoduLL(494) = "LLNULHYG"
            Form1.poleKoduLL(495) = "LLNULHYK"

            Form1.poleKoduLL(496) = "LLNUNUBE"

            Form1.poleKoduLL(497) = "LLNUOXUK"

            Form1.poleKoduLL(498) = "LLNUTIAG"
            Form1.poleKoduLL(499) = "LLNUTIYD"
            ' Slot 500 is the halfway point of the table. Codes 1 to 500 run from LLCQ to LLNU, so
            ' the second half begins part way through the NU group rather than at a group
            ' boundary.
            Form1.poleKoduLL(500) = "LLNUTLZX"
            Form1.poleKoduLL(501) = "LLNUTVVD"

            Form1.poleKoduLL(502) = "LLNUUSAQ"
            Form1.poleKoduLL(503) = "LLNUUSGD"
            Form1.poleKoduLL(504) = "LLNUUSUD"

            Form1.poleKoduLL(505) = "LLNUVMBK"
            Form1.poleKoduLL(506) = "LLNUVZZZ"

            Form1.poleKoduLL(507) = "LLNUWNAC"
            Form1.poleKoduLL(508) = "LLNUWNAK"
            Form1.poleKoduLL(509) = "LLNUWNBC"
            Form1.poleKoduLL(510) = "LLNUWNBD"
            Form1.poleKoduLL(511) = "LLNUWNGA"
            Form1.poleKoduLL(512) = "LLNUWNUG"

            Form1.poleKoduLL(513) = "LLNUXNUA"
            Form1.poleKoduLL(514) = "LLNUXNYA"

            Form1.poleKoduLL(515) = "LLNUYPAE"
            Form1.poleKoduLL(516) = "LLNUYPGZ"
            Form1.poleKoduLL(517) = "LLNUYPUG"
            Form1.poleKoduLL(518) = "LLNUYPVK"
            Form1.poleKoduLL(519) = "LLNUYPYK"

            Form1.poleKoduLL(520) = "LLNUYZZQ"


            ' The ON group runs from slot 521 to slot 563, which is 43 entries. After a fill that
            ' stopped early, an element of a freshly created String array that was never reached
            ' is still Nothing. A caller that calls a method on such an entry, for example slot
            ' 600, would get a NullReferenceException rather than a code.
            Form1.poleKoduLL(521) = "LLONCQAA"
            Form1.poleKoduLL(522) = "LLONCQUK"
            Form1.poleKoduLL(523) = "LLONCQUZ"

            Form1.poleKoduLL(524) = "LLONDUAK"
            Form1.poleKoduLL(525) = "LLONDUUD"

            Form1.poleKoduLL(526) = "LLONEQAX"

            Form1.poleKoduLL(527) = "LLONFIGC"
            Form1.poleKoduLL(528) = "LLONFIGQ"
            Form1.poleKoduLL(529) = "LLONFIUQ"
            Form1.poleKoduLL(530) = "LLONFIUX"

            Form1.poleKoduLL(531) = "LLONGBGZ"
            Form1.poleKoduLL(532) = "LLONGBZD"

            Form1.poleKoduLL(533) = "LLONGTGG"

            Form1.poleKoduLL(534) = "LLONJABC"
            Form1.poleKoduLL(535) = "LLONJAZK"

            Form1.poleKoduLL(536) = "LLONJTAD"
            Form1.poleKoduLL(537) = "LLONJTGE"
            Form1.poleKoduLL(538) = "LLONJTGK"
            Form1.poleKoduLL(539) = "LLONJTUG"
            Form1.poleKoduLL(540) = "LLONJTUQ"
            Form1.poleKoduLL(541) = "LLONJTYZ"

            Form1.poleKoduLL(542) = "LLONKOGQ"

            Form1.poleKoduLL(543) = "LLONNUBE"
            Form1.poleKoduLL(544) = "LLONNUVC"

            Form1.poleKoduLL(545) = "LLONOXBK"
            Form1.poleKoduLL(546) = "LLONOXGX"

            Form1.poleKoduLL(547) = "LLONTIAK"
            Form1.poleKoduLL(548) = "LLONTIGA"
            Form1.poleKoduLL(549) = "LLONTIUE"

            Form1.poleKoduLL(550) = "LLONTLVK"

            Form1.poleKoduLL(551) = "LLONTVVX"


            Form1.poleKoduLL(552) = "LLONUSUK"

            Form1.poleKoduLL(553) = "LLONVMGC"
            Form1.poleKoduLL(554) = "LLONVMGQ"

            Form1.poleKoduLL(555) = "LLONVMUG"


            Form1.poleKoduLL(556) = "LLONWNAC"
            Form1.poleKoduLL(557) = "LLONWNBK"
            Form1.poleKoduLL(558) = "LLONWNUZ"

            Form1.poleKoduLL(559) = "LLONXNBX"
            Form1.poleKoduLL(560) = "LLONXNGD"

            Form1.poleKoduLL(561) = "LLONYPAZ"

            Form1.poleKoduLL(562) = "LLONYZAX"
            Form1.poleKoduLL(563) = "LLONYZVC"

            ' OX codes fill slots 564 to 606, which is 43 entries, the same count as ON. Slots 567
            ' to 572 share LLOXEZ and end in GD, UD, UK, UQ, UX and ZQ. The seventh letter sets
            ' the order first, and the eighth letter only breaks ties.
            Form1.poleKoduLL(564) = "LLOXCQUX"

            Form1.poleKoduLL(565) = "LLOXDUYG"

            Form1.poleKoduLL(566) = "LLOXEQBG"

            Form1.poleKoduLL(567) = "LLOXEZGD"
            Form1.poleKoduLL(568) = "LLOXEZUD"
            Form1.poleKoduLL(569) = "LLOXEZUK"
            Form1.poleKoduLL(570) = "LLOXEZUQ"
            Form1.poleKoduLL(571) = "LLOXEZUX"
            Form1.poleKoduLL(572) = "LLOXEZZQ"

            Form1.poleKoduLL(573) = "LLOXFIBZ"
            Form1.poleKoduLL(574) = "LLOXFIZQ"

            Form1.poleKoduLL(575) = "LLOXGBAA"
            Form1.poleKoduLL(576) = "LLOXGBBE"
            Form1.poleKoduLL(577) = "LLOXGBUK"

            Form1.poleKoduLL(578) = "LLOXGTBC"
            Form1.poleKoduLL(579) = "LLOXGTUE"
            Form1.poleKoduLL(580) = "LLOXGTZK"


            Form1.poleKoduLL(581) = "LLOXJAGC"
            Form1.poleKoduLL(582) = "LLOXJAGX"
            Form1.poleKoduLL(583) = "LLOXJAUG"

            Form1.poleKoduLL(584) = "LLOXJBYQ"

            Form1.poleKoduLL(585) = "LLOXJTUD"

            Form1.poleKoduLL(586) = "LLOXKOYZ"

            Form1.poleKoduLL(587) = "LLOXLHUG"

            Form1.poleKoduLL(588) = "LLOXONAA"
            Form1.poleKoduLL(589) = "LLOXONBZ"

            Form1.poleKoduLL(590) = "LLOXOXUD"
            Form1.poleKoduLL(591) = "LLOXOXVA"

            Form1.poleKoduLL(592) = "LLOXTIGA"
            Form1.poleKoduLL(593) = "LLOXTIVQ"

            Form1.poleKoduLL(594) = "LLOXTLBG"
            Form1.poleKoduLL(595) = "LLOXTLUK"
            Form1.poleKoduLL(596) = "LLOXTLYC"
            Form1.poleKoduLL(597) = "LLOXTLZD"


            Form1.poleKoduLL(598) = "LLOXUSAC"
            Form1.poleKoduLL(599) = "LLOXUSGE"
            Form1.poleKoduLL(600) = "LLOXUSGQ"

            Form1.poleKoduLL(601) = "LLOXVMAZ"

            Form1.poleKoduLL(602) = "LLOXWNBQ"

            Form1.poleKoduLL(603) = "LLOXXNAX"

            Form1.poleKoduLL(604) = "LLOXYPAK"
            Form1.poleKoduLL(605) = "LLOXYPGK"

            Form1.poleKoduLL(606) = "LLOXYZBX"

            ' The TI group covers slots 607 to 642, which is 36 entries. Each line writes a fixed
            ' slot, so the order of the lines does not change the final table. Swapping two
            ' assignments leaves the result the same. Changing an index literal moves that code to
            ' another slot and may overwrite a different code.
            Form1.poleKoduLL(607) = "LLTICQBX"
            Form1.poleKoduLL(608) = "LLTICQUQ"

            Form1.poleKoduLL(609) = "LLTIDUGE"
            Form1.poleKoduLL(610) = "LLTIDUVX"
            Form1.poleKoduLL(611) = "LLTIDUZG"


            Form1.poleKoduLL(612) = "LLTIEZAK"
            Form1.poleKoduLL(613) = "LLTIEZBX"
            Form1.poleKoduLL(614) = "LLTIEZUC"
            Form1.poleKoduLL(615) = "LLTIEZYA"
            Form1.poleKoduLL(616) = "LLTIEZYC"

            Form1.poleKoduLL(617) = "LLTIGBUC"
            Form1.poleKoduLL(618) = "LLTIGBYZ"
            Form1.poleKoduLL(619) = "LLTIGTAC"
            Form1.poleKoduLL(620) = "LLTIGTBC"

            Form1.poleKoduLL(621) = "LLTIJBGZ"
            Form1.poleKoduLL(622) = "LLTIJBYK"
            Form1.poleKoduLL(623) = "LLTIJTGA"
            Form1.poleKoduLL(624) = "LLTIJTYE"


            Form1.poleKoduLL(625) = "LLTILHBA"
            Form1.poleKoduLL(626) = "LLTILHBD"


            Form1.poleKoduLL(627) = "LLTINUAC"
            Form1.poleKoduLL(628) = "LLTINUUZ"

            Form1.poleKoduLL(629) = "LLTIONUQ"

            Form1.poleKoduLL(630) = "LLTITIGG"
            Form1.poleKoduLL(631) = "LLTITIGX"
            Form1.poleKoduLL(632) = "LLTITLGA"
            Form1.poleKoduLL(633) = "LLTITLGZ"


            Form1.poleKoduLL(634) = "LLTIUSVD"
            Form1.poleKoduLL(635) = "LLTIUSZZ"


            Form1.poleKoduLL(636) = "LLTIVMVG"
            Form1.poleKoduLL(637) = "LLTIVZUZ"


            Form1.poleKoduLL(638) = "LLTIWNUK"

            Form1.poleKoduLL(639) = "LLTIYPVK"

            Form1.poleKoduLL(640) = "LLTIYZAK"
            Form1.poleKoduLL(641) = "LLTIYZBE"
            Form1.poleKoduLL(642) = "LLTIYZGC"

            ' TL codes take slots 643 to 686, which is 44 entries. Slots 643 to 651 run together
            ' with no blank lines across the CQ, EZ and FI sub-runs and into the GB sub-run.
            ' Spacing cannot be used here to find where a sub-run starts.
            Form1.poleKoduLL(643) = "LLTLCQGZ"
            Form1.poleKoduLL(644) = "LLTLCQUK"
            Form1.poleKoduLL(645) = "LLTLEZUK"
            Form1.poleKoduLL(646) = "LLTLEZZC"
            Form1.poleKoduLL(647) = "LLTLFIBZ"
            Form1.poleKoduLL(648) = "LLTLFIUK"
            Form1.poleKoduLL(649) = "LLTLGBUG"
            Form1.poleKoduLL(650) = "LLTLGBYA"
            Form1.poleKoduLL(651) = "LLTLGBYQ"


            Form1.poleKoduLL(652) = "LLTLJAUX"
            Form1.poleKoduLL(653) = "LLTLJBGA"
            Form1.poleKoduLL(654) = "LLTLJBGK"
            Form1.poleKoduLL(655) = "LLTLJBVK"
            Form1.poleKoduLL(656) = "LLTLJBZK"
            Form1.poleKoduLL(657) = "LLTLJTAE"
            Form1.poleKoduLL(658) = "LLTLJTUE"

            Form1.poleKoduLL(659) = "LLTLKOGX"
            Form1.poleKoduLL(660) = "LLTLKOUC"
            Form1.poleKoduLL(661) = "LLTLKOUG"
            Form1.poleKoduLL(662) = "LLTLKOZZ"

            Form1.poleKoduLL(663) = "LLTLLHAA"
            Form1.poleKoduLL(664) = "LLTLLHGZ"
            Form1.poleKoduLL(665) = "LLTLLHZD"

            Form1.poleKoduLL(666) = "LLTLNUAE"
            ' Entries are grouped by their leading letters, and neighbouring groups follow one
            ' another in letter order. Keeping a new code within its group keeps the listing
            ' readable. Nothing in this routine depends on that order.
            Form1.poleKoduLL(667) = "LLTLNUGQ"
            Form1.poleKoduLL(668) = "LLTLNUUE"
            Form1.poleKoduLL(669) = "LLTLONGC"
            Form1.poleKoduLL(670) = "LLTLOXAA"

            Form1.poleKoduLL(671) = "LLTLTIBZ"
            Form1.poleKoduLL(672) = "LLTLTIUZ"

            Form1.poleKoduLL(673) = "LLTLUSVD"

            Form1.poleKoduLL(674) = "LLTLVMBC"
            Form1.poleKoduLL(675) = "LLTLVMUZ"
            Form1.poleKoduLL(676) = "LLTLVMYD"
            Form1.poleKoduLL(677) = "LLTLVZAK"
            Form1.poleKoduLL(678) = "LLTLVZUE"


            Form1.poleKoduLL(679) = "LLTLWNYG"
            Form1.poleKoduLL(680) = "LLTLWNYZ"

            Form1.poleKoduLL(681) = "LLTLXNUK"
            Form1.poleKoduLL(682) = "LLTLXNUZ"


            Form1.poleKoduLL(683) = "LLTLYPGZ"
            Form1.poleKoduLL(684) = "LLTLYZGE"
            Form1.poleKoduLL(685) = "LLTLYZUG"
            Form1.poleKoduLL(686) = "LLTLYZZD"

            ' The TV group runs from slot 687 to slot 731, which is 45 entries. A code added at
            ' the end of this group would become slot 732. That would move the whole US group and
            ' everything after it up by one, so the last assignment would then need index 1001.
            Form1.poleKoduLL(687) = "LLTVCQGG"
            Form1.poleKoduLL(688) = "LLTVCQGK"
            Form1.poleKoduLL(689) = "LLTVCQUQ"

            Form1.poleKoduLL(690) = "LLTVDUGK"
            Form1.poleKoduLL(691) = "LLTVDUUA"
            Form1.poleKoduLL(692) = "LLTVDUZA"

            Form1.poleKoduLL(693) = "LLTVEQAA"
            Form1.poleKoduLL(694) = "LLTVEQBA"
            Form1.poleKoduLL(695) = "LLTVEQVQ"
            Form1.poleKoduLL(696) = "LLTVEZYA"

            Form1.poleKoduLL(697) = "LLTVFIAK"
            Form1.poleKoduLL(698) = "LLTVFIUQ"

            Form1.poleKoduLL(699) = "LLTVGBAX"
            Form1.poleKoduLL(700) = "LLTVGBGX"
            Form1.poleKoduLL(701) = "LLTVGTVZ"
            Form1.poleKoduLL(702) = "LLTVGTYK"


            Form1.poleKoduLL(703) = "LLTVJAGA"
            Form1.poleKoduLL(704) = "LLTVJAGX"
            Form1.poleKoduLL(705) = "LLTVJBAD"
            Form1.poleKoduLL(706) = "LLTVJTUE"
            Form1.poleKoduLL(707) = "LLTVJTVK"


            Form1.poleKoduLL(708) = "LLTVKOYG"

            Form1.poleKoduLL(709) = "LLTVLHZQ"

            Form1.poleKoduLL(710) = "LLTVNUBA"
            Form1.poleKoduLL(711) = "LLTVONUK"
            Form1.poleKoduLL(712) = "LLTVOXGZ"
            Form1.poleKoduLL(713) = "LLTVOXUK"

            Form1.poleKoduLL(714) = "LLTVTLBA"
            Form1.poleKoduLL(715) = "LLTVTLGD"
            Form1.poleKoduLL(716) = "LLTVTLYK"

            Form1.poleKoduLL(717) = "LLTVTVAQ"
            Form1.poleKoduLL(718) = "LLTVTVGQ"


            Form1.poleKoduLL(719) = "LLTVUSGZ"

            Form1.poleKoduLL(720) = "LLTVVMUD"
            Form1.poleKoduLL(721) = "LLTVVZUX"

            Form1.poleKoduLL(722) = "LLTVWNUA"
            Form1.poleKoduLL(723) = "LLTVWNUC"
            Form1.poleKoduLL(724) = "LLTVWNYZ"

            Form1.poleKoduLL(725) = "LLTVXNUK"


            Form1.poleKoduLL(726) = "LLTVYPGG"
            Form1.poleKoduLL(727) = "LLTVYPVG"
            Form1.poleKoduLL(728) = "LLTVYZGK"
            Form1.poleKoduLL(729) = "LLTVYZUG"
            Form1.poleKoduLL(730) = "LLTVYZVK"
            Form1.poleKoduLL(731) = "LLTVYZYE"


            ' US codes fill slots 732 to 771, which is 40 entries. This group has no DU or EQ
            ' sub-run: it goes from CQ at slot 732 straight to EZ at slot 733. A sub-run exists
            ' only where codes with those letters are present, so a missing letter pair does not
            ' mean a missing slot.
            Form1.poleKoduLL(732) = "LLUSCQGZ"

            Form1.poleKoduLL(733) = "LLUSEZGA"

            Form1.poleKoduLL(734) = "LLUSFIGX"
            Form1.poleKoduLL(735) = "LLUSFIVX"

            Form1.poleKoduLL(736) = "LLUSGBBQ"
            Form1.poleKoduLL(737) = "LLUSGBGE"
            Form1.poleKoduLL(738) = "LLUSGBYK"

            Form1.poleKoduLL(739) = "LLUSGTUD"

            ' Slots 740 to 742 are each the only code in their sub-runs, JA, JB and JT, yet they
            ' share one visual block. Counting blank-line blocks therefore does not give the
            ' number of sub-runs.
            Form1.poleKoduLL(740) = "LLUSJAZK"
            Form1.poleKoduLL(741) = "LLUSJBUK"
            Form1.poleKoduLL(742) = "LLUSJTZD"

            Form1.poleKoduLL(743) = "LLUSLHAE"

            Form1.poleKoduLL(744) = "LLUSNUAE"
            Form1.poleKoduLL(745) = "LLUSNUUD"

            Form1.poleKoduLL(746) = "LLUSOXGA"
            Form1.poleKoduLL(747) = "LLUSOXGK"

            Form1.poleKoduLL(748) = "LLUSTIAZ"
            Form1.poleKoduLL(749) = "LLUSTIUX"
            Form1.poleKoduLL(750) = "LLUSTIVE"
            Form1.poleKoduLL(751) = "LLUSTIZA"
            Form1.poleKoduLL(752) = "LLUSTIZK"

            Form1.poleKoduLL(753) = "LLUSTLBD"
            Form1.poleKoduLL(754) = "LLUSTLGA"
            Form1.poleKoduLL(755) = "LLUSTLVQ"
            Form1.poleKoduLL(756) = "LLUSTLZG"

            Form1.poleKoduLL(757) = "LLUSTVBK"

            Form1.poleKoduLL(758) = "LLUSUSAK"
            Form1.poleKoduLL(759) = "LLUSUSYA"

            Form1.poleKoduLL(760) = "LLUSVMZC"

            Form1.poleKoduLL(761) = "LLUSVZBQ"
            Form1.poleKoduLL(762) = "LLUSVZUK"
            Form1.poleKoduLL(763) = "LLUSVZVC"

            Form1.poleKoduLL(764) = "LLUSWNAG"
            Form1.poleKoduLL(765) = "LLUSWNBE"
            Form1.poleKoduLL(766) = "LLUSWNGK"
            Form1.poleKoduLL(767) = "LLUSWNVQ"

            Form1.poleKoduLL(768) = "LLUSXNVK"


            Form1.poleKoduLL(769) = "LLUSYPAK"
            Form1.poleKoduLL(770) = "LLUSYPBZ"
            Form1.poleKoduLL(771) = "LLUSYPGA"

            ' The VM group spans slots 772 to 817, which is 46 entries, and only GT and NU are
            ' larger. Slots 810 to 813 share LLVMVM, where letters five and six repeat letters
            ' three and four. Such codes sort inside their group by the same rule as any other
            ' sub-run.
            Form1.poleKoduLL(772) = "LLVMCQUE"
            Form1.poleKoduLL(773) = "LLVMCQUX"

            Form1.poleKoduLL(774) = "LLVMDUYA"
            Form1.poleKoduLL(775) = "LLVMDUYX"

            Form1.poleKoduLL(776) = "LLVMEQGK"

            Form1.poleKoduLL(777) = "LLVMEQUA"

            Form1.poleKoduLL(778) = "LLVMEZBQ"
            Form1.poleKoduLL(779) = "LLVMEZGK"

            Form1.poleKoduLL(780) = "LLVMFIGD"
            Form1.poleKoduLL(781) = "LLVMFIUE"

            Form1.poleKoduLL(782) = "LLVMGBGC"
            Form1.poleKoduLL(783) = "LLVMGBGE"

            Form1.poleKoduLL(784) = "LLVMJAGK"
            Form1.poleKoduLL(785) = "LLVMJAUD"
            Form1.poleKoduLL(786) = "LLVMJAYX"

            Form1.poleKoduLL(787) = "LLVMJTBE"
            Form1.poleKoduLL(788) = "LLVMJTGD"

            Form1.poleKoduLL(789) = "LLVMKOAD"
            Form1.poleKoduLL(790) = "LLVMKOAQ"
            Form1.poleKoduLL(791) = "LLVMKOUG"

            Form1.poleKoduLL(792) = "LLVMLHZD"

            Form1.poleKoduLL(793) = "LLVMNUGX"
            Form1.poleKoduLL(794) = "LLVMNUYQ"

            Form1.poleKoduLL(795) = "LLVMONYE"
            Form1.poleKoduLL(796) = "LLVMONZC"

            Form1.poleKoduLL(797) = "LLVMOXGC"
            Form1.poleKoduLL(798) = "LLVMOXYZ"

            Form1.poleKoduLL(799) = "LLVMTIBG"
            Form1.poleKoduLL(800) = "LLVMTIGE"
            Form1.poleKoduLL(801) = "LLVMTIUD"

            Form1.poleKoduLL(802) = "LLVMTLYK"

            Form1.poleKoduLL(803) = "LLVMTVGC"
            Form1.poleKoduLL(804) = "LLVMTVUG"
            Form1.poleKoduLL(805) = "LLVMTVUZ"

            Form1.poleKoduLL(806) = "LLVMUSBC"
            Form1.poleKoduLL(807) = "LLVMUSBG"
            Form1.poleKoduLL(808) = "LLVMUSZC"
            Form1.poleKoduLL(809) = "LLVMUSZK"

            Form1.poleKoduLL(810) = "LLVMVMGX"
            Form1.poleKoduLL(811) = "LLVMVMUQ"
            Form1.poleKoduLL(812) = "LLVMVMZE"
            Form1.poleKoduLL(813) = "LLVMVMZQ"

            Form1.poleKoduLL(814) = "LLVMVZYQ"

            Form1.poleKoduLL(815) = "LLVMXNAE"

            Form1.poleKoduLL(816) = "LLVMYPGC"
            Form1.poleKoduLL(817) = "LLVMYZBG"

            ' VZ codes take slots 818 to 857, which is 40 entries. Slots 821 to 827 run on from
            ' the EQ sub-run into the EZ sub-run without a break. EQ sorts before EZ because Q
            ' comes before Z, the same rule that puts the EQ group ahead of the EZ group.
            Form1.poleKoduLL(818) = "LLVZCQGZ"

            Form1.poleKoduLL(819) = "LLVZDUAD"
            Form1.poleKoduLL(820) = "LLVZDUGG"

            Form1.poleKoduLL(821) = "LLVZEQAK"
            Form1.poleKoduLL(822) = "LLVZEQBE"
            Form1.poleKoduLL(823) = "LLVZEQGG"
            Form1.poleKoduLL(824) = "LLVZEQUK"
            Form1.poleKoduLL(825) = "LLVZEQYE"
            Form1.poleKoduLL(826) = "LLVZEZAZ"
            Form1.poleKoduLL(827) = "LLVZEZYD"

            Form1.poleKoduLL(828) = "LLVZFIBK"

            Form1.poleKoduLL(829) = "LLVZGBBX"
            Form1.poleKoduLL(830) = "LLVZGBUK"
            Form1.poleKoduLL(831) = "LLVZGBVA"

            Form1.poleKoduLL(832) = "LLVZJAGZ"
            Form1.poleKoduLL(833) = "LLVZJAUC"
            Form1.poleKoduLL(834) = "LLVZJAUZ"
            Form1.poleKoduLL(835) = "LLVZJAVD"
            Form1.poleKoduLL(836) = "LLVZJAVX"
            Form1.poleKoduLL(837) = "LLVZJBGC"

            Form1.poleKoduLL(838) = "LLVZJTBK"
            Form1.poleKoduLL(839) = "LLVZJTVX"
            Form1.poleKoduLL(840) = "LLVZJTZZ"

            Form1.poleKoduLL(841) = "LLVZKOUE"

            Form1.poleKoduLL(842) = "LLVZLHUE"

            Form1.poleKoduLL(843) = "LLVZNUVK"

            Form1.poleKoduLL(844) = "LLVZONVK"
            Form1.poleKoduLL(845) = "LLVZONVQ"

            Form1.poleKoduLL(846) = "LLVZOXUC"

            Form1.poleKoduLL(847) = "LLVZTIGA"
            Form1.poleKoduLL(848) = "LLVZTIGG"

            Form1.poleKoduLL(849) = "LLVZTLGE"
            Form1.poleKoduLL(850) = "LLVZTLGZ"

            Form1.poleKoduLL(851) = "LLVZUSGX"
            Form1.poleKoduLL(852) = "LLVZUSYK"

            Form1.poleKoduLL(853) = "LLVZVMUG"
            Form1.poleKoduLL(854) = "LLVZVZGX"
            Form1.poleKoduLL(855) = "LLVZVZZE"


            Form1.poleKoduLL(856) = "LLVZWNGK"

            Form1.poleKoduLL(857) = "LLVZYPUQ"

            ' The WN group covers slots 858 to 892, which is 35 entries. Each string goes into its
            ' slot by plain assignment, with no trimming or change of case on the way in. A
            ' literal typed with a stray space or a lowercase letter would be stored exactly as
            ' typed. A character-by-character comparison against the uppercase eight-letter form
            ' would then not match it.
            Form1.poleKoduLL(858) = "LLWNCQGC"

            Form1.poleKoduLL(859) = "LLWNDUGK"

            Form1.poleKoduLL(860) = "LLWNEQAE"
            Form1.poleKoduLL(861) = "LLWNEQVQ"

            Form1.poleKoduLL(862) = "LLWNEZVD"

            Form1.poleKoduLL(863) = "LLWNFIGQ"

            Form1.poleKoduLL(864) = "LLWNJAVA"
            Form1.poleKoduLL(865) = "LLWNJAVC"

            Form1.poleKoduLL(866) = "LLWNJBBK"

            Form1.poleKoduLL(867) = "LLWNJTGE"
            Form1.poleKoduLL(868) = "LLWNJTUE"
            Form1.poleKoduLL(869) = "LLWNJTUG"

            Form1.poleKoduLL(870) = "LLWNKOBG"
            Form1.poleKoduLL(871) = "LLWNKOUK"
            Form1.poleKoduLL(872) = "LLWNKOYK"
            Form1.poleKoduLL(873) = "LLWNKOZG"

            Form1.poleKoduLL(874) = "LLWNLHUX"
            Form1.poleKoduLL(875) = "LLWNLHYD"
            Form1.poleKoduLL(876) = "LLWNLHZK"

            Form1.poleKoduLL(877) = "LLWNNUUX"
            Form1.poleKoduLL(878) = "LLWNNUYE"

            Form1.poleKoduLL(879) = "LLWNONGK"

            Form1.poleKoduLL(880) = "LLWNOXAQ"
            Form1.poleKoduLL(881) = "LLWNOXGK"
            Form1.poleKoduLL(882) = "LLWNOXUA"
            Form1.poleKoduLL(883) = "LLWNOXZK"


            Form1.poleKoduLL(884) = "LLWNTLUK"

            Form1.poleKoduLL(885) = "LLWNTVVZ"
            Form1.poleKoduLL(886) = "LLWNTVYK"

            Form1.poleKoduLL(887) = "LLWNVZUK"

            Form1.poleKoduLL(888) = "LLWNWNAD"
            Form1.poleKoduLL(889) = "LLWNWNUC"

            Form1.poleKoduLL(890) = "LLWNXNBG"
            Form1.poleKoduLL(891) = "LLWNXNVD"

            Form1.poleKoduLL(892) = "LLWNYPGX"

            ' XN codes occupy slots 893 to 924, which is 32 entries, tied with YP for the smallest
            ' group. No group has a minimum size: a group of one code would be one line and one
            ' slot like any other.
            Form1.poleKoduLL(893) = "LLXNCQAK"
            Form1.poleKoduLL(894) = "LLXNCQGK"
            Form1.poleKoduLL(895) = "LLXNCQZD"

            Form1.poleKoduLL(896) = "LLXNEQAX"
            Form1.poleKoduLL(897) = "LLXNEQVE"
            Form1.poleKoduLL(898) = "LLXNEQZZ"

            Form1.poleKoduLL(899) = "LLXNEZBD"

            Form1.poleKoduLL(900) = "LLXNFIUE"

            Form1.poleKoduLL(901) = "LLXNGBGZ"
            Form1.poleKoduLL(902) = "LLXNGBUG"

            Form1.poleKoduLL(903) = "LLXNJAUX"
            Form1.poleKoduLL(904) = "LLXNJAZG"

            Form1.poleKoduLL(905) = "LLXNJBUK"

            Form1.poleKoduLL(906) = "LLXNJTUC"

            Form1.poleKoduLL(907) = "LLXNNUZD"

            Form1.poleKoduLL(908) = "LLXNOXAE"
            Form1.poleKoduLL(909) = "LLXNOXUE"

            Form1.poleKoduLL(910) = "LLXNTIGC"
            Form1.poleKoduLL(911) = "LLXNTIYX"

            Form1.poleKoduLL(912) = "LLXNTLGK"
            Form1.poleKoduLL(913) = "LLXNTLUK"
            Form1.poleKoduLL(914) = "LLXNTLUX"

            Form1.poleKoduLL(915) = "LLXNTVZX"

            Form1.poleKoduLL(916) = "LLXNVMGZ"

            Form1.poleKoduLL(917) = "LLXNVZAQ"

            Form1.poleKoduLL(918) = "LLXNWNAE"
            Form1.poleKoduLL(919) = "LLXNWNGC"
            Form1.poleKoduLL(920) = "LLXNWNYK"
            Form1.poleKoduLL(921) = "LLXNWNZE"

            Form1.poleKoduLL(922) = "LLXNYPBG"
            Form1.poleKoduLL(923) = "LLXNYPBK"

            Form1.poleKoduLL(924) = "LLXNYZZC"

            ' The YP group spans slots 925 to 956, which is 32 entries. Slots 952 to 954 share
            ' LLYPYP. They sort after the WN sub-run at slots 948 to 951 and before the YZ sub-run
            ' at slots 955 and 956, by the same order used for the group letters.
            Form1.poleKoduLL(925) = "LLYPCQGD"

            Form1.poleKoduLL(926) = "LLYPDUVC"

            Form1.poleKoduLL(927) = "LLYPEZUD"
            Form1.poleKoduLL(928) = "LLYPEZUG"
            Form1.poleKoduLL(929) = "LLYPEZVE"

            Form1.poleKoduLL(930) = "LLYPFIGK"

            Form1.poleKoduLL(931) = "LLYPGTGK"
            Form1.poleKoduLL(932) = "LLYPGTVZ"

            Form1.poleKoduLL(933) = "LLYPJBAQ"
            Form1.poleKoduLL(934) = "LLYPJBYZ"

            Form1.poleKoduLL(935) = "LLYPJTAZ"

            Form1.poleKoduLL(936) = "LLYPKOUA"

            Form1.poleKoduLL(937) = "LLYPLHVX"

            Form1.poleKoduLL(938) = "LLYPNUUQ"
            Form1.poleKoduLL(939) = "LLYPNUVA"


            Form1.poleKoduLL(940) = "LLYPONGG"
            Form1.poleKoduLL(941) = "LLYPONUZ"

            Form1.poleKoduLL(942) = "LLYPTIUA"
            Form1.poleKoduLL(943) = "LLYPTIYZ"
            Form1.poleKoduLL(944) = "LLYPTLYG"

            Form1.poleKoduLL(945) = "LLYPTVGX"
            Form1.poleKoduLL(946) = "LLYPTVYK"

            Form1.poleKoduLL(947) = "LLYPUSGD"

            Form1.poleKoduLL(948) = "LLYPWNAK"
            Form1.poleKoduLL(949) = "LLYPWNBX"
            Form1.poleKoduLL(950) = "LLYPWNGE"
            Form1.poleKoduLL(951) = "LLYPWNZQ"

            Form1.poleKoduLL(952) = "LLYPYPBG"
            Form1.poleKoduLL(953) = "LLYPYPGQ"
            Form1.poleKoduLL(954) = "LLYPYPYX"

            Form1.poleKoduLL(955) = "LLYPYZAA"
            Form1.poleKoduLL(956) = "LLYPYZGK"

            ' The last group, YZ, fills slots 957 to 1000, which is 44 entries. The 25 group
            ' sizes, from 43 for CQ to 44 for YZ, add up to exactly 1000. Changing the size of any
            ' group therefore shifts the index of this final code.
            Form1.poleKoduLL(957) = "LLYZCQUC"
            Form1.poleKoduLL(958) = "LLYZCQUZ"
            Form1.poleKoduLL(959) = "LLYZCQZE"

            Form1.poleKoduLL(960) = "LLYZDUBA"

            Form1.poleKoduLL(961) = "LLYZEQYG"


            Form1.poleKoduLL(962) = "LLYZEZUZ"

            Form1.poleKoduLL(963) = "LLYZFIAG"
            Form1.poleKoduLL(964) = "LLYZFIYK"

            Form1.poleKoduLL(965) = "LLYZGBZK"

            Form1.poleKoduLL(966) = "LLYZGTVQ"


            Form1.poleKoduLL(967) = "LLYZJAUQ"
            Form1.poleKoduLL(968) = "LLYZJAVA"
            Form1.poleKoduLL(969) = "LLYZJAZD"

            Form1.poleKoduLL(970) = "LLYZJBGG"

            Form1.poleKoduLL(971) = "LLYZJTGD"
            Form1.poleKoduLL(972) = "LLYZJTUK"
            Form1.poleKoduLL(973) = "LLYZJTZE"


            Form1.poleKoduLL(974) = "LLYZKOGD"
            Form1.poleKoduLL(975) = "LLYZKOUC"
            Form1.poleKoduLL(976) = "LLYZKOUK"


            Form1.poleKoduLL(977) = "LLYZLHUA"
            Form1.poleKoduLL(978) = "LLYZLHVE"

            Form1.poleKoduLL(979) = "LLYZNUUE"
            Form1.poleKoduLL(980) = "LLYZNUYD"

            Form1.poleKoduLL(981) = "LLYZONGQ"

            Form1.poleKoduLL(982) = "LLYZOXBZ"
            Form1.poleKoduLL(983) = "LLYZOXUE"

            Form1.poleKoduLL(984) = "LLYZTIGK"
            Form1.poleKoduLL(985) = "LLYZTIUK"
            Form1.poleKoduLL(986) = "LLYZTLUQ"
            Form1.poleKoduLL(987) = "LLYZTLZC"
            Form1.poleKoduLL(988) = "LLYZTVGD"

            Form1.poleKoduLL(989) = "LLYZUSBX"
            Form1.poleKoduLL(990) = "LLYZUSUZ"
            Form1.poleKoduLL(991) = "LLYZUSVK"

            Form1.poleKoduLL(992) = "LLYZVMGD"
            Form1.poleKoduLL(993) = "LLYZVMUQ"

            Form1.poleKoduLL(994) = "LLYZVZGE"
            Form1.poleKoduLL(995) = "LLYZVZUK"
            Form1.poleKoduLL(996) = "LLYZVZZA"

            Form1.poleKoduLL(997) = "LLYZWNAX"
            Form1.poleKoduLL(998) = "LLYZWNYZ"

            ' Slot 999 is the second-to-last write. If the array's upper bound were exactly 999,
            ' this line would succeed and only the final assignment would fail. Slot 1000 would
            ' then silently go without its code.
            Form1.poleKoduLL(999) = "LLYZXNUE"

            ' This is the highest index written, so the array must be declared with an upper bound
            ' of at least 1000, meaning 1001 elements counting the unused slot 0. Adding entry
            ' 1001 without enlarging the array would throw here. The empty Catch would hide that,
            ' and the new code would simply never be stored.
            Form1.poleKoduLL(1000) = "LLYZYPGQ"
        Catch
        End Try
    End Sub
End Module
