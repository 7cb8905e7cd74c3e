' Fills module-wide arrays of KB numbers, one array per update group. Each array gets 1 in slot 0
' and its entries in slots 1 through a matching count variable. The fixed lists write each slot
' directly and set the count by hand, while the ESU and SSU lists append through ADD_UPDATE, which
' raises the count before each write. Every method ends by sorting only slots 1 to the count, so
' slot 0 is left alone and the entries read in ascending order. The arrays are never resized here,
' so each must already have enough slots, and Last_RollupFix_KB must be set before Get_ESU_Updates
' runs.
Option Explicit On
Option Strict On

Partial Module MainProgram

    ''' <summary>
    ''' Writes slots 0 to 17 directly and sets the count to 17, so the array needs at least 18
    ''' slots. The named constants take the slots between 9 and 15. Whatever values they hold, the
    ''' sort only reorders slots 1 through 17, so an entry written outside that range stays where it
    ''' is.
    ''' </summary>
    Public Sub Get_Old_Updates_That_Apply()
        '==================================================================================
        OldUpdatesThatApply(0) = 1
        OldUpdatesThatApply(1) = 975363 'fixes crash with Security Fix requiring restart with IE
        OldUpdatesThatApply(2) = 976210 'superseded by 2756822
        OldUpdatesThatApply(3) = 977377 'superseded by MS14-007
        OldUpdatesThatApply(4) = 979580
        OldUpdatesThatApply(5) = 980295 'superseded by MS15-029
        OldUpdatesThatApply(6) = 981813 'superseded by MS17-006
        OldUpdatesThatApply(7) = 983246 'supercede MS18-019
        OldUpdatesThatApply(8) = 2264107
        OldUpdatesThatApply(9) = 2305420
        OldUpdatesThatApply(SBS2011) = 2393802
        OldUpdatesThatApply(WSS2008) = 2408168
        OldUpdatesThatApply(WHS2011) = 2446496
        OldUpdatesThatApply(PosReady7) = 2498472
        OldUpdatesThatApply(ThinPC) = 975697
        OldUpdatesThatApply(15) = 2446709
        OldUpdatesThatApply(16) = 2483614
        OldUpdatesThatApply(17) = 958488
        '==========================================================================
        NumberOfOldUpdates = 17
        ' Array.Sort(array, index, length) orders 17 elements starting at slot 1, which is slots 1
        ' to 17; slot 0 keeps its 1 and any slot past 17 is not touched.
        Array.Sort(OldUpdatesThatApply, 1, NumberOfOldUpdates)
    End Sub

    ''' <summary>
    ''' Unlike the other lists, this one replaces the array with a new one sized by the literal,
    ''' sorts it, moves the padding zeros out of the front slots and sorts again. The result is
    ''' ascending KBs in slots 1 to NumberOfUpdates_for_RTM, with zeros only above that count.
    ''' </summary>
    Public Sub Get_RTM_Updates()
        Dim i As Long = 0
        ' Slot 0 holds 1 like the other lists, and the two trailing zeros are padding that the
        ' reshuffle below strips out. 2733945 and 2733957 each appear twice; nothing here removes
        ' duplicates, so both copies end up next to each other after sorting.
        Dim TempArray As Int64() = {1, 333333, 961605, 972583, 974039, 974204, 974587, 974638, 974940, 974944, 975076, 975360, 975620, 976093,
                         976296, 976887, 976910, 977348, 977415, 977534, 977570, 977608, 977927, 978125, 979056, 979948, 980464,
                         980642, 980727, 980941, 981284, 981287, 981614, 981615, 981791, 981833, 982296, 982347, 982454, 982633,
                         982663, 982927, 982937, 982938, 983554, 2028686, 2028765, 2028837, 2029033, 2135160, 2151543, 2191614,
                         2213970, 2250979, 2257386, 2272757, 2275828, 2281332, 2288536, 2297384, 2315412, 2388129, 2388149, 2388153,
                         2388158, 2388173, 2443709, 2456891, 2478661, 2481091, 2487324, 2494418, 2504603, 2517374, 2518867, 2521175,
                         2521658, 2535512, 2536687, 2539634, 2544660, 2572076, 2580149, 2608565, 2555486, 2656355, 2633879, 2656372,
                         2688729, 2705623, 2656410, 2604121, 2281058, 2714393, 2686830, 2616152, 2604114, 2733945, 2733957, 2683381,
                         2733957, 2733945, 2756197, 2729451, 2784145, 2784147, 2784151, 2748349, 2736418, 2742598, 2756920, 2803758,
                         2803772, 2789644, 2664824, 2829261, 2829536, 2977759, 2998812, 3004469, 3015428, 3163589, 0, 0}
        ' Arrays are reference types, so Updates_for_RTM now refers to the literal's array and
        ' takes its length, whatever size it had before.
        Updates_for_RTM = TempArray
        ' Counts every slot after slot 0, including the two zeros, so at this point the count is
        ' two higher than the number of real KBs.
        NumberOfUpdates_for_RTM = Updates_for_RTM.Length - 1
        ' Every KB is positive, so this sort moves both zeros to slots 1 and 2, just after slot 0,
        ' which the sort does not touch.
        Array.Sort(Updates_for_RTM, 1, NumberOfUpdates_for_RTM)

        'Re-Shuffle the array so that they are in order, starting at 1
        i = 1
        ' Trace: with count N, slot 1 holds 0 and takes the value in slot N, the largest KB
        ' 3163589; slot N becomes 0 and the count drops to N-1. Slot 2 then takes the next
        ' largest, 3015428, and the count drops to N-2. From slot 3 on there are no zeros, so the
        ' loop only advances i.
        Do While i <= NumberOfUpdates_for_RTM
            ' And is not short-circuit in VB, so both tests always run; the index stays in range
            ' because i never exceeds the original count. A slot that receives another zero from
            ' the end is tested again and refilled.
            Do While (Updates_for_RTM(CInt(i)) = 0) And (i <= NumberOfUpdates_for_RTM)
                ' Fills the zero slot from the current last slot, then clears that slot and
                ' shrinks the count, so each zero found moves one position out of the counted
                ' range.
                Updates_for_RTM(CInt(i)) = Updates_for_RTM(NumberOfUpdates_for_RTM)
                Updates_for_RTM(NumberOfUpdates_for_RTM) = 0
                NumberOfUpdates_for_RTM = NumberOfUpdates_for_RTM - 1
            Loop
            ' Only advances once the current slot is nonzero or the count has dropped below i, so
            ' no zero is skipped.
            i += 1
        Loop
        ' The moved values now sit in the front slots out of order, so a second sort over the
        ' reduced count puts the list back in ascending order.
        Array.Sort(Updates_for_RTM, 1, NumberOfUpdates_for_RTM)
    End Sub

    ''' <summary>
    ''' Slots 1 to 88 are not written in ascending order; for example 3003057 sits at slot 24,
    ''' between 2703157 and 2706045. The sort at the end is therefore what orders the list, and the
    ''' array needs at least 89 slots.
    ''' </summary>
    Public Sub Get_IE8_Updates()
        '=========================================================================
        IE8_Updates(0) = 1
        IE8_Updates(1) = 952730
        IE8_Updates(2) = 2310253
        IE8_Updates(3) = 2475792 'superseded by Kb2646060...but not for WS2008 or XP
        IE8_Updates(4) = 2482017
        IE8_Updates(5) = 2497640
        IE8_Updates(6) = 2510389
        IE8_Updates(7) = 2510531
        IE8_Updates(8) = 2529406
        IE8_Updates(9) = 2530548
        IE8_Updates(SBS2011) = 2544521
        IE8_Updates(WSS2008) = 2559049
        IE8_Updates(WHS2011) = 2569126
        IE8_Updates(PosReady7) = 2586448
        IE8_Updates(ThinPC) = 2598845
        IE8_Updates(15) = 2618444
        IE8_Updates(16) = 2632503
        IE8_Updates(17) = 2647516
        IE8_Updates(18) = 2675157
        IE8_Updates(19) = 2675332
        IE8_Updates(20) = 2695422
        IE8_Updates(21) = 2695166
        IE8_Updates(22) = 2699988
        IE8_Updates(23) = 2703157
        IE8_Updates(24) = 3003057
        IE8_Updates(25) = 2706045
        IE8_Updates(26) = 2722913
        IE8_Updates(27) = 2707082
        IE8_Updates(28) = 2737468
        IE8_Updates(29) = 2744842
        IE8_Updates(30) = 2761465
        IE8_Updates(31) = 2713769
        IE8_Updates(32) = 2799329
        IE8_Updates(33) = 2762808
        IE8_Updates(34) = 2792100
        IE8_Updates(35) = 2797052
        IE8_Updates(36) = 2809289
        IE8_Updates(37) = 2817183
        IE8_Updates(38) = 2829530
        IE8_Updates(39) = 2847204
        IE8_Updates(40) = 2838727
        IE8_Updates(41) = 2846071
        IE8_Updates(42) = 2862772
        IE8_Updates(43) = 2870699
        IE8_Updates(44) = 2879017
        IE8_Updates(45) = 2898785
        IE8_Updates(46) = 2888505
        IE8_Updates(47) = 2909921
        IE8_Updates(48) = 2909210
        IE8_Updates(49) = 2925418
        IE8_Updates(50) = 2936589
        IE8_Updates(51) = 2936068
        IE8_Updates(52) = 2964358
        IE8_Updates(53) = 2953522
        IE8_Updates(54) = 2957689
        IE8_Updates(55) = 2962872
        IE8_Updates(56) = 2976627
        IE8_Updates(57) = 2991509
        IE8_Updates(58) = 2977629
        IE8_Updates(59) = 2987107
        IE8_Updates(60) = 3008923
        IE8_Updates(61) = 3012176
        IE8_Updates(62) = 3021952
        IE8_Updates(63) = 3032359
        IE8_Updates(64) = 3030630
        IE8_Updates(65) = 3038314
        IE8_Updates(66) = 3049563
        IE8_Updates(67) = 3050941
        IE8_Updates(68) = 3058515
        IE8_Updates(69) = 3065008
        IE8_Updates(70) = 3065822
        IE8_Updates(71) = 3068364
        IE8_Updates(72) = 3074886
        IE8_Updates(73) = 3078071
        IE8_Updates(74) = 3087985
        IE8_Updates(75) = 3087038
        IE8_Updates(76) = 3093983
        IE8_Updates(77) = 3094995
        IE8_Updates(78) = 3100773
        IE8_Updates(79) = 3104002
        IE8_Updates(80) = 3105578
        IE8_Updates(81) = 3125446
        IE8_Updates(82) = 3124275
        IE8_Updates(83) = 3124625
        IE8_Updates(84) = 3155413
        IE8_Updates(85) = 3158363
        IE8_Updates(86) = 3169658
        IE8_Updates(87) = 4018271
        IE8_Updates(88) = 4056897
        ' Must equal the highest slot written. A smaller value would leave the last entries out of
        ' the sort, and a larger one would sort in whatever the unused slots hold.
        NumberOfIE8_updates = 88
        '=========================================================================
        Array.Sort(IE8_Updates, 1, NumberOfIE8_updates)
    End Sub

    ''' <summary>
    ''' Same layout as the IE8 list, with slots 1 to 67 written in mixed order (2777234 sits at slot
    ''' 45, after 2991509). The array therefore needs at least 68 slots, and the closing sort is
    ''' what makes the list ascending.
    ''' </summary>
    Public Sub Get_IE9_Updates()
        IE9_Updates(0) = 1
        IE9_Updates(1) = 982861 'superseded by ms13-008
        IE9_Updates(2) = 2530548
        IE9_Updates(3) = 2559049
        IE9_Updates(4) = 2569126
        IE9_Updates(5) = 2586448
        IE9_Updates(6) = 2618444
        IE9_Updates(7) = 2624899
        IE9_Updates(8) = 2647516
        IE9_Updates(9) = 2675157
        IE9_Updates(SBS2011) = 2699988
        IE9_Updates(WSS2008) = 2719177
        IE9_Updates(WHS2011) = 2719694 'superseded by ms13-008
        IE9_Updates(PosReady7) = 2722913
        IE9_Updates(ThinPC) = 2744842
        IE9_Updates(15) = 2761451
        IE9_Updates(16) = 2761465
        IE9_Updates(17) = 2792100
        IE9_Updates(18) = 2797052
        IE9_Updates(19) = 2769660
        IE9_Updates(20) = 2774251
        IE9_Updates(21) = 2809289
        IE9_Updates(22) = 2817183
        IE9_Updates(23) = 2829530
        IE9_Updates(24) = 2847204
        IE9_Updates(25) = 2838727
        IE9_Updates(26) = 2815802
        IE9_Updates(27) = 2846071
        IE9_Updates(28) = 2862772
        IE9_Updates(29) = 2870699
        IE9_Updates(30) = 2762808
        IE9_Updates(31) = 2881425
        IE9_Updates(32) = 2839111
        IE9_Updates(33) = 2879017
        IE9_Updates(34) = 2888505
        IE9_Updates(35) = 2898785
        IE9_Updates(36) = 2909921
        IE9_Updates(37) = 2925418
        IE9_Updates(38) = 2936068
        IE9_Updates(39) = 2953522
        IE9_Updates(40) = 2964358
        IE9_Updates(41) = 2957689
        IE9_Updates(42) = 2962872
        IE9_Updates(43) = 2976627
        IE9_Updates(44) = 2991509
        IE9_Updates(45) = 2777234
        IE9_Updates(46) = 2977629
        IE9_Updates(47) = 2987107
        IE9_Updates(48) = 3003057
        IE9_Updates(49) = 3008923
        IE9_Updates(50) = 3025945
        IE9_Updates(51) = 3021952
        IE9_Updates(52) = 3034196
        IE9_Updates(53) = 3032359
        IE9_Updates(54) = 3038314
        IE9_Updates(55) = 3049563
        IE9_Updates(56) = 3058515
        IE9_Updates(57) = 3065008
        IE9_Updates(58) = 3065822
        IE9_Updates(59) = 3074886
        IE9_Updates(60) = 3078071
        IE9_Updates(61) = 3087985
        IE9_Updates(62) = 3087038
        IE9_Updates(63) = 3093983
        IE9_Updates(64) = 3100773
        IE9_Updates(65) = 3104002
        IE9_Updates(66) = 3124275
        IE9_Updates(67) = 4018271
        ' Matches the last slot written, 67, so the sort covers exactly the filled entries.
        NumberOfIE9_updates = 67
        Array.Sort(IE9_Updates, 1, NumberOfIE9_updates)
    End Sub

    ''' <summary>
    ''' Fills slots 1 to 53 by hand in mixed order, for example 2650043 at slot 4 after 2764916, and
    ''' then sorts them. The array needs at least 54 slots.
    ''' </summary>
    Public Sub Get_IE10_Updates()
        IE10_Updates(0) = 1 '***************November 2013**************
        ' This reset has no effect on the result, because the count is set to 53 after all slots
        ' are written and nothing between uses it.
        NumberOfIE10_updates = 0
        IE10_Updates(1) = 2718695
        IE10_Updates(2) = 2764913
        IE10_Updates(3) = 2764916
        IE10_Updates(4) = 2650043
        IE10_Updates(5) = 2792100
        IE10_Updates(6) = 2797052
        IE10_Updates(7) = 2761465
        IE10_Updates(8) = 2991509
        IE10_Updates(9) = 2809289 'IE10 added 02/14/2014 "Cumulative Security Update for IE10 - February 2014"
        IE10_Updates(SBS2011) = 2817183
        IE10_Updates(WSS2008) = 2829530
        IE10_Updates(WHS2011) = 2838727
        IE10_Updates(PosReady7) = 2859903
        IE10_Updates(ThinPC) = 2846071
        IE10_Updates(15) = 2862772
        IE10_Updates(16) = 2871676
        IE10_Updates(17) = 2870699
        IE10_Updates(18) = 2879017
        IE10_Updates(19) = 2888505
        IE10_Updates(20) = 2898785
        IE10_Updates(21) = 2909921
        IE10_Updates(22) = 2909210
        IE10_Updates(23) = 2925418
        IE10_Updates(24) = 2936068
        IE10_Updates(25) = 2964358
        IE10_Updates(26) = 2953522
        IE10_Updates(27) = 2957689
        IE10_Updates(28) = 2962872
        IE10_Updates(29) = 2976627
        IE10_Updates(30) = 2977629
        IE10_Updates(31) = 2987107
        IE10_Updates(32) = 3003057
        IE10_Updates(33) = 3008923
        IE10_Updates(34) = 3021952
        IE10_Updates(35) = 3034196
        IE10_Updates(36) = 3032359
        IE10_Updates(37) = 3038314
        IE10_Updates(38) = 3049563
        IE10_Updates(39) = 3058515
        IE10_Updates(40) = 3065008
        IE10_Updates(41) = 3065822
        IE10_Updates(42) = 3072449
        IE10_Updates(43) = 3074886
        IE10_Updates(44) = 3075516
        IE10_Updates(45) = 3078071
        IE10_Updates(46) = 3087985
        IE10_Updates(47) = 3087038
        IE10_Updates(48) = 3093983
        IE10_Updates(49) = 3100773
        IE10_Updates(50) = 3104002
        IE10_Updates(51) = 3124275
        IE10_Updates(52) = 3154070
        IE10_Updates(53) = 4018271
        ' Must match the highest slot written above for the sort to cover every entry and nothing
        ' past them.
        NumberOfIE10_updates = 53
        '=========================================================================
        Array.Sort(IE10_Updates, 1, NumberOfIE10_updates)
    End Sub

    ''' <summary>
    ''' Appends KB in the slot after the current count. The count is raised first, so starting from
    ''' a count of 0 the first KB lands in slot 1 and slot 0 is never written here. NumberOf is
    ''' ByRef, so the caller's count variable is updated in place. The array is not grown, so once
    ''' the count equals the array's upper bound, the next call throws IndexOutOfRangeException.
    ''' </summary>
    Public Sub ADD_UPDATE(ByRef NumberOf As Integer, ByRef UpdateArray As Int64(), ByVal KB As Int64)
        NumberOf += 1
        UpdateArray(NumberOf) = KB
    End Sub

    ''' <summary>
    ''' 99 ADD_UPDATE calls take the count from 0 to 99, so ESU_Updates needs at least 100 slots.
    ''' 4565579 is appended twice, and both copies survive the sort in adjacent slots.
    ''' </summary>
    Public Sub Get_ESU_Updates()
        '=========================================================================
        ESU_Updates(0) = 1
        ' The count must be reset before appending; without this a second call would append after
        ' the entries from the previous run and could run past the array's end.
        NumberOfESU_updates = 0
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4528069) 'Abril   6
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4537767) 'Agosto  10
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4537813) 'Agosto  10
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4537820) 'Agosto  10
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4540671) 'Agosto  10
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4540688) 'Agosto  10
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4541500) 'Agosto  10 Superseded 4550905
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4550905) 'Novemb  13
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4550964) 'Novemb  13
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4550965) 'Novemb  13 Superseded 4565539 13/03/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4556798) 'Dezemb  11
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4556836) 'Dezemb  11
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4556843) 'Dezemb  11
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4552940) 'Dezemb  11
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4552965) 'Dezemb  11
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4557900) 'Dezemb  11
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4561603) 'Janeir 08
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4561643) 'Janeir 08
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4561669) 'Janeir 08 Superseded in 01/2015 by 4565554
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4565479) 'Fevere 12
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4565539) 'Fevere 12
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4565524) 'Fevere 12
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4565612) 'Fevere 12
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4565579) 'Fevere 12 Superseded in 02/2015 by 5005563 Fevere 2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4571729) 'Marco   12
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4571687) 'Marco   12
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4569736) 'Marco   12
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4569767) 'Marco   12
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4571719) 'Marco   12
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4577051) 'Abril   09
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4577010) 'Abril   09
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4577053) 'Abril   09
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4566371) 'Abril   09
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4580345) 'Maio    14
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4578623) 'Maio    14
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4580387) 'Maio    14
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4565579) 'Maio    14
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4578980) 'Junho   11
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4578952) 'Junho   11
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4586827) 'Julho   09
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4586805) 'Julho   09
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4586768) 'Julho   09
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4592471) 'Agosto  12
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4592503) 'Agosto  12
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4598279) 'Setemb  08
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4598289) 'Setemb  08
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4601347) 'Outubro 13
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4601363) 'Outubro 13
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5000800) 'Novemb  10
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5000851) 'Novemb  10
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5001639) 'Novemb  10
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5000841) 'Novemb  10
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5001392) 'Novemb  10
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5001335) 'Novemb  10
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 4601275) 'Outubro 13
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5003228) 'Dezemb  08
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5003233) 'Dezemb  08
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5003165) 'Dezemb  08
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5003694) 'Dezemb  08
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5003667) 'Dezemb  08
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5003636) 'Dezemb  08
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5004233) 'Janeir 12 - 14/02/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5004951) 'Fevere 09 - 14/02/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5004307) 'Fevere 09 - 14/02/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5005392) 'Abril   14 - 13/03/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5004953) 'Abril   14 - 13/03/2015

        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5004289) 'Abril   14 - 13/03/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5005036) 'Abril   14 - 13/03/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5005089) 'Abril   14 - 13/03/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5005088) 'Abril   14 - 13/03/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5005563) 'Maio    12 - 17/11/2015

        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5005615) 'Junho   09 - 17/11/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5005633) 'Junho   09 - 17/11/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5006671) 'Julho   14 - 17/11/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5006728) 'Julho   14 - 17/11/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5006743) 'Julho   14 - 17/11/2015

        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5007233) 'Setemb  08 - 17/11/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5007236) 'Setemb  08 - 17/11/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5008605) 'Outubro 13 - 17/11/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5008244) 'Outubro 13 - 17/11/2015
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5008282) 'Outubro 13 - 17/11/2015

        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5009610) 'Novemb  10 - 26/01/2016
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5009621) 'Novemb  10 - 26/01/2016
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5008867) 'Novemb  10 - 26/01/2016
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5008890) 'Novemb  10 - 26/01/2016
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5010798) 'Novemb  10 - 26/01/2016

        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5010404) 'Dezemb  08 - 27/03/2016
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5010422) 'Dezemb  08 - 27/03/2016
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5011552) 'Fevere 10 - 27/03/2016
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5011529) 'Fevere 10 - 27/03/2016
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5011486) 'Fevere 10 - 27/03/2016

        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5012626) 'Marco   10 - 26/07/2016
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5012649) 'Marco   10 - 26/07/2016
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5012138) 'Marco   10 - 26/07/2016
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5012151) 'Marco   10 - 26/07/2016
        ' Appends whatever Last_RollupFix_KB holds when this line runs, so that value must be
        ' assigned before this method is called for the list to carry the intended KB. It is then
        ' sorted in with the rest, so its slot depends on its value.
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, Last_RollupFix_KB) 'Abril   10 - 26/07/2016
        'Added 16/04/2017 for April 2017
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5013999)
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5013637)
        ADD_UPDATE(NumberOfESU_updates, ESU_Updates, 5013620)

        ' Sorts slots 1 to 99 into ascending order, since entries were appended in release order
        ' rather than by number; for example 4552940 follows 4556843.
        Array.Sort(ESU_Updates, 1, NumberOfESU_updates)
    End Sub

    ''' <summary>
    ''' 22 ADD_UPDATE calls take the count from 0 to 22, so SSU_Updates needs at least 23 slots.
    ''' </summary>
    Public Sub Get_SSU_Updates()
        '=========================================================================
        SSU_Updates(0) = 1
        ' Resets the count so that the first ADD_UPDATE below writes slot 1 and repeated calls
        ' rebuild the list rather than extend it.
        NumberOfSSU_updates = 0
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 976902) 'Junho   17, 2014
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 2533552) 'Maio    19, 2015
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 3020369) 'Abril   15, 2015
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 3177467) 'Maio    17, 2016
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 4490628) 'Março   11, 2019
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 4516655) 'Maio    14. 2019
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 4523206) 'Junho   11, 2019
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 4531786) 'Outubro   8, 2019
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 4536952) 'Dezemb.   10, 2019
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 4537829) 'Maio   12, 2020
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 4550735) 'Julho   14, 2020
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 4550738) 'Julho   14, 2020
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 4555449) 'Agosto 9 2020
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 4562030) 'Julho   11, 2021
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 4565354) 'Outubro  10, 2021
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 4570673) 'Outubro  10, 2021
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 4580970) 'Janeiro  9, 2023
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 4592510) 'Maio  8, 2023
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 5004378) 'Dezemb. 14, 2021
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 5006749) 'julho 13, 2022
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 5010451) 'outubro 11, 2022
        ADD_UPDATE(NumberOfSSU_updates, SSU_Updates, 5011649) 'Janeiro 10, 2023

        ' The KBs above are already appended in ascending order, so this sort leaves them as they
        ' are. It still keeps slots 1 to 22 ascending if an entry is added out of order.
        Array.Sort(SSU_Updates, 1, NumberOfSSU_updates)
    End Sub

End Module
