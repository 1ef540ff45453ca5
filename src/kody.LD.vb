Partial Module kody
    ''' <summary>
    ''' Fills slots 1 through 1000 of Form1.poleKoduLD with fixed eight-character codes. Each slot
    ''' gets exactly one literal, in ascending index order with no gaps. Slot 0 is never written
    ''' here, so it keeps whatever it held before the call. Slots above 1000, if the array has any,
    ''' are also left alone. Calling the routine again writes the same values into the same slots,
    ''' so repeated calls leave the table as a single call would. The routine takes no arguments and
    ''' returns nothing. Its only effect is on the array held by Form1.
    ''' </summary>
    Sub PlnimSnLD()
        ' The whole fill sits in one Try whose Catch is empty. Any exception stops the fill at the
        ' slot where it occurs. Slots written before that point keep their new values and later
        ' slots are not written, and the caller gets no sign that this happened. For example, if
        ' poleKoduLD is declared with an upper bound of 500, slots 1 to 500 are filled. The write
        ' to slot 501 then throws, and slots 501 to 1000 are skipped without notice. If the array
        ' has not been allocated, the very first write throws and nothing is filled. The array
        ' therefore needs an upper bound of at least 1000 before this runs for the full list to
        ' load.
        Try


            ' Form1 here is the Visual Basic default form instance, referenced by type name. The
            ' codes land in that instance's poleKoduLD, not in any other Form1 object created with
            ' New. Indexing starts at 1, so a loop over this table that starts at 0 will meet slot
            ' 0 untouched by this routine.
            Form1.poleKoduLD(1) = "LDCQCQUD"
            Form1.poleKoduLD(2) = "LDCQEQAQ"
            ' Form1 used by type name resolves to a default instance that Visual Basic keeps per
            ' thread. Running this routine on a worker thread therefore fills the table of a
            ' different Form1 object from the one shown on the user interface thread, and the form
            ' on screen keeps its old slots.
            Form1.poleKoduLD(3) = "LDCQEQGK"
            ' Reading Form1 through the default instance creates that instance if none exists, or
            ' if the earlier one was disposed, and that runs the form's constructor. A call made
            ' after the form has been closed therefore writes into a fresh Form1 object, not into
            ' the one that was closed.
            Form1.poleKoduLD(4) = "LDCQFIVK"
            ' Every slot from 1 to 1000 is assigned exactly once, so the order of these lines
            ' changes nothing in the final table when the run completes. Order matters only when a
            ' write throws: the slots listed above the failing line are then the ones that end up
            ' filled, and the rest keep what they held before.
            Form1.poleKoduLD(5) = "LDCQFIZG"


            ' The blank lines between groups of assignments carry no meaning. Every line still
            ' writes its own slot, and the groups can be rejoined or split without effect.
            Form1.poleKoduLD(6) = "LDCQGBBX"
            ' A later ReDim of poleKoduLD without Preserve replaces the array with a new one whose
            ' slots are Nothing, so all these values vanish and this routine has to run again.
            ' ReDim Preserve keeps them, but only for slots at or below the new upper bound, so
            ' shrinking the bound below 1000 drops the top of the table.
            Form1.poleKoduLD(7) = "LDCQGTYK"


            ' The slot numbers are literals, so inserting a code in the middle is not just adding
            ' a line. To put a new code between LDCQGTYK and LDCQJAGE it would have to take slot
            ' 8, and every assignment from here down would move up by one, with the last one going
            ' to slot 1001. Writing it to slot 8 alone would overwrite LDCQJAGE, because the
            ' existing line for slot 8 runs later and wins.
            Form1.poleKoduLD(8) = "LDCQJAGE"
            Form1.poleKoduLD(9) = "LDCQJBUQ"
            Form1.poleKoduLD(10) = "LDCQJBUX"
            Form1.poleKoduLD(11) = "LDCQJTGE"
            Form1.poleKoduLD(12) = "LDCQJTZA"


            ' The values are unique, so a lookup that walks slots 1 to 1000 and stops at the first
            ' equal string finds the only match. The ascending order would also allow a binary
            ' search over slots 1 to 1000, as long as it leaves out slot 0. This routine does not
            ' set slot 0, so nothing makes it sort below LDCQCQUD.
            Form1.poleKoduLD(13) = "LDCQKOVA"
            Form1.poleKoduLD(14) = "LDCQKOZE"


            Form1.poleKoduLD(15) = "LDCQLHGC"
            Form1.poleKoduLD(16) = "LDCQLHGD"


            ' Visual Basic's = on strings follows Option Compare. Under the default Binary
            ' setting, a lowercase input such as ldcqnugz does not equal the value in slot 17.
            ' Under Option Compare Text it does. A comparison against this table follows the
            ' setting of the file that makes it, not a rule kept here.
            Form1.poleKoduLD(17) = "LDCQNUGZ"
            Form1.poleKoduLD(18) = "LDCQNUUK"

            Form1.poleKoduLD(19) = "LDCQONGA"
            Form1.poleKoduLD(20) = "LDCQONYE"
            Form1.poleKoduLD(21) = "LDCQOXGX"

            Form1.poleKoduLD(22) = "LDCQTIAK"
            Form1.poleKoduLD(23) = "LDCQTIGA"
            Form1.poleKoduLD(24) = "LDCQTIGX"
            Form1.poleKoduLD(25) = "LDCQTIUA"
            Form1.poleKoduLD(26) = "LDCQTIVD"
            Form1.poleKoduLD(27) = "LDCQTLZE"
            Form1.poleKoduLD(28) = "LDCQTVUQ"
            Form1.poleKoduLD(29) = "LDCQUSZX"

            Form1.poleKoduLD(30) = "LDCQVMGG"
            Form1.poleKoduLD(31) = "LDCQVMUG"
            Form1.poleKoduLD(32) = "LDCQVMZX"
            Form1.poleKoduLD(33) = "LDCQVZAK"
            Form1.poleKoduLD(34) = "LDCQVZZQ"

            Form1.poleKoduLD(35) = "LDCQWNUC"

            Form1.poleKoduLD(36) = "LDCQYPUK"
            Form1.poleKoduLD(37) = "LDCQYZUC"
            Form1.poleKoduLD(38) = "LDCQYZVK"
            Form1.poleKoduLD(39) = "LDCQYZZQ"

            ' Slots 40 to 78 hold the LDDU run, 39 codes, the same count as the LDCQ run before
            ' it. Across the whole table each code is greater, by plain character order, than the
            ' code in the slot before it. The values therefore run strictly ascending from
            ' LDCQCQUD at slot 1 to LDYZXNGK at slot 1000, and no value appears in two slots. All
            ' characters are capital letters, so an ordinal comparison gives this same order.
            Form1.poleKoduLD(40) = "LDDUDUGE"
            Form1.poleKoduLD(41) = "LDDUDUYQ"

            Form1.poleKoduLD(42) = "LDDUEQGX"
            Form1.poleKoduLD(43) = "LDDUEZVA"

            Form1.poleKoduLD(44) = "LDDUFIGQ"
            Form1.poleKoduLD(45) = "LDDUFIVG"

            Form1.poleKoduLD(46) = "LDDUGBVG"
            Form1.poleKoduLD(47) = "LDDUGBYQ"

            Form1.poleKoduLD(48) = "LDDUGTBG"

            Form1.poleKoduLD(49) = "LDDUJAAK"
            Form1.poleKoduLD(50) = "LDDUJTGA"

            Form1.poleKoduLD(51) = "LDDUKOAE"
            Form1.poleKoduLD(52) = "LDDUKOBX"

            Form1.poleKoduLD(53) = "LDDULHGX"
            Form1.poleKoduLD(54) = "LDDULHYQ"

            Form1.poleKoduLD(55) = "LDDUNUYA"

            Form1.poleKoduLD(56) = "LDDUONUQ"
            Form1.poleKoduLD(57) = "LDDUONYQ"

            Form1.poleKoduLD(58) = "LDDUOXAK"
            Form1.poleKoduLD(59) = "LDDUOXBQ"
            Form1.poleKoduLD(60) = "LDDUOXGG"
            Form1.poleKoduLD(61) = "LDDUOXYZ"

            Form1.poleKoduLD(62) = "LDDUTIGA"
            Form1.poleKoduLD(63) = "LDDUTIGD"
            Form1.poleKoduLD(64) = "LDDUTIYQ"
            Form1.poleKoduLD(65) = "LDDUTVGX"
            Form1.poleKoduLD(66) = "LDDUTVUC"
            Form1.poleKoduLD(67) = "LDDUTVVX"

            Form1.poleKoduLD(68) = "LDDUVMGE"
            Form1.poleKoduLD(69) = "LDDUVMGK"
            Form1.poleKoduLD(70) = "LDDUVMUK"
            Form1.poleKoduLD(71) = "LDDUVMVQ"
            Form1.poleKoduLD(72) = "LDDUVMZX"
            Form1.poleKoduLD(73) = "LDDUVZAA"
            Form1.poleKoduLD(74) = "LDDUVZGE"
            Form1.poleKoduLD(75) = "LDDUVZZQ"

            Form1.poleKoduLD(76) = "LDDUYPYD"
            Form1.poleKoduLD(77) = "LDDUYZUZ"
            Form1.poleKoduLD(78) = "LDDUYZYG"


            ' Slot 79 starts the LDEQ run, which ends at slot 115 with 37 codes. A doubled blank
            ' line comes before this run start, as before several others, but doubled blanks also
            ' appear inside runs, for example before slot 86. Spacing cannot be used to find where
            ' a four-character prefix changes.
            Form1.poleKoduLD(79) = "LDEQCQUK"

            Form1.poleKoduLD(80) = "LDEQDUGK"
            Form1.poleKoduLD(81) = "LDEQDUGQ"
            Form1.poleKoduLD(82) = "LDEQDUUQ"

            Form1.poleKoduLD(83) = "LDEQEQUE"

            Form1.poleKoduLD(84) = "LDEQEZAE"
            Form1.poleKoduLD(85) = "LDEQEZBD"


            Form1.poleKoduLD(86) = "LDEQFIAC"

            Form1.poleKoduLD(87) = "LDEQGBBC"
            Form1.poleKoduLD(88) = "LDEQGBGK"


            Form1.poleKoduLD(89) = "LDEQGTGE"
            Form1.poleKoduLD(90) = "LDEQGTVG"
            Form1.poleKoduLD(91) = "LDEQGTZK"


            Form1.poleKoduLD(92) = "LDEQJAAD"
            Form1.poleKoduLD(93) = "LDEQJAZE"
            Form1.poleKoduLD(94) = "LDEQJBBG"
            Form1.poleKoduLD(95) = "LDEQJBBK"
            Form1.poleKoduLD(96) = "LDEQJBGQ"

            Form1.poleKoduLD(97) = "LDEQJTBK"
            Form1.poleKoduLD(98) = "LDEQJTUZ"
            Form1.poleKoduLD(99) = "LDEQJTVX"


            Form1.poleKoduLD(100) = "LDEQONAZ"
            Form1.poleKoduLD(101) = "LDEQONGX"
            Form1.poleKoduLD(102) = "LDEQONYZ"

            Form1.poleKoduLD(103) = "LDEQOXGD"
            Form1.poleKoduLD(104) = "LDEQOXUD"


            Form1.poleKoduLD(105) = "LDEQTLYK"

            Form1.poleKoduLD(106) = "LDEQUSGK"

            Form1.poleKoduLD(107) = "LDEQVMGZ"
            Form1.poleKoduLD(108) = "LDEQVMUQ"
            Form1.poleKoduLD(109) = "LDEQVMYD"
            Form1.poleKoduLD(110) = "LDEQVMZZ"
            Form1.poleKoduLD(111) = "LDEQVZYQ"

            Form1.poleKoduLD(112) = "LDEQWNBD"
            Form1.poleKoduLD(113) = "LDEQWNYA"

            Form1.poleKoduLD(114) = "LDEQXNGD"

            Form1.poleKoduLD(115) = "LDEQYPUA"

            ' Slots 116 to 159 hold the LDEZ run, 44 codes. Within a run the order is set by
            ' characters five to eight. LDEZCQYD at slot 117 comes before LDEZCQYX at slot 118
            ' because the eighth character, the first one where the two differ, is D in one and X
            ' in the other.
            Form1.poleKoduLD(116) = "LDEZCQGK"
            Form1.poleKoduLD(117) = "LDEZCQYD"
            Form1.poleKoduLD(118) = "LDEZCQYX"

            Form1.poleKoduLD(119) = "LDEZDUAQ"
            Form1.poleKoduLD(120) = "LDEZDUUA"

            Form1.poleKoduLD(121) = "LDEZEQGQ"
            Form1.poleKoduLD(122) = "LDEZEZAK"
            Form1.poleKoduLD(123) = "LDEZEZUX"
            Form1.poleKoduLD(124) = "LDEZEZYZ"

            Form1.poleKoduLD(125) = "LDEZFIZK"

            Form1.poleKoduLD(126) = "LDEZGBBE"
            Form1.poleKoduLD(127) = "LDEZGBGA"
            Form1.poleKoduLD(128) = "LDEZGBGQ"
            Form1.poleKoduLD(129) = "LDEZGBUG"

            Form1.poleKoduLD(130) = "LDEZGTUQ"

            Form1.poleKoduLD(131) = "LDEZJBBQ"
            Form1.poleKoduLD(132) = "LDEZJTGQ"

            Form1.poleKoduLD(133) = "LDEZLHGK"

            Form1.poleKoduLD(134) = "LDEZNUAG"
            Form1.poleKoduLD(135) = "LDEZNUAQ"
            Form1.poleKoduLD(136) = "LDEZNUVA"

            Form1.poleKoduLD(137) = "LDEZONUC"

            Form1.poleKoduLD(138) = "LDEZOXAQ"
            Form1.poleKoduLD(139) = "LDEZOXGX"
            Form1.poleKoduLD(140) = "LDEZOXUX"
            Form1.poleKoduLD(141) = "LDEZOXUZ"

            Form1.poleKoduLD(142) = "LDEZTIZK"
            Form1.poleKoduLD(143) = "LDEZTLAK"
            Form1.poleKoduLD(144) = "LDEZTLYC"
            Form1.poleKoduLD(145) = "LDEZTVGA"
            Form1.poleKoduLD(146) = "LDEZTVGC"

            Form1.poleKoduLD(147) = "LDEZUSUG"

            Form1.poleKoduLD(148) = "LDEZVMAE"
            Form1.poleKoduLD(149) = "LDEZVZAK"
            Form1.poleKoduLD(150) = "LDEZVZYA"

            Form1.poleKoduLD(151) = "LDEZWNGE"
            Form1.poleKoduLD(152) = "LDEZWNGX"
            Form1.poleKoduLD(153) = "LDEZWNYZ"

            Form1.poleKoduLD(154) = "LDEZXNBA"

            Form1.poleKoduLD(155) = "LDEZYPBC"
            Form1.poleKoduLD(156) = "LDEZYPBK"
            Form1.poleKoduLD(157) = "LDEZYZAK"
            Form1.poleKoduLD(158) = "LDEZYZGC"
            Form1.poleKoduLD(159) = "LDEZYZGG"

            ' Slots 160 to 203 hold the LDFI run, 44 codes. If poleKoduLD had an upper bound of
            ' 200, the write to slot 201 would be the first to throw. Slots 160 to 200 would then
            ' hold their LDFI codes, while slots 201 to 203 and everything after them would keep
            ' their old contents.
            Form1.poleKoduLD(160) = "LDFIDUUA"

            Form1.poleKoduLD(161) = "LDFIEQYK"
            Form1.poleKoduLD(162) = "LDFIEZGG"

            Form1.poleKoduLD(163) = "LDFIFIBA"


            Form1.poleKoduLD(164) = "LDFIGBUD"
            Form1.poleKoduLD(165) = "LDFIGTBK"
            Form1.poleKoduLD(166) = "LDFIGTGA"


            Form1.poleKoduLD(167) = "LDFIJAUX"
            Form1.poleKoduLD(168) = "LDFIJAVK"
            Form1.poleKoduLD(169) = "LDFIJAVZ"
            Form1.poleKoduLD(170) = "LDFIJBGK"
            Form1.poleKoduLD(171) = "LDFIJBUK"
            Form1.poleKoduLD(172) = "LDFIJBVE"
            Form1.poleKoduLD(173) = "LDFIJTYA"

            Form1.poleKoduLD(174) = "LDFIKOUC"


            Form1.poleKoduLD(175) = "LDFINUBX"
            Form1.poleKoduLD(176) = "LDFINUGX"
            Form1.poleKoduLD(177) = "LDFINUUD"
            Form1.poleKoduLD(178) = "LDFINUYX"

            Form1.poleKoduLD(179) = "LDFINUZG"

            Form1.poleKoduLD(180) = "LDFIONUQ"
            Form1.poleKoduLD(181) = "LDFIONZX"

            Form1.poleKoduLD(182) = "LDFIOXAC"
            Form1.poleKoduLD(183) = "LDFIOXAK"
            Form1.poleKoduLD(184) = "LDFIOXGC"
            Form1.poleKoduLD(185) = "LDFIOXGG"
            Form1.poleKoduLD(186) = "LDFIOXZK"

            Form1.poleKoduLD(187) = "LDFITIYQ"
            Form1.poleKoduLD(188) = "LDFITLGD"
            Form1.poleKoduLD(189) = "LDFITLGX"
            Form1.poleKoduLD(190) = "LDFITVUE"
            Form1.poleKoduLD(191) = "LDFITVVC"
            Form1.poleKoduLD(192) = "LDFITVYX"

            Form1.poleKoduLD(193) = "LDFIUSBD"
            Form1.poleKoduLD(194) = "LDFIUSYA"

            Form1.poleKoduLD(195) = "LDFIVMGZ"

            Form1.poleKoduLD(196) = "LDFIVZGK"
            Form1.poleKoduLD(197) = "LDFIVZUK"
            Form1.poleKoduLD(198) = "LDFIVZUZ"

            Form1.poleKoduLD(199) = "LDFIWNYK"

            Form1.poleKoduLD(200) = "LDFIXNZK"

            Form1.poleKoduLD(201) = "LDFIYPUG"
            Form1.poleKoduLD(202) = "LDFIYPVE"
            Form1.poleKoduLD(203) = "LDFIYPYC"

            ' The LDGB run covers slots 204 to 251, 48 codes. Slots 204 to 207 stand together
            ' without a blank line even though characters five and six change from CQ to DU to EQ.
            ' The blank-line blocks follow no part of the code text.
            Form1.poleKoduLD(204) = "LDGBCQBZ"
            Form1.poleKoduLD(205) = "LDGBDUZA"
            Form1.poleKoduLD(206) = "LDGBEQBZ"
            Form1.poleKoduLD(207) = "LDGBEQVZ"

            Form1.poleKoduLD(208) = "LDGBEZBX"


            Form1.poleKoduLD(209) = "LDGBFIUG"
            Form1.poleKoduLD(210) = "LDGBFIUX"
            Form1.poleKoduLD(211) = "LDGBFIVQ"


            Form1.poleKoduLD(212) = "LDGBGBGX"
            Form1.poleKoduLD(213) = "LDGBGBUX"
            Form1.poleKoduLD(214) = "LDGBGTBQ"
            Form1.poleKoduLD(215) = "LDGBGTUA"

            Form1.poleKoduLD(216) = "LDGBJAGC"
            Form1.poleKoduLD(217) = "LDGBJBUK"
            Form1.poleKoduLD(218) = "LDGBJBZC"
            Form1.poleKoduLD(219) = "LDGBJBZE"


            Form1.poleKoduLD(220) = "LDGBKOVC"
            Form1.poleKoduLD(221) = "LDGBKOYA"
            Form1.poleKoduLD(222) = "LDGBKOZC"

            Form1.poleKoduLD(223) = "LDGBLHAX"
            Form1.poleKoduLD(224) = "LDGBLHVD"
            Form1.poleKoduLD(225) = "LDGBLHYE"
            Form1.poleKoduLD(226) = "LDGBLHYG"

            Form1.poleKoduLD(227) = "LDGBONAC"
            Form1.poleKoduLD(228) = "LDGBONBK"
            Form1.poleKoduLD(229) = "LDGBONUA"
            Form1.poleKoduLD(230) = "LDGBOXAE"
            Form1.poleKoduLD(231) = "LDGBOXUC"
            Form1.poleKoduLD(232) = "LDGBOXUD"
            Form1.poleKoduLD(233) = "LDGBOXYG"
            Form1.poleKoduLD(234) = "LDGBOXYK"
            Form1.poleKoduLD(235) = "LDGBOXZD"


            Form1.poleKoduLD(236) = "LDGBTIAK"
            Form1.poleKoduLD(237) = "LDGBTIAQ"
            Form1.poleKoduLD(238) = "LDGBTIBA"

            Form1.poleKoduLD(239) = "LDGBTVAG"
            Form1.poleKoduLD(240) = "LDGBTVGG"
            Form1.poleKoduLD(241) = "LDGBTVUZ"

            Form1.poleKoduLD(242) = "LDGBUSUK"
            Form1.poleKoduLD(243) = "LDGBVMAD"
            Form1.poleKoduLD(244) = "LDGBVMGC"

            Form1.poleKoduLD(245) = "LDGBVZGA"
            Form1.poleKoduLD(246) = "LDGBVZGZ"

            Form1.poleKoduLD(247) = "LDGBWNGC"
            Form1.poleKoduLD(248) = "LDGBWNGG"
            Form1.poleKoduLD(249) = "LDGBWNUG"
            Form1.poleKoduLD(250) = "LDGBWNUK"

            Form1.poleKoduLD(251) = "LDGBXNZX"


            ' Slots 252 to 295 hold the LDGT run, 44 codes. In a binary search over slots 1 to
            ' 1000, the first probe is slot (1 + 1000) \ 2 = 500, which holds LDNUFIUQ. Any code
            ' in this run compares lower, so the search moves on to slots 1 to 499.
            Form1.poleKoduLD(252) = "LDGTCQGK"
            Form1.poleKoduLD(253) = "LDGTCQYE"
            Form1.poleKoduLD(254) = "LDGTCQZD"

            Form1.poleKoduLD(255) = "LDGTDUGD"

            Form1.poleKoduLD(256) = "LDGTEZZC"

            Form1.poleKoduLD(257) = "LDGTFIUX"
            Form1.poleKoduLD(258) = "LDGTFIZK"


            Form1.poleKoduLD(259) = "LDGTGBBD"
            ' Tracing a binary search for LDGTGBGG: the probes land on slots 500, 250, 375, 312,
            ' 281, 265, 257, 261, 259 and 260, halving the remaining range each time. For example,
            ' slot 250 holds LDGBWNUK, which is lower, so the range becomes 251 to 499, and slot
            ' 375 holds LDJTCQVZ, which is higher, so it becomes 251 to 374. The search ends at
            ' this slot on the tenth probe, and no search over 1000 sorted values needs more than
            ' ten.
            Form1.poleKoduLD(260) = "LDGTGBGG"
            Form1.poleKoduLD(261) = "LDGTGBUK"
            Form1.poleKoduLD(262) = "LDGTGBZX"
            Form1.poleKoduLD(263) = "LDGTGTYG"

            Form1.poleKoduLD(264) = "LDGTJAAG"
            Form1.poleKoduLD(265) = "LDGTJABC"
            Form1.poleKoduLD(266) = "LDGTJAGZ"
            Form1.poleKoduLD(267) = "LDGTJBGQ"
            Form1.poleKoduLD(268) = "LDGTJBYE"
            Form1.poleKoduLD(269) = "LDGTJTGZ"

            Form1.poleKoduLD(270) = "LDGTLHVQ"
            Form1.poleKoduLD(271) = "LDGTLHYG"
            Form1.poleKoduLD(272) = "LDGTLHYX"

            Form1.poleKoduLD(273) = "LDGTNUUK"
            Form1.poleKoduLD(274) = "LDGTNUVG"
            Form1.poleKoduLD(275) = "LDGTONGQ"
            Form1.poleKoduLD(276) = "LDGTONZQ"

            Form1.poleKoduLD(277) = "LDGTOXVC"
            Form1.poleKoduLD(278) = "LDGTTLUD"
            Form1.poleKoduLD(279) = "LDGTTLUE"
            Form1.poleKoduLD(280) = "LDGTTLUK"
            Form1.poleKoduLD(281) = "LDGTTLVQ"
            Form1.poleKoduLD(282) = "LDGTTLZZ"


            Form1.poleKoduLD(283) = "LDGTTVUX"
            Form1.poleKoduLD(284) = "LDGTTVZQ"
            Form1.poleKoduLD(285) = "LDGTUSZG"
            Form1.poleKoduLD(286) = "LDGTVMGA"
            Form1.poleKoduLD(287) = "LDGTVMGK"
            Form1.poleKoduLD(288) = "LDGTVMVX"
            Form1.poleKoduLD(289) = "LDGTVZAA"
            Form1.poleKoduLD(290) = "LDGTVZAX"
            Form1.poleKoduLD(291) = "LDGTVZBE"
            Form1.poleKoduLD(292) = "LDGTVZUD"
            Form1.poleKoduLD(293) = "LDGTVZVE"
            Form1.poleKoduLD(294) = "LDGTYZAZ"
            Form1.poleKoduLD(295) = "LDGTYZUC"

            ' Slots 296 to 340 hold the LDJA run, 45 codes. The LDJA, LDJB and LDJT runs follow
            ' one another because A, B and T rank that way in the fourth character. Together they
            ' fill slots 296 to 412.
            Form1.poleKoduLD(296) = "LDJACQBK"
            Form1.poleKoduLD(297) = "LDJACQZE"

            Form1.poleKoduLD(298) = "LDJADUVD"

            Form1.poleKoduLD(299) = "LDJAEZBQ"
            Form1.poleKoduLD(300) = "LDJAEZVG"

            Form1.poleKoduLD(301) = "LDJAFIGK"
            Form1.poleKoduLD(302) = "LDJAFIZZ"

            Form1.poleKoduLD(303) = "LDJAGBAQ"
            Form1.poleKoduLD(304) = "LDJAGBAX"
            Form1.poleKoduLD(305) = "LDJAGTUQ"
            Form1.poleKoduLD(306) = "LDJAGTYC"

            Form1.poleKoduLD(307) = "LDJAJAUK"
            Form1.poleKoduLD(308) = "LDJAJBGQ"
            Form1.poleKoduLD(309) = "LDJAJBGZ"
            Form1.poleKoduLD(310) = "LDJAJTAZ"


            Form1.poleKoduLD(311) = "LDJAKOGD"
            Form1.poleKoduLD(312) = "LDJAKOVK"

            Form1.poleKoduLD(313) = "LDJANUAZ"
            Form1.poleKoduLD(314) = "LDJANUYA"
            Form1.poleKoduLD(315) = "LDJAONGD"
            Form1.poleKoduLD(316) = "LDJAONYE"

            Form1.poleKoduLD(317) = "LDJAOXGC"
            Form1.poleKoduLD(318) = "LDJAOXGD"
            Form1.poleKoduLD(319) = "LDJAOXUX"

            Form1.poleKoduLD(320) = "LDJATIUA"
            Form1.poleKoduLD(321) = "LDJATLUG"
            Form1.poleKoduLD(322) = "LDJATLYA"
            Form1.poleKoduLD(323) = "LDJATLZG"
            Form1.poleKoduLD(324) = "LDJATVVA"


            Form1.poleKoduLD(325) = "LDJAUSBQ"
            Form1.poleKoduLD(326) = "LDJAUSVG"

            Form1.poleKoduLD(327) = "LDJAVMVG"
            Form1.poleKoduLD(328) = "LDJAVZGE"
            Form1.poleKoduLD(329) = "LDJAVZUK"


            Form1.poleKoduLD(330) = "LDJAWNUE"
            Form1.poleKoduLD(331) = "LDJAWNUX"

            Form1.poleKoduLD(332) = "LDJAXNBZ"
            Form1.poleKoduLD(333) = "LDJAXNGC"
            Form1.poleKoduLD(334) = "LDJAXNGE"
            Form1.poleKoduLD(335) = "LDJAXNZK"

            Form1.poleKoduLD(336) = "LDJAYPBA"
            Form1.poleKoduLD(337) = "LDJAYPGD"
            Form1.poleKoduLD(338) = "LDJAYPZC"
            Form1.poleKoduLD(339) = "LDJAYPZE"
            Form1.poleKoduLD(340) = "LDJAYZVK"


            ' Slots 341 to 373 hold the LDJB run, 33 codes, shorter than most runs. Characters
            ' five and six here start at DU and not CQ, so the first code of a run does not always
            ' have the lowest pair seen elsewhere in the table.
            Form1.poleKoduLD(341) = "LDJBDUBZ"
            Form1.poleKoduLD(342) = "LDJBEQGG"
            Form1.poleKoduLD(343) = "LDJBEQUZ"
            Form1.poleKoduLD(344) = "LDJBEZGQ"

            Form1.poleKoduLD(345) = "LDJBGBGE"
            Form1.poleKoduLD(346) = "LDJBGBGG"
            Form1.poleKoduLD(347) = "LDJBGBGX"
            Form1.poleKoduLD(348) = "LDJBGBUE"

            Form1.poleKoduLD(349) = "LDJBJAUD"
            Form1.poleKoduLD(350) = "LDJBJAYX"
            Form1.poleKoduLD(351) = "LDJBJBYZ"

            Form1.poleKoduLD(352) = "LDJBKOBG"
            Form1.poleKoduLD(353) = "LDJBKOUK"
            Form1.poleKoduLD(354) = "LDJBKOUX"
            Form1.poleKoduLD(355) = "LDJBKOYZ"

            Form1.poleKoduLD(356) = "LDJBLHBE"

            Form1.poleKoduLD(357) = "LDJBONUQ"
            Form1.poleKoduLD(358) = "LDJBOXAX"
            Form1.poleKoduLD(359) = "LDJBOXGZ"
            Form1.poleKoduLD(360) = "LDJBOXZA"

            Form1.poleKoduLD(361) = "LDJBTIZZ"
            Form1.poleKoduLD(362) = "LDJBTVAX"
            Form1.poleKoduLD(363) = "LDJBTVUK"
            Form1.poleKoduLD(364) = "LDJBTVYG"

            Form1.poleKoduLD(365) = "LDJBVMBD"
            Form1.poleKoduLD(366) = "LDJBVMGK"


            Form1.poleKoduLD(367) = "LDJBVZYD"
            Form1.poleKoduLD(368) = "LDJBVZZZ"

            Form1.poleKoduLD(369) = "LDJBWNGQ"

            Form1.poleKoduLD(370) = "LDJBXNGD"

            Form1.poleKoduLD(371) = "LDJBYPAZ"
            Form1.poleKoduLD(372) = "LDJBYZBK"
            Form1.poleKoduLD(373) = "LDJBYZYZ"


            ' Slots 374 to 412 hold the LDJT run, 39 codes. Slot 375 here, LDJTCQVZ, is the third
            ' probe in the LDGTGBGG trace above. Moving any code above this point would shift
            ' which value a given probe slot holds, though not whether a search can find it.
            Form1.poleKoduLD(374) = "LDJTCQUA"
            Form1.poleKoduLD(375) = "LDJTCQVZ"

            Form1.poleKoduLD(376) = "LDJTEZAD"
            Form1.poleKoduLD(377) = "LDJTEZGG"
            Form1.poleKoduLD(378) = "LDJTEZGQ"
            Form1.poleKoduLD(379) = "LDJTEZZX"

            Form1.poleKoduLD(380) = "LDJTFIAG"
            Form1.poleKoduLD(381) = "LDJTFIBG"
            Form1.poleKoduLD(382) = "LDJTFIGZ"
            Form1.poleKoduLD(383) = "LDJTFIUD"
            Form1.poleKoduLD(384) = "LDJTFIUX"

            Form1.poleKoduLD(385) = "LDJTGBUA"

            Form1.poleKoduLD(386) = "LDJTGTBK"
            Form1.poleKoduLD(387) = "LDJTGTGE"
            Form1.poleKoduLD(388) = "LDJTGTVE"

            Form1.poleKoduLD(389) = "LDJTJAYG"
            Form1.poleKoduLD(390) = "LDJTJAZE"

            Form1.poleKoduLD(391) = "LDJTJBZX"

            Form1.poleKoduLD(392) = "LDJTJTBZ"
            Form1.poleKoduLD(393) = "LDJTJTGZ"
            Form1.poleKoduLD(394) = "LDJTJTYZ"

            Form1.poleKoduLD(395) = "LDJTKOGK"
            Form1.poleKoduLD(396) = "LDJTKOGZ"

            Form1.poleKoduLD(397) = "LDJTONVQ"
            Form1.poleKoduLD(398) = "LDJTONVZ"

            Form1.poleKoduLD(399) = "LDJTOXUC"
            Form1.poleKoduLD(400) = "LDJTOXVZ"
            Form1.poleKoduLD(401) = "LDJTOXZA"

            Form1.poleKoduLD(402) = "LDJTTIGD"
            Form1.poleKoduLD(403) = "LDJTTLBC"
            Form1.poleKoduLD(404) = "LDJTTLZK"
            Form1.poleKoduLD(405) = "LDJTTVAQ"
            Form1.poleKoduLD(406) = "LDJTTVBZ"

            Form1.poleKoduLD(407) = "LDJTVZUC"

            Form1.poleKoduLD(408) = "LDJTXNGC"
            Form1.poleKoduLD(409) = "LDJTXNUA"

            Form1.poleKoduLD(410) = "LDJTYPGK"
            Form1.poleKoduLD(411) = "LDJTYZGG"
            Form1.poleKoduLD(412) = "LDJTYZZA"


            ' Slots 413 to 450 hold the LDKO run, 38 codes. A write past the array's upper bound
            ' raises IndexOutOfRangeException, and a write into an array that is still Nothing
            ' raises NullReferenceException. Both derive from Exception, so the single Catch below
            ' takes either one, and the stop happens the same way in both cases.
            Form1.poleKoduLD(413) = "LDKOCQVC"

            Form1.poleKoduLD(414) = "LDKODUBC"
            Form1.poleKoduLD(415) = "LDKODUGA"
            Form1.poleKoduLD(416) = "LDKODUUC"
            Form1.poleKoduLD(417) = "LDKOEQBZ"

            Form1.poleKoduLD(418) = "LDKOEQGK"
            Form1.poleKoduLD(419) = "LDKOEQYK"
            Form1.poleKoduLD(420) = "LDKOEZAA"
            Form1.poleKoduLD(421) = "LDKOEZUE"

            Form1.poleKoduLD(422) = "LDKOFIGG"

            Form1.poleKoduLD(423) = "LDKOGBAG"
            Form1.poleKoduLD(424) = "LDKOGBUE"
            Form1.poleKoduLD(425) = "LDKOGTUQ"

            Form1.poleKoduLD(426) = "LDKOJAUZ"

            Form1.poleKoduLD(427) = "LDKOJBAD"
            Form1.poleKoduLD(428) = "LDKOJBGA"
            Form1.poleKoduLD(429) = "LDKOJBUA"

            Form1.poleKoduLD(430) = "LDKOJTYE"

            Form1.poleKoduLD(431) = "LDKOKOBK"
            Form1.poleKoduLD(432) = "LDKOKOYK"

            Form1.poleKoduLD(433) = "LDKONUBD"

            Form1.poleKoduLD(434) = "LDKOOXUE"
            Form1.poleKoduLD(435) = "LDKOOXVK"

            Form1.poleKoduLD(436) = "LDKOTIGC"
            Form1.poleKoduLD(437) = "LDKOTIUA"
            Form1.poleKoduLD(438) = "LDKOTIYX"

            Form1.poleKoduLD(439) = "LDKOTLAQ"
            Form1.poleKoduLD(440) = "LDKOTLGK"
            Form1.poleKoduLD(441) = "LDKOTLUK"

            Form1.poleKoduLD(442) = "LDKOTVBE"
            Form1.poleKoduLD(443) = "LDKOTVGX"

            Form1.poleKoduLD(444) = "LDKOUSBK"
            Form1.poleKoduLD(445) = "LDKOUSBQ"
            Form1.poleKoduLD(446) = "LDKOUSYA"

            Form1.poleKoduLD(447) = "LDKOVMVK"

            Form1.poleKoduLD(448) = "LDKOWNAK"
            Form1.poleKoduLD(449) = "LDKOWNGD"

            Form1.poleKoduLD(450) = "LDKOXNUD"


            ' Slots 451 to 495 hold the LDLH run, 45 codes. The slot where a short array stops the
            ' fill is always its upper bound plus one. An array declared with bound 460 would end
            ' with LDLHFIAQ in its last slot, and the write of LDLHFIGQ to slot 461 would throw.
            Form1.poleKoduLD(451) = "LDLHCQGZ"
            Form1.poleKoduLD(452) = "LDLHCQVC"
            Form1.poleKoduLD(453) = "LDLHCQZC"

            Form1.poleKoduLD(454) = "LDLHDUUK"
            Form1.poleKoduLD(455) = "LDLHDUVD"
            Form1.poleKoduLD(456) = "LDLHDUYG"

            Form1.poleKoduLD(457) = "LDLHEQBG"
            Form1.poleKoduLD(458) = "LDLHEQGE"

            Form1.poleKoduLD(459) = "LDLHEZZK"

            Form1.poleKoduLD(460) = "LDLHFIAQ"
            Form1.poleKoduLD(461) = "LDLHFIGQ"
            Form1.poleKoduLD(462) = "LDLHFIUD"

            Form1.poleKoduLD(463) = "LDLHGBBK"
            Form1.poleKoduLD(464) = "LDLHGBBX"
            Form1.poleKoduLD(465) = "LDLHGBVA"

            Form1.poleKoduLD(466) = "LDLHJABA"
            Form1.poleKoduLD(467) = "LDLHJAGD"
            Form1.poleKoduLD(468) = "LDLHJAGK"
            Form1.poleKoduLD(469) = "LDLHJAUZ"
            Form1.poleKoduLD(470) = "LDLHJBUC"
            Form1.poleKoduLD(471) = "LDLHJBUD"
            Form1.poleKoduLD(472) = "LDLHJBVK"
            Form1.poleKoduLD(473) = "LDLHJBZA"

            Form1.poleKoduLD(474) = "LDLHJTBK"
            Form1.poleKoduLD(475) = "LDLHJTZX"

            Form1.poleKoduLD(476) = "LDLHKOGD"

            Form1.poleKoduLD(477) = "LDLHNUAC"
            Form1.poleKoduLD(478) = "LDLHNUGK"
            Form1.poleKoduLD(479) = "LDLHNUUX"

            Form1.poleKoduLD(480) = "LDLHONBD"
            Form1.poleKoduLD(481) = "LDLHONUK"
            Form1.poleKoduLD(482) = "LDLHONYE"

            Form1.poleKoduLD(483) = "LDLHTIAD"
            Form1.poleKoduLD(484) = "LDLHTVZG"

            Form1.poleKoduLD(485) = "LDLHUSAE"
            Form1.poleKoduLD(486) = "LDLHUSVD"
            Form1.poleKoduLD(487) = "LDLHUSZD"

            Form1.poleKoduLD(488) = "LDLHVZAZ"

            Form1.poleKoduLD(489) = "LDLHWNYZ"
            Form1.poleKoduLD(490) = "LDLHXNYK"

            Form1.poleKoduLD(491) = "LDLHYPGK"
            Form1.poleKoduLD(492) = "LDLHYPGX"
            Form1.poleKoduLD(493) = "LDLHYPUK"
            Form1.poleKoduLD(494) = "LDLHYPYK"
            Form1.poleKoduLD(495) = "LDLHYPZK"


            ' Slots 496 to 541 hold the LDNU run, 46 codes. Slot 500 in this run, LDNUFIUQ, is the
            ' midpoint any binary search over slots 1 to 1000 probes first. Adding or removing a
            ' code anywhere below slot 500 changes which value sits there.
            Form1.poleKoduLD(496) = "LDNUCQVK"
            Form1.poleKoduLD(497) = "LDNUDUBZ"

            Form1.poleKoduLD(498) = "LDNUEZZK"
            Form1.poleKoduLD(499) = "LDNUEZZX"

            Form1.poleKoduLD(500) = "LDNUFIUQ"
            Form1.poleKoduLD(501) = "LDNUFIZK"

            Form1.poleKoduLD(502) = "LDNUGBGQ"
            Form1.poleKoduLD(503) = "LDNUGBUZ"

            Form1.poleKoduLD(504) = "LDNUJBUG"
            Form1.poleKoduLD(505) = "LDNUJTAZ"
            Form1.poleKoduLD(506) = "LDNUJTGK"
            Form1.poleKoduLD(507) = "LDNUJTUK"

            Form1.poleKoduLD(508) = "LDNUKOGE"
            Form1.poleKoduLD(509) = "LDNUKOUC"
            Form1.poleKoduLD(510) = "LDNUKOYQ"

            Form1.poleKoduLD(511) = "LDNULHUZ"

            Form1.poleKoduLD(512) = "LDNUONGC"
            Form1.poleKoduLD(513) = "LDNUONGK"
            Form1.poleKoduLD(514) = "LDNUONVX"

            Form1.poleKoduLD(515) = "LDNUOXGX"

            Form1.poleKoduLD(516) = "LDNUTIGE"
            Form1.poleKoduLD(517) = "LDNUTIUC"
            Form1.poleKoduLD(518) = "LDNUTIVD"

            Form1.poleKoduLD(519) = "LDNUTLAD"
            Form1.poleKoduLD(520) = "LDNUTLAG"
            Form1.poleKoduLD(521) = "LDNUTLGX"

            Form1.poleKoduLD(522) = "LDNUTVGC"

            Form1.poleKoduLD(523) = "LDNUUSBE"
            Form1.poleKoduLD(524) = "LDNUUSUA"

            Form1.poleKoduLD(525) = "LDNUVMBE"
            Form1.poleKoduLD(526) = "LDNUVMGA"
            Form1.poleKoduLD(527) = "LDNUVMUE"
            Form1.poleKoduLD(528) = "LDNUVMZA"

            Form1.poleKoduLD(529) = "LDNUVZVQ"
            Form1.poleKoduLD(530) = "LDNUVZYC"

            Form1.poleKoduLD(531) = "LDNUWNUC"
            Form1.poleKoduLD(532) = "LDNUWNVC"

            Form1.poleKoduLD(533) = "LDNUXNAE"
            Form1.poleKoduLD(534) = "LDNUXNUE"
            Form1.poleKoduLD(535) = "LDNUXNUQ"
            Form1.poleKoduLD(536) = "LDNUXNUZ"

            Form1.poleKoduLD(537) = "LDNUYPGZ"
            Form1.poleKoduLD(538) = "LDNUYPYC"
            Form1.poleKoduLD(539) = "LDNUYZBK"
            Form1.poleKoduLD(540) = "LDNUYZUC"
            Form1.poleKoduLD(541) = "LDNUYZUE"


            ' Slots 542 to 574 hold the LDON run, 33 codes, the same count as the LDJB run. The ON
            ' run sorts between NU and OX because the third character N comes before O, and then N
            ' before X decides the fourth position.
            Form1.poleKoduLD(542) = "LDONCQUQ"

            Form1.poleKoduLD(543) = "LDONDUUC"
            Form1.poleKoduLD(544) = "LDONDUVZ"

            Form1.poleKoduLD(545) = "LDONFIGC"

            Form1.poleKoduLD(546) = "LDONGBUD"

            Form1.poleKoduLD(547) = "LDONJAUE"
            Form1.poleKoduLD(548) = "LDONJAZK"
            Form1.poleKoduLD(549) = "LDONJBAA"
            Form1.poleKoduLD(550) = "LDONJBUZ"
            Form1.poleKoduLD(551) = "LDONJTGG"
            Form1.poleKoduLD(552) = "LDONJTZK"

            Form1.poleKoduLD(553) = "LDONKOGQ"
            Form1.poleKoduLD(554) = "LDONKOVZ"

            Form1.poleKoduLD(555) = "LDONNUGK"

            Form1.poleKoduLD(556) = "LDONONGX"
            Form1.poleKoduLD(557) = "LDONOXUD"

            Form1.poleKoduLD(558) = "LDONTIUE"
            Form1.poleKoduLD(559) = "LDONTIZQ"
            Form1.poleKoduLD(560) = "LDONTLAK"
            Form1.poleKoduLD(561) = "LDONTLUD"
            Form1.poleKoduLD(562) = "LDONTVVA"
            Form1.poleKoduLD(563) = "LDONTVYZ"

            Form1.poleKoduLD(564) = "LDONUSGD"
            Form1.poleKoduLD(565) = "LDONVMBX"
            Form1.poleKoduLD(566) = "LDONVMHG"

            Form1.poleKoduLD(567) = "LDONWNAK"
            Form1.poleKoduLD(568) = "LDONWNYX"

            Form1.poleKoduLD(569) = "LDONYPBE"
            Form1.poleKoduLD(570) = "LDONYPVD"
            Form1.poleKoduLD(571) = "LDONYPZQ"
            Form1.poleKoduLD(572) = "LDONYZGC"
            Form1.poleKoduLD(573) = "LDONYZUK"
            Form1.poleKoduLD(574) = "LDONYZUX"

            ' Slots 575 to 606 hold the LDOX run, 32 codes. Adding one code to this run in sorted
            ' position would push every later slot up by one, so the table would end at 1001. An
            ' array that was sized exactly to 1000 would then lose its final code without notice.
            Form1.poleKoduLD(575) = "LDOXCQZD"
            Form1.poleKoduLD(576) = "LDOXDUBE"

            Form1.poleKoduLD(577) = "LDOXEQBK"
            Form1.poleKoduLD(578) = "LDOXEQZQ"

            Form1.poleKoduLD(579) = "LDOXEZUX"

            Form1.poleKoduLD(580) = "LDOXFIUQ"

            Form1.poleKoduLD(581) = "LDOXGBGX"
            Form1.poleKoduLD(582) = "LDOXGBUD"
            Form1.poleKoduLD(583) = "LDOXGBVK"
            Form1.poleKoduLD(584) = "LDOXGBZE"

            Form1.poleKoduLD(585) = "LDOXGTGK"
            Form1.poleKoduLD(586) = "LDOXGTZE"

            Form1.poleKoduLD(587) = "LDOXJBBK"
            Form1.poleKoduLD(588) = "LDOXJBYC"
            Form1.poleKoduLD(589) = "LDOXJBYK"

            Form1.poleKoduLD(590) = "LDOXJTAC"


            Form1.poleKoduLD(591) = "LDOXKOBK"
            Form1.poleKoduLD(592) = "LDOXKOUQ"

            Form1.poleKoduLD(593) = "LDOXLHUA"

            Form1.poleKoduLD(594) = "LDOXNUGA"
            Form1.poleKoduLD(595) = "LDOXNUUK"
            Form1.poleKoduLD(596) = "LDOXNUUQ"
            Form1.poleKoduLD(597) = "LDOXNUVK"

            Form1.poleKoduLD(598) = "LDOXTLAD"

            Form1.poleKoduLD(599) = "LDOXTVAX"
            Form1.poleKoduLD(600) = "LDOXTVUK"
            Form1.poleKoduLD(601) = "LDOXTVYK"
            Form1.poleKoduLD(602) = "LDOXTVZK"

            Form1.poleKoduLD(603) = "LDOXWNGZ"
            Form1.poleKoduLD(604) = "LDOXWNYK"

            Form1.poleKoduLD(605) = "LDOXXNVQ"

            Form1.poleKoduLD(606) = "LDOXYZUK"

            ' Slots 607 to 645 hold the LDTI run, 39 codes. The three T runs, LDTI, LDTL and LDTV,
            ' take slots 607 to 723, 117 codes in all. They sort by their fourth characters I, L
            ' and V.
            Form1.poleKoduLD(607) = "LDTICQBG"
            Form1.poleKoduLD(608) = "LDTICQGG"

            Form1.poleKoduLD(609) = "LDTIDUVK"
            Form1.poleKoduLD(610) = "LDTIDUYK"

            Form1.poleKoduLD(611) = "LDTIEZGX"
            Form1.poleKoduLD(612) = "LDTIEZGZ"

            Form1.poleKoduLD(613) = "LDTIGBUK"
            Form1.poleKoduLD(614) = "LDTIGBYD"

            Form1.poleKoduLD(615) = "LDTIGTBK"
            Form1.poleKoduLD(616) = "LDTIGTYK"

            Form1.poleKoduLD(617) = "LDTIJAYD"
            Form1.poleKoduLD(618) = "LDTIJTBX"
            Form1.poleKoduLD(619) = "LDTIJTGE"

            Form1.poleKoduLD(620) = "LDTIKOGA"
            Form1.poleKoduLD(621) = "LDTIKOGK"
            Form1.poleKoduLD(622) = "LDTIKOUG"
            Form1.poleKoduLD(623) = "LDTIKOVA"
            Form1.poleKoduLD(624) = "LDTIKOVK"

            Form1.poleKoduLD(625) = "LDTILHAZ"

            Form1.poleKoduLD(626) = "LDTINUBK"

            Form1.poleKoduLD(627) = "LDTIONUK"

            Form1.poleKoduLD(628) = "LDTIOXAD"
            Form1.poleKoduLD(629) = "LDTIOXBQ"
            Form1.poleKoduLD(630) = "LDTIOXGC"

            Form1.poleKoduLD(631) = "LDTITIBC"
            Form1.poleKoduLD(632) = "LDTITIZQ"

            Form1.poleKoduLD(633) = "LDTITLGZ"
            Form1.poleKoduLD(634) = "LDTITLUK"
            Form1.poleKoduLD(635) = "LDTITLVG"
            Form1.poleKoduLD(636) = "LDTITLVK"

            Form1.poleKoduLD(637) = "LDTIUSGK"

            Form1.poleKoduLD(638) = "LDTIVMYC"

            Form1.poleKoduLD(639) = "LDTIVZBK"
            Form1.poleKoduLD(640) = "LDTIVZGD"

            Form1.poleKoduLD(641) = "LDTIWNGE"
            Form1.poleKoduLD(642) = "LDTIWNGK"

            Form1.poleKoduLD(643) = "LDTIXNYD"

            Form1.poleKoduLD(644) = "LDTIYPGG"
            Form1.poleKoduLD(645) = "LDTIYPVD"


            ' Slots 646 to 688 hold the LDTL run, 43 codes. Characters five and six here start at
            ' EQ, so neither the CQ nor the DU pair appears in this run, and run lengths differ
            ' for that reason.
            Form1.poleKoduLD(646) = "LDTLEQBX"
            Form1.poleKoduLD(647) = "LDTLEQUD"
            Form1.poleKoduLD(648) = "LDTLEZGQ"

            Form1.poleKoduLD(649) = "LDTLFIAG"
            Form1.poleKoduLD(650) = "LDTLFIBD"
            Form1.poleKoduLD(651) = "LDTLFIVA"

            Form1.poleKoduLD(652) = "LDTLGBBE"
            Form1.poleKoduLD(653) = "LDTLGBBX"
            Form1.poleKoduLD(654) = "LDTLGBGD"
            Form1.poleKoduLD(655) = "LDTLGBGK"
            Form1.poleKoduLD(656) = "LDTLGBUZ"

            Form1.poleKoduLD(657) = "LDTLGTUK"
            Form1.poleKoduLD(658) = "LDTLGTZD"
            Form1.poleKoduLD(659) = "LDTLGTZE"

            Form1.poleKoduLD(660) = "LDTLJAVK"
            Form1.poleKoduLD(661) = "LDTLJAYK"
            Form1.poleKoduLD(662) = "LDTLJAZD"

            Form1.poleKoduLD(663) = "LDTLKOUG"
            Form1.poleKoduLD(664) = "LDTLKOVK"


            Form1.poleKoduLD(665) = "LDTLLHBE"
            Form1.poleKoduLD(666) = "LDTLNUBG"
            Form1.poleKoduLD(667) = "LDTLNUGC"
            Form1.poleKoduLD(668) = "LDTLNUGZ"
            Form1.poleKoduLD(669) = "LDTLONYE"

            Form1.poleKoduLD(670) = "LDTLOXUX"
            Form1.poleKoduLD(671) = "LDTLOXVK"

            Form1.poleKoduLD(672) = "LDTLTIGA"
            Form1.poleKoduLD(673) = "LDTLTIGQ"

            Form1.poleKoduLD(674) = "LDTLTLUA"
            Form1.poleKoduLD(675) = "LDTLTLUD"
            Form1.poleKoduLD(676) = "LDTLTLUG"
            Form1.poleKoduLD(677) = "LDTLTLZQ"
            Form1.poleKoduLD(678) = "LDTLTLZX"

            Form1.poleKoduLD(679) = "LDTLTVGQ"
            Form1.poleKoduLD(680) = "LDTLTVUK"

            Form1.poleKoduLD(681) = "LDTLUSAK"
            Form1.poleKoduLD(682) = "LDTLUSGG"

            Form1.poleKoduLD(683) = "LDTLVZAZ"
            Form1.poleKoduLD(684) = "LDTLVZUK"
            Form1.poleKoduLD(685) = "LDTLVZUZ"

            Form1.poleKoduLD(686) = "LDTLWNUC"
            Form1.poleKoduLD(687) = "LDTLWNZC"

            Form1.poleKoduLD(688) = "LDTLXNYD"

            ' Slots 689 to 723 hold the LDTV run, 35 codes. Slots 689 to 694 sit in one block with
            ' no blank line, though characters five and six move from CQ to DU inside it.
            Form1.poleKoduLD(689) = "LDTVCQUK"
            Form1.poleKoduLD(690) = "LDTVCQVE"
            Form1.poleKoduLD(691) = "LDTVCQYE"
            Form1.poleKoduLD(692) = "LDTVDUAE"
            Form1.poleKoduLD(693) = "LDTVDUGE"
            Form1.poleKoduLD(694) = "LDTVDUUK"

            Form1.poleKoduLD(695) = "LDTVFIVX"

            Form1.poleKoduLD(696) = "LDTVGTBD"
            Form1.poleKoduLD(697) = "LDTVGTGC"
            Form1.poleKoduLD(698) = "LDTVGTYD"

            Form1.poleKoduLD(699) = "LDTVJAZD"

            Form1.poleKoduLD(700) = "LDTVJTGQ"
            Form1.poleKoduLD(701) = "LDTVJTGZ"
            Form1.poleKoduLD(702) = "LDTVJTUK"

            Form1.poleKoduLD(703) = "LDTVLHBK"
            Form1.poleKoduLD(704) = "LDTVLHGK"
            Form1.poleKoduLD(705) = "LDTVLHUG"

            Form1.poleKoduLD(706) = "LDTVNUGK"
            Form1.poleKoduLD(707) = "LDTVNUYE"

            Form1.poleKoduLD(708) = "LDTVOXUE"
            Form1.poleKoduLD(709) = "LDTVOXVG"

            Form1.poleKoduLD(710) = "LDTVTIGG"
            Form1.poleKoduLD(711) = "LDTVTIUZ"

            Form1.poleKoduLD(712) = "LDTVUSVX"

            Form1.poleKoduLD(713) = "LDTVVMBK"
            Form1.poleKoduLD(714) = "LDTVVMGE"
            Form1.poleKoduLD(715) = "LDTVVMUG"

            Form1.poleKoduLD(716) = "LDTVVZUK"

            Form1.poleKoduLD(717) = "LDTVXNAE"
            Form1.poleKoduLD(718) = "LDTVXNBZ"
            Form1.poleKoduLD(719) = "LDTVXNGD"
            Form1.poleKoduLD(720) = "LDTVXNUZ"
            Form1.poleKoduLD(721) = "LDTVXNZK"

            Form1.poleKoduLD(722) = "LDTVYPYK"
            Form1.poleKoduLD(723) = "LDTVYZBK"


            ' Slots 724 to 762 hold the LDUS run, 39 codes. If the array's upper bound were 750,
            ' LDUSTLYQ would be the last value stored. The write of LDUSTLZK to slot 751 would
            ' throw, leaving slots 751 to 1000 as they were.
            Form1.poleKoduLD(724) = "LDUSCQGE"
            Form1.poleKoduLD(725) = "LDUSCQZK"

            Form1.poleKoduLD(726) = "LDUSDUGC"
            Form1.poleKoduLD(727) = "LDUSDUYZ"
            Form1.poleKoduLD(728) = "LDUSDUZQ"

            Form1.poleKoduLD(729) = "LDUSEQYC"

            Form1.poleKoduLD(730) = "LDUSEZZK"

            Form1.poleKoduLD(731) = "LDUSFIVD"


            Form1.poleKoduLD(732) = "LDUSGBUD"
            Form1.poleKoduLD(733) = "LDUSGBZE"

            Form1.poleKoduLD(734) = "LDUSJBVC"
            Form1.poleKoduLD(735) = "LDUSJTBK"
            Form1.poleKoduLD(736) = "LDUSJTZE"

            Form1.poleKoduLD(737) = "LDUSKOBE"
            Form1.poleKoduLD(738) = "LDUSKOGQ"

            Form1.poleKoduLD(739) = "LDUSLHBG"
            Form1.poleKoduLD(740) = "LDUSLHBX"
            Form1.poleKoduLD(741) = "LDUSLHUD"
            Form1.poleKoduLD(742) = "LDUSLHYG"

            Form1.poleKoduLD(743) = "LDUSONAD"
            Form1.poleKoduLD(744) = "LDUSONGG"
            Form1.poleKoduLD(745) = "LDUSONVC"

            Form1.poleKoduLD(746) = "LDUSOXAZ"
            Form1.poleKoduLD(747) = "LDUSOXGA"

            Form1.poleKoduLD(748) = "LDUSTIVZ"
            Form1.poleKoduLD(749) = "LDUSTLYE"
            Form1.poleKoduLD(750) = "LDUSTLYQ"
            Form1.poleKoduLD(751) = "LDUSTLZK"
            Form1.poleKoduLD(752) = "LDUSTVVG"

            Form1.poleKoduLD(753) = "LDUSVMGK"
            Form1.poleKoduLD(754) = "LDUSVMZZ"
            Form1.poleKoduLD(755) = "LDUSVZAZ"

            Form1.poleKoduLD(756) = "LDUSWNGC"
            Form1.poleKoduLD(757) = "LDUSWNUC"
            Form1.poleKoduLD(758) = "LDUSWNZG"

            Form1.poleKoduLD(759) = "LDUSXNAK"

            Form1.poleKoduLD(760) = "LDUSYPBD"
            Form1.poleKoduLD(761) = "LDUSYPUA"
            Form1.poleKoduLD(762) = "LDUSYPUQ"

            ' Slots 763 to 815 hold the LDVM run, 53 codes, the longest run in the table. The LDVZ
            ' run follows because M comes before Z in the fourth character.
            Form1.poleKoduLD(763) = "LDVMCQAX"
            Form1.poleKoduLD(764) = "LDVMCQVZ"

            Form1.poleKoduLD(765) = "LDVMDUGZ"
            Form1.poleKoduLD(766) = "LDVMEQGE"
            Form1.poleKoduLD(767) = "LDVMEZVE"


            Form1.poleKoduLD(768) = "LDVMFIGG"
            Form1.poleKoduLD(769) = "LDVMFIUD"
            Form1.poleKoduLD(770) = "LDVMFIUG"
            Form1.poleKoduLD(771) = "LDVMFIUQ"
            Form1.poleKoduLD(772) = "LDVMGBAC"
            Form1.poleKoduLD(773) = "LDVMGBBK"


            Form1.poleKoduLD(774) = "LDVMGTAK"
            Form1.poleKoduLD(775) = "LDVMGTGG"
            Form1.poleKoduLD(776) = "LDVMGTGK"
            Form1.poleKoduLD(777) = "LDVMGTUD"
            Form1.poleKoduLD(778) = "LDVMGTYC"

            Form1.poleKoduLD(779) = "LDVMJAGX"
            Form1.poleKoduLD(780) = "LDVMJAUZ"
            Form1.poleKoduLD(781) = "LDVMJAVG"
            Form1.poleKoduLD(782) = "LDVMJAZD"
            Form1.poleKoduLD(783) = "LDVMJBBZ"
            Form1.poleKoduLD(784) = "LDVMJBGQ"
            Form1.poleKoduLD(785) = "LDVMJTGZ"
            Form1.poleKoduLD(786) = "LDVMJTUX"

            Form1.poleKoduLD(787) = "LDVMKOGK"

            Form1.poleKoduLD(788) = "LDVMLHBA"
            Form1.poleKoduLD(789) = "LDVMLHGG"
            Form1.poleKoduLD(790) = "LDVMLHUK"

            Form1.poleKoduLD(791) = "LDVMNUVC"

            Form1.poleKoduLD(792) = "LDVMONZA"
            Form1.poleKoduLD(793) = "LDVMOXGA"

            Form1.poleKoduLD(794) = "LDVMTIBX"
            Form1.poleKoduLD(795) = "LDVMTIVA"
            Form1.poleKoduLD(796) = "LDVMTIZQ"

            Form1.poleKoduLD(797) = "LDVMTLAG"
            Form1.poleKoduLD(798) = "LDVMTLUC"
            Form1.poleKoduLD(799) = "LDVMTLUX"
            Form1.poleKoduLD(800) = "LDVMTVBZ"

            Form1.poleKoduLD(801) = "LDVMUSVE"
            Form1.poleKoduLD(802) = "LDVMUSVQ"
            Form1.poleKoduLD(803) = "LDVMUSYK"

            Form1.poleKoduLD(804) = "LDVMVMBK"
            Form1.poleKoduLD(805) = "LDVMVMUK"
            Form1.poleKoduLD(806) = "LDVMVMVZ"

            Form1.poleKoduLD(807) = "LDVMVZUQ"
            Form1.poleKoduLD(808) = "LDVMVZYK"
            Form1.poleKoduLD(809) = "LDVMVZZQ"

            Form1.poleKoduLD(810) = "LDVMWNAE"
            Form1.poleKoduLD(811) = "LDVMWNUC"
            Form1.poleKoduLD(812) = "LDVMWNUZ"

            Form1.poleKoduLD(813) = "LDVMYPAK"
            Form1.poleKoduLD(814) = "LDVMYPBK"
            Form1.poleKoduLD(815) = "LDVMYPBX"

            ' Slots 816 to 852 hold the LDVZ run, 37 codes. The two V runs together fill slots 763
            ' to 852, 90 codes.
            Form1.poleKoduLD(816) = "LDVZCQAD"

            Form1.poleKoduLD(817) = "LDVZDUGE"
            Form1.poleKoduLD(818) = "LDVZDUUD"

            Form1.poleKoduLD(819) = "LDVZEZUC"
            Form1.poleKoduLD(820) = "LDVZEZZE"

            Form1.poleKoduLD(821) = "LDVZFIZK"

            Form1.poleKoduLD(822) = "LDVZGTAK"
            Form1.poleKoduLD(823) = "LDVZGTUQ"
            Form1.poleKoduLD(824) = "LDVZGTYE"

            Form1.poleKoduLD(825) = "LDVZJAVX"
            Form1.poleKoduLD(826) = "LDVZJAZA"
            Form1.poleKoduLD(827) = "LDVZJAZZ"
            Form1.poleKoduLD(828) = "LDVZJBAG"
            Form1.poleKoduLD(829) = "LDVZJBGQ"
            Form1.poleKoduLD(830) = "LDVZJTUG"
            Form1.poleKoduLD(831) = "LDVZJTYC"

            Form1.poleKoduLD(832) = "LDVZKOAX"
            Form1.poleKoduLD(833) = "LDVZKOBG"
            Form1.poleKoduLD(834) = "LDVZKOBK"
            Form1.poleKoduLD(835) = "LDVZKOGZ"

            Form1.poleKoduLD(836) = "LDVZLHGD"

            Form1.poleKoduLD(837) = "LDVZNUZK"

            Form1.poleKoduLD(838) = "LDVZONUE"

            Form1.poleKoduLD(839) = "LDVZOXGG"
            Form1.poleKoduLD(840) = "LDVZOXUK"
            Form1.poleKoduLD(841) = "LDVZOXVQ"

            Form1.poleKoduLD(842) = "LDVZTIAD"
            Form1.poleKoduLD(843) = "LDVZTIVA"
            Form1.poleKoduLD(844) = "LDVZTLBD"
            Form1.poleKoduLD(845) = "LDVZTLVZ"
            Form1.poleKoduLD(846) = "LDVZTVVK"

            Form1.poleKoduLD(847) = "LDVZUSYA"

            Form1.poleKoduLD(848) = "LDVZVMZQ"

            Form1.poleKoduLD(849) = "LDVZWNGA"
            Form1.poleKoduLD(850) = "LDVZWNZA"

            Form1.poleKoduLD(851) = "LDVZYPGX"
            Form1.poleKoduLD(852) = "LDVZYZVX"


            ' Slots 853 to 888 hold the LDWN run, 36 codes. A linear lookup for a code in this run
            ' makes at least 853 comparisons before it finds it. A binary search over slots 1 to
            ' 1000 needs at most ten.
            Form1.poleKoduLD(853) = "LDWNCQUK"

            Form1.poleKoduLD(854) = "LDWNDUGK"
            Form1.poleKoduLD(855) = "LDWNDUZX"

            Form1.poleKoduLD(856) = "LDWNEQBX"
            Form1.poleKoduLD(857) = "LDWNEQUD"

            Form1.poleKoduLD(858) = "LDWNEZVE"
            Form1.poleKoduLD(859) = "LDWNEZYQ"

            Form1.poleKoduLD(860) = "LDWNFIZE"

            Form1.poleKoduLD(861) = "LDWNGTVG"

            Form1.poleKoduLD(862) = "LDWNJAGQ"
            Form1.poleKoduLD(863) = "LDWNJBUZ"
            Form1.poleKoduLD(864) = "LDWNJBZK"
            Form1.poleKoduLD(865) = "LDWNJTUQ"

            Form1.poleKoduLD(866) = "LDWNLHZG"

            Form1.poleKoduLD(867) = "LDWNONYG"

            Form1.poleKoduLD(868) = "LDWNOXBG"
            Form1.poleKoduLD(869) = "LDWNOXUQ"

            Form1.poleKoduLD(870) = "LDWNTIGA"
            Form1.poleKoduLD(871) = "LDWNTIYZ"
            Form1.poleKoduLD(872) = "LDWNTLGA"
            Form1.poleKoduLD(873) = "LDWNTLGK"
            Form1.poleKoduLD(874) = "LDWNTLUQ"

            Form1.poleKoduLD(875) = "LDWNTVAA"
            Form1.poleKoduLD(876) = "LDWNTVGD"
            Form1.poleKoduLD(877) = "LDWNTVUD"


            Form1.poleKoduLD(878) = "LDWNUSGG"
            Form1.poleKoduLD(879) = "LDWNUSUE"


            Form1.poleKoduLD(880) = "LDWNVMUA"
            Form1.poleKoduLD(881) = "LDWNVMUD"

            Form1.poleKoduLD(882) = "LDWNVZUK"
            Form1.poleKoduLD(883) = "LDWNVZVX"


            Form1.poleKoduLD(884) = "LDWNWNUA"
            Form1.poleKoduLD(885) = "LDWNWNYG"

            Form1.poleKoduLD(886) = "LDWNXNUZ"

            Form1.poleKoduLD(887) = "LDWNYPZG"
            Form1.poleKoduLD(888) = "LDWNYZYC"

            ' Slots 889 to 930 hold the LDXN run, 42 codes. Slot 929, LDXNXNAE, shows that
            ' characters five and six may repeat characters three and four, as LDWNWNUA at slot
            ' 884 does too. The order still holds because the comparison looks at each position in
            ' turn.
            Form1.poleKoduLD(889) = "LDXNCQGG"

            Form1.poleKoduLD(890) = "LDXNEQUZ"
            Form1.poleKoduLD(891) = "LDXNEQZA"
            Form1.poleKoduLD(892) = "LDXNEZAQ"

            Form1.poleKoduLD(893) = "LDXNGBVK"
            Form1.poleKoduLD(894) = "LDXNGTAQ"
            Form1.poleKoduLD(895) = "LDXNGTBA"
            Form1.poleKoduLD(896) = "LDXNGTBK"
            Form1.poleKoduLD(897) = "LDXNGTBX"
            Form1.poleKoduLD(898) = "LDXNGTGX"

            Form1.poleKoduLD(899) = "LDXNJAAK"
            Form1.poleKoduLD(900) = "LDXNJAGC"
            Form1.poleKoduLD(901) = "LDXNJAGZ"
            Form1.poleKoduLD(902) = "LDXNJAUG"
            Form1.poleKoduLD(903) = "LDXNJTUA"
            Form1.poleKoduLD(904) = "LDXNJTYX"


            Form1.poleKoduLD(905) = "LDXNNUAK"
            Form1.poleKoduLD(906) = "LDXNNUGZ"

            Form1.poleKoduLD(907) = "LDXNONAG"
            Form1.poleKoduLD(908) = "LDXNONGD"
            Form1.poleKoduLD(909) = "LDXNONGX"

            Form1.poleKoduLD(910) = "LDXNOXUA"
            Form1.poleKoduLD(911) = "LDXNOXYE"
            Form1.poleKoduLD(912) = "LDXNOXZK"

            Form1.poleKoduLD(913) = "LDXNTIUG"

            Form1.poleKoduLD(914) = "LDXNTLAA"
            Form1.poleKoduLD(915) = "LDXNTLUK"
            Form1.poleKoduLD(916) = "LDXNTLVQ"
            Form1.poleKoduLD(917) = "LDXNTLZX"

            Form1.poleKoduLD(918) = "LDXNTVAA"
            Form1.poleKoduLD(919) = "LDXNTVGE"
            Form1.poleKoduLD(920) = "LDXNTVUE"
            Form1.poleKoduLD(921) = "LDXNTVZC"

            Form1.poleKoduLD(922) = "LDXNUSBG"
            Form1.poleKoduLD(923) = "LDXNUSGC"

            Form1.poleKoduLD(924) = "LDXNVMAA"
            Form1.poleKoduLD(925) = "LDXNVMZQ"
            Form1.poleKoduLD(926) = "LDXNVZGK"

            Form1.poleKoduLD(927) = "LDXNWNAD"
            Form1.poleKoduLD(928) = "LDXNWNAK"

            Form1.poleKoduLD(929) = "LDXNXNAE"
            Form1.poleKoduLD(930) = "LDXNYZVE"


            ' Slots 931 to 969 hold the LDYP run, 39 codes. It is one of seven runs of that size.
            ' The others are LDCQ, LDDU, LDJT, LDTI, LDUS and the ones counted next.
            Form1.poleKoduLD(931) = "LDYPCQUD"

            Form1.poleKoduLD(932) = "LDYPDUUE"
            Form1.poleKoduLD(933) = "LDYPDUZE"
            Form1.poleKoduLD(934) = "LDYPDUZX"

            Form1.poleKoduLD(935) = "LDYPEQGG"

            Form1.poleKoduLD(936) = "LDYPEZBX"
            Form1.poleKoduLD(937) = "LDYPEZUK"
            Form1.poleKoduLD(938) = "LDYPEZZG"
            Form1.poleKoduLD(939) = "LDYPEZZQ"

            Form1.poleKoduLD(940) = "LDYPGBGD"
            Form1.poleKoduLD(941) = "LDYPGBGK"
            Form1.poleKoduLD(942) = "LDYPGBUC"

            Form1.poleKoduLD(943) = "LDYPGTGD"
            Form1.poleKoduLD(944) = "LDYPGTZA"

            Form1.poleKoduLD(945) = "LDYPJAUG"
            Form1.poleKoduLD(946) = "LDYPJAZD"
            Form1.poleKoduLD(947) = "LDYPJBUA"
            Form1.poleKoduLD(948) = "LDYPJTBD"
            Form1.poleKoduLD(949) = "LDYPJTVG"
            Form1.poleKoduLD(950) = "LDYPJTYZ"

            Form1.poleKoduLD(951) = "LDYPKOGZ"
            Form1.poleKoduLD(952) = "LDYPKOYG"
            Form1.poleKoduLD(953) = "LDYPKOZC"

            Form1.poleKoduLD(954) = "LDYPNUGK"

            Form1.poleKoduLD(955) = "LDYPONBC"

            Form1.poleKoduLD(956) = "LDYPOXVK"
            Form1.poleKoduLD(957) = "LDYPOXZK"

            Form1.poleKoduLD(958) = "LDYPTIUG"
            Form1.poleKoduLD(959) = "LDYPTLAK"
            Form1.poleKoduLD(960) = "LDYPTLYX"

            Form1.poleKoduLD(961) = "LDYPUSYA"
            Form1.poleKoduLD(962) = "LDYPVMAQ"
            Form1.poleKoduLD(963) = "LDYPVMVC"
            Form1.poleKoduLD(964) = "LDYPVZAX"
            Form1.poleKoduLD(965) = "LDYPVZVE"
            Form1.poleKoduLD(966) = "LDYPVZYK"

            Form1.poleKoduLD(967) = "LDYPWNGG"

            Form1.poleKoduLD(968) = "LDYPYZUK"
            Form1.poleKoduLD(969) = "LDYPYZVK"

            ' Slots 970 to 1000 hold the LDYZ run, 31 codes, the shortest in the table. From LDCQ
            ' to LDYZ the 25 runs hold 39, 39, 37, 44, 44, 48, 44, 45, 33, 39, 38, 45, 46, 33, 32,
            ' 39, 43, 35, 39, 53, 37, 36, 42, 39 and 31 codes, which add up to the 1000 slots
            ' filled.
            Form1.poleKoduLD(970) = "LDYZCQBA"
            Form1.poleKoduLD(971) = "LDYZCQUZ"

            Form1.poleKoduLD(972) = "LDYZEQBX"
            Form1.poleKoduLD(973) = "LDYZEQVK"

            Form1.poleKoduLD(974) = "LDYZEZUQ"

            Form1.poleKoduLD(975) = "LDYZFIAG"
            Form1.poleKoduLD(976) = "LDYZFIGK"

            Form1.poleKoduLD(977) = "LDYZGBBK"
            Form1.poleKoduLD(978) = "LDYZGBGE"
            Form1.poleKoduLD(979) = "LDYZGBVG"
            Form1.poleKoduLD(980) = "LDYZGBZD"

            Form1.poleKoduLD(981) = "LDYZGTGZ"

            Form1.poleKoduLD(982) = "LDYZJAGA"
            Form1.poleKoduLD(983) = "LDYZJAGD"
            Form1.poleKoduLD(984) = "LDYZJAUC"

            Form1.poleKoduLD(985) = "LDYZJBGC"

            Form1.poleKoduLD(986) = "LDYZJTUA"
            Form1.poleKoduLD(987) = "LDYZJTZQ"

            Form1.poleKoduLD(988) = "LDYZKOGK"

            Form1.poleKoduLD(989) = "LDYZNUBC"
            Form1.poleKoduLD(990) = "LDYZNUZC"
            Form1.poleKoduLD(991) = "LDYZNUZZ"

            Form1.poleKoduLD(992) = "LDYZONGQ"
            Form1.poleKoduLD(993) = "LDYZONUK"

            Form1.poleKoduLD(994) = "LDYZTLBZ"
            Form1.poleKoduLD(995) = "LDYZTLUQ"

            Form1.poleKoduLD(996) = "LDYZUSGD"

            Form1.poleKoduLD(997) = "LDYZVMYK"

            Form1.poleKoduLD(998) = "LDYZWNBE"

            ' With an upper bound of exactly 999, this is the last write that succeeds. The next
            ' line throws, and only slot 1000 keeps its previous content. A table that looks
            ' complete apart from its final entry most likely points to an array one slot too
            ' small.
            Form1.poleKoduLD(999) = "LDYZXNGE"
            ' Slot 1000 is the last one written, so the highest index this table relies on is
            ' 1000. To add a code, use the next free index and make sure the array's upper bound
            ' covers it. Otherwise the new write throws, the empty Catch swallows it, and the code
            ' is silently absent. Reusing an index already listed replaces the earlier value,
            ' because the later assignment runs last. Nothing here checks that values are unique,
            ' so a value listed twice just occupies two slots.
            Form1.poleKoduLD(1000) = "LDYZXNGK"


        Catch ex As Exception
        End Try
    End Sub
End Module
