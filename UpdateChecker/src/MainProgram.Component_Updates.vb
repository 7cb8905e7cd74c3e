' Fills a set of module-level arrays with KB update numbers, one array and one count per group,
' each filled by its own Get_ method. Every array is used from index 1 up to its count. Most of
' the arrays get the placeholder value 1 at index 0, and all but the BPA list are then sorted in
' ascending order over that 1-based range. The group P and Embedded lists depend on
' RSAT_is_installed, Foundation_is_Server and Foundation_is_Embedded, so those flags must be set
' before these two methods are called. The BPA list stores a KB number with a display name in each
' element.
Partial Module MainProgram


    ''' <summary>
    ''' Builds the group P list from 37 fixed entries and can add two more, so the array must have
    ''' room for index 39.
    ''' </summary>
    Public Sub Get_GroupP_Updates()

        GroupP_Updates(0) = 1 'Unused
        GroupP_Updates(1) = 981704 'For Windows 7
        GroupP_Updates(2) = 2460922 'For Windows 7
        GroupP_Updates(3) = 2489291 'For Windows 7
        GroupP_Updates(4) = 2514376 'For Windows 7
        GroupP_Updates(5) = 2526870 'For Windows 7
        GroupP_Updates(6) = 2537556 'For Windows 7
        GroupP_Updates(7) = 2550944 'For Windows 7
        GroupP_Updates(8) = 2551503 'For Windows 7
        GroupP_Updates(9) = 2553771 'For Windows 7
        GroupP_Updates(10) = 2561285 'For Windows 7
        GroupP_Updates(11) = 2581608 'For Windows 7
        GroupP_Updates(12) = 2603262 'For Windows 7
        GroupP_Updates(13) = 2622802 'For Windows 7
        GroupP_Updates(14) = 2642947 'For Windows 7
        GroupP_Updates(15) = 2653810 'For Windows 7
        GroupP_Updates(16) = 2675275 'For Windows 7
        GroupP_Updates(17) = 2673042 'For Windows 7
        GroupP_Updates(18) = 2693010 'For Windows 7
        GroupP_Updates(19) = 2717541 'For Windows 7
        GroupP_Updates(20) = 2791372 'For Windows 7
        GroupP_Updates(21) = 2842986 'For Windows 7
        GroupP_Updates(22) = 2864585 'For Windows 7
        GroupP_Updates(23) = 2866693 'For Windows 7
        GroupP_Updates(24) = 2867625 'For Windows 7
        GroupP_Updates(25) = 2869799 'For Windows 7
        GroupP_Updates(26) = 2875656 'For Windows 7
        GroupP_Updates(27) = 2904034 'For Windows 7
        GroupP_Updates(28) = 2897002
        GroupP_Updates(29) = 2912760 'For Windows 7
        GroupP_Updates(30) = 2924678 'For Windows 7
        GroupP_Updates(31) = 2932119
        GroupP_Updates(32) = 2934842 'For Windows 7
        GroupP_Updates(33) = 2936943 'For Windows 7
        GroupP_Updates(34) = 2937429 'For Windows 7
        GroupP_Updates(35) = 2953722 'For Windows 7
        GroupP_Updates(36) = 2917033
        GroupP_Updates(37) = 3159398 'For Windows 7
        ' The count equals the last filled index, because the entries run from 1 and index 0 is
        ' only a placeholder.
        NumberOfGroupP_updates = 37
        ' The two extra entries are added only when RSAT is not installed and the foundation is
        ' not a server. For example, with both flags False the count goes 37 to 38, 2738974 is
        ' stored at 38, the count goes to 39, and 2798787 is stored at 39. In every other case the
        ' list stays at 37 entries.
        If RSAT_is_installed = False And Foundation_is_Server = False Then
            NumberOfGroupP_updates = NumberOfGroupP_updates + 1
            GroupP_Updates(NumberOfGroupP_updates) = 2738974
            NumberOfGroupP_updates = NumberOfGroupP_updates + 1
            GroupP_Updates(NumberOfGroupP_updates) = 2798787
        End If
        ' Array.Sort with start 1 and length equal to the count sorts indexes 1 through the count
        ' in ascending order and leaves index 0 alone. The two conditional entries therefore end
        ' up in order among the fixed ones, not at the end.
        Array.Sort(GroupP_Updates, 1, NumberOfGroupP_updates)

    End Sub
    ''' <summary>
    ''' Fills the VM driver list. Its entries are not written in numeric order (3037623 comes before
    ''' 3004908), so the sort at the end is what puts them in order.
    ''' </summary>
    Public Sub Get_VMdriver_Updates()

        VMdriver_Updates(0) = 1 'Unused
        VMdriver_Updates(1) = 955484 'For Windows 7
        VMdriver_Updates(2) = 3037623
        VMdriver_Updates(3) = 3004908
        VMdriver_Updates(4) = 3024995
        VMdriver_Updates(5) = 3063283
        VMdriver_Updates(6) = 3071740
        VMdriver_Updates(7) = 3063109
        VMdriver_Updates(8) = 2519946 'For Windows 7
        VMdriver_Updates(9) = 2525835 'For Windows 7
        VMdriver_Updates(10) = 3158626
        VMdriver_Updates(11) = 3158627
        VMdriver_Updates(12) = 2761936
        VMdriver_Updates(13) = 4021918
        VMdriver_Updates(14) = 4072650
        NumberOfVMdriver_updates = 14
        ' This sorts the 14 entries in slots 1 to 14; the placeholder at 0 is outside that range.
        Array.Sort(VMdriver_Updates, 1, NumberOfVMdriver_updates)

    End Sub
    ''' <summary>
    ''' Fills the SNMP list with six entries and sorts slots 1 to 6 in the same way as the other
    ''' groups.
    ''' </summary>
    Public Sub Get_SNMP_Updates()

        SNMP_Updates(0) = 1 'Unused
        SNMP_Updates(1) = 2555958
        SNMP_Updates(2) = 2655244
        SNMP_Updates(3) = 2724629
        SNMP_Updates(4) = 2735433
        SNMP_Updates(5) = 2786454
        SNMP_Updates(6) = 2847635
        NumberOfSNMP_updates = 6
        Array.Sort(SNMP_Updates, 1, NumberOfSNMP_updates)

    End Sub
    ''' <summary>
    ''' Fills the MSMQ list. The last entry, 2824770, is smaller than 2829589 at slot 9, so after
    ''' the sort it sits at slot 9 and 2829589 moves to slot 10.
    ''' </summary>
    Public Sub Get_MSMQ_Updates()

        MSMQ_Updates(0) = 1 'Unused
        MSMQ_Updates(1) = 2491890 'For Windows 7
        MSMQ_Updates(2) = 2495655 'For Windows 7
        MSMQ_Updates(3) = 2554746 'For Windows 7
        MSMQ_Updates(4) = 2566230 'For Windows 7
        MSMQ_Updates(5) = 2656875 'For Windows 7
        MSMQ_Updates(6) = 2665875 'For Windows 7
        MSMQ_Updates(7) = 2688203 'For Windows 7
        MSMQ_Updates(8) = 2698152 'For Windows 7
        MSMQ_Updates(9) = 2829589 'For Windows 7
        MSMQ_Updates(10) = 2824770
        NumberOfMSMQ_updates = 10
        Array.Sort(MSMQ_Updates, 1, NumberOfMSMQ_updates)

    End Sub
    ''' <summary>
    ''' Fills the NFS list with 22 entries in slots 1 to 22 and sorts that range, so the count has
    ''' to be raised whenever a line is added.
    ''' </summary>
    Public Sub Get_NFS_Updates()

        NFS_Updates(0) = 1 'Unused
        NFS_Updates(1) = 2462576
        NFS_Updates(2) = 2485529
        NFS_Updates(3) = 2485543
        NFS_Updates(4) = 2532159
        NFS_Updates(5) = 2554414
        NFS_Updates(6) = 2563953
        NFS_Updates(7) = 2580164
        NFS_Updates(8) = 2626968
        NFS_Updates(9) = 2649107
        NFS_Updates(10) = 2662672
        NFS_Updates(11) = 2675625
        NFS_Updates(12) = 2684578
        NFS_Updates(13) = 2741602
        NFS_Updates(14) = 2761774
        NFS_Updates(15) = 2790978
        NFS_Updates(16) = 2846602
        NFS_Updates(17) = 2870015
        NFS_Updates(18) = 2874401
        NFS_Updates(19) = 2956990
        NFS_Updates(20) = 2957486
        NFS_Updates(21) = 2957486
        NFS_Updates(22) = 3043762

        NumberOfNFS_updates = 22
        Array.Sort(NFS_Updates, 1, NumberOfNFS_updates)

    End Sub
    ''' <summary>
    ''' Fills the ADFS list, which includes one entry whose comment names another product. All 16
    ''' entries are sorted by number, with no grouping by product.
    ''' </summary>
    Public Sub Get_ADFS_Updates()

        ADFS_Updates(0) = 1 'Unused
        ADFS_Updates(1) = 974408
        ADFS_Updates(2) = 2582103
        ADFS_Updates(3) = 2590030
        ADFS_Updates(4) = 2607496
        ADFS_Updates(5) = 2681584 'For Windows Server AppFabric
        ADFS_Updates(6) = 2790338
        ADFS_Updates(7) = 2843638
        ADFS_Updates(8) = 2843639
        ADFS_Updates(9) = 2861090
        ADFS_Updates(10) = 2868846
        ADFS_Updates(11) = 2896713
        ADFS_Updates(12) = 2975070
        ADFS_Updates(13) = 2989956
        ADFS_Updates(14) = 3003381
        ADFS_Updates(15) = 3062577
        ADFS_Updates(16) = 3094446

        NumberOfADFS_updates = 16
        Array.Sort(ADFS_Updates, 1, NumberOfADFS_updates)

    End Sub
    ''' <summary>
    ''' Fills the BPA list, whose elements each pair a kb number with a readable name. Index 0 gets
    ''' only a kb placeholder and no name.
    ''' </summary>
    Public Sub Get_BPA_Updates()

        BPA_Updates(0).kb = 1 'Unused
        BPA_Updates(1).kb = 977236
        BPA_Updates(1).name = "BPA for Dynamic Host Configuration Protocol (DHCP) server"
        BPA_Updates(2).kb = 977238
        BPA_Updates(2).name = "BPA for Hyper-V"
        BPA_Updates(3).kb = 977239
        BPA_Updates(3).name = "BPA for Network Policy and Access Services (NPAS)"
        BPA_Updates(4).kb = 979734
        BPA_Updates(4).name = "BPA for Remote Desktop Services (RDS) (update)"
        BPA_Updates(5).kb = 980360
        BPA_Updates(5).name = "BPA for Active Directory Domain Services (AD DS) (update)"
        BPA_Updates(6).kb = 981111
        BPA_Updates(6).name = "BPA for File Services"
        BPA_Updates(7).kb = 981390
        BPA_Updates(7).name = "BPA for Windows Server Update Services (WSUS)"
        BPA_Updates(8).kb = 981391
        BPA_Updates(8).name = "BPA for Active Directory Rights Management Service (ADRMS)"
        BPA_Updates(9).kb = 981392
        BPA_Updates(9).name = "BPA for Application Server"
        BPA_Updates(10).kb = 2386667
        BPA_Updates(10).name = "BPA for Application Server (update)"
        BPA_Updates(11).kb = 2485986
        BPA_Updates(11).name = "BPA for Hyper-V (update)"

        ' The BPA list is not sorted here, so entries stay in the order written. That order
        ' already runs upward by kb, from 977236 to 2485986, and each name stays with its own kb.
        ' A new entry must be placed in that order by hand.
        NumberOfBPA_updates = 11

    End Sub

    ''' <summary>
    ''' Fills the largest list, 151 driver-related updates. Many lines are out of numeric order, so
    ''' the ordering comes only from the final sort.
    ''' </summary>
    Public Sub Get_Driver_Updates()

        Driver_Updates(0) = 1 'Unused
        Driver_Updates(1) = 969744
        Driver_Updates(2) = 981156
        Driver_Updates(3) = 982018
        Driver_Updates(4) = 2277122
        Driver_Updates(5) = 2277904
        Driver_Updates(6) = 2319435
        Driver_Updates(7) = 2394535
        Driver_Updates(8) = 2401886
        Driver_Updates(9) = 2406705
        Driver_Updates(10) = 2416007
        Driver_Updates(11) = 2439181
        Driver_Updates(12) = 2459268
        Driver_Updates(13) = 2460912
        Driver_Updates(14) = 2460971
        Driver_Updates(15) = 2462317
        Driver_Updates(16) = 2470949
        Driver_Updates(17) = 2477042
        Driver_Updates(18) = 2484031
        Driver_Updates(19) = 2489036
        Driver_Updates(20) = 2489740
        Driver_Updates(21) = 2490742
        Driver_Updates(22) = 2494816
        Driver_Updates(23) = 2496290
        Driver_Updates(24) = 2505454
        Driver_Updates(25) = 2508054
        Driver_Updates(26) = 2509318
        Driver_Updates(27) = 2510190
        Driver_Updates(28) = 2511962
        Driver_Updates(29) = 2519922
        Driver_Updates(30) = 2519946
        Driver_Updates(31) = 2521624
        Driver_Updates(32) = 2522766
        Driver_Updates(33) = 2524249
        Driver_Updates(34) = 2524840
        Driver_Updates(35) = 2525835
        Driver_Updates(36) = 2526967
        Driver_Updates(37) = 2528984
        Driver_Updates(38) = 2529073
        Driver_Updates(39) = 2532531
        Driver_Updates(40) = 2536875
        Driver_Updates(41) = 2548124
        Driver_Updates(42) = 2549567
        Driver_Updates(43) = 2550978
        Driver_Updates(44) = 2581464
        Driver_Updates(45) = 2584475
        Driver_Updates(46) = 2589986
        Driver_Updates(47) = 2591462
        Driver_Updates(48) = 2599521
        Driver_Updates(49) = 2601456
        Driver_Updates(50) = 2614122
        Driver_Updates(51) = 2614956
        Driver_Updates(52) = 2615763
        Driver_Updates(53) = 2618535
        Driver_Updates(54) = 2619331
        Driver_Updates(55) = 2619836
        Driver_Updates(56) = 2621491
        Driver_Updates(57) = 2627052
        Driver_Updates(58) = 2632149
        Driver_Updates(59) = 2632472
        Driver_Updates(60) = 2636573
        Driver_Updates(61) = 2637924
        Driver_Updates(62) = 2640459
        Driver_Updates(63) = 2647878
        Driver_Updates(64) = 2661794
        Driver_Updates(65) = 2662288
        Driver_Updates(66) = 2662585
        Driver_Updates(67) = 2673977
        Driver_Updates(68) = 2674913
        Driver_Updates(69) = 2683549
        Driver_Updates(70) = 2684681
        ' Example of the ordering the sort handles: 2670762 at slot 71 is smaller than 2684681 at
        ' slot 70 and 2683549 at slot 69, so after sorting it comes before both.
        Driver_Updates(71) = 2670762
        Driver_Updates(72) = 2708549
        Driver_Updates(73) = 2712561
        Driver_Updates(74) = 2701894
        Driver_Updates(75) = 2703639
        Driver_Updates(76) = 2707135
        Driver_Updates(77) = 2708857
        Driver_Updates(78) = 2718576
        Driver_Updates(79) = 2720599
        Driver_Updates(80) = 2640309
        Driver_Updates(81) = 2654644
        Driver_Updates(82) = 2732487
        Driver_Updates(83) = 2727941
        Driver_Updates(84) = 2736469
        Driver_Updates(85) = 2740232
        Driver_Updates(86) = 2742516
        Driver_Updates(87) = 2727972
        Driver_Updates(88) = 2752407
        Driver_Updates(89) = 2755221
        Driver_Updates(90) = 2752538
        Driver_Updates(91) = 2768741
        Driver_Updates(92) = 2786667
        Driver_Updates(93) = 2754704
        Driver_Updates(94) = 2776366
        Driver_Updates(95) = 2798670
        Driver_Updates(96) = 2801662
        Driver_Updates(97) = 2821230
        Driver_Updates(98) = 2832829
        Driver_Updates(99) = 2834548
        Driver_Updates(100) = 2809097

        Driver_Updates(101) = 2851144
        Driver_Updates(102) = 2821052

        Driver_Updates(103) = 2795616
        Driver_Updates(104) = 2770436
        Driver_Updates(105) = 2663607
        Driver_Updates(106) = 2876213
        Driver_Updates(107) = 2877999
        Driver_Updates(108) = 2862330
        Driver_Updates(109) = 2862331
        Driver_Updates(110) = 2862335
        Driver_Updates(111) = 2868038
        Driver_Updates(112) = 2876391
        Driver_Updates(113) = 2884256
        Driver_Updates(114) = 2905407
        Driver_Updates(115) = 2892932
        Driver_Updates(116) = 2887069 'Denna uppdatering gäller Windows 7
        Driver_Updates(117) = 2828030
        Driver_Updates(118) = 3139399
        Driver_Updates(119) = 2869606
        Driver_Updates(120) = 2895729
        Driver_Updates(121) = 2900635
        Driver_Updates(122) = 2911204
        Driver_Updates(123) = 2922059
        Driver_Updates(124) = 2800095
        Driver_Updates(125) = 2931129
        Driver_Updates(126) = 2939652
        Driver_Updates(127) = 2961132
        Driver_Updates(128) = 2957560
        Driver_Updates(129) = 2958997
        Driver_Updates(130) = 2964073
        Driver_Updates(131) = 2966897
        Driver_Updates(132) = 2919139
        Driver_Updates(133) = 2979583
        Driver_Updates(134) = 2984640
        Driver_Updates(135) = 2990170
        Driver_Updates(136) = 2990372
        Driver_Updates(137) = 2996534
        Driver_Updates(138) = 2998530
        Driver_Updates(139) = 3004075
        Driver_Updates(140) = 2999802
        Driver_Updates(141) = 3026771
        Driver_Updates(142) = 3026773
        Driver_Updates(143) = 3027127
        Driver_Updates(144) = 3029604
        Driver_Updates(145) = 3027578
        Driver_Updates(146) = 3040017
        Driver_Updates(147) = 3056066

        Driver_Updates(148) = 3070714
        Driver_Updates(149) = 2921629
        Driver_Updates(150) = 3137061
        Driver_Updates(151) = 4016754

        ' The count must match the highest slot written (151 here). A smaller count leaves later
        ' entries outside the sorted range, and a larger one pulls unassigned slots into the sort.
        NumberOfDriver_updates = 151
        Array.Sort(Driver_Updates, 1, NumberOfDriver_updates)

    End Sub

    ''' <summary>
    ''' Fills the Embedded list only when the foundation is Embedded; otherwise the list has no
    ''' entries.
    ''' </summary>
    Public Sub Get_Embedded_Updates()

        Embedded_Updates(0) = 1 'Unused
        ' The count is set to 0 before the flag test, so a non-Embedded run reports zero entries
        ' even if slots from 1 upward still hold values.
        NumberOfEmbedded_updates = 0

        ' All 21 assignments, the count and the sort run only inside this branch, so the flag must
        ' already have its final value when this method is called.
        If Foundation_is_Embedded Then

            Embedded_Updates(1) = 2483177
            Embedded_Updates(2) = 2539566
            Embedded_Updates(3) = 2570814 'Denna uppdatering gäller Windows XP Embedded
            Embedded_Updates(4) = 2573437 'Denna uppdatering gäller Microsoft Windows XP Embedded
            Embedded_Updates(5) = 2573449 'Denna uppdatering gäller Microsoft Windows XP Embedded
            Embedded_Updates(6) = 2607560
            Embedded_Updates(7) = 2637530
            Embedded_Updates(8) = 2645895 ' "Denna uppdatering gäller Windows Embedded Standard 7 och Windows Server 2008 R2."
            Embedded_Updates(9) = 2649672 ' Denna uppdatering gäller WES7 och WEPOS 1.1
            Embedded_Updates(10) = 2663820
            Embedded_Updates(11) = 2664186
            Embedded_Updates(12) = 2685747
            Embedded_Updates(13) = 2691967
            Embedded_Updates(14) = 2721923

            Embedded_Updates(15) = 2654644
            ' denna uppdatering gäller Windows Server 2008 R2 (x64)
            Embedded_Updates(16) = 2728894
            Embedded_Updates(17) = 2487305
            Embedded_Updates(18) = 2862331
            Embedded_Updates(19) = 3139399
            Embedded_Updates(20) = 3168658
            'För Windows Embedded Standard 7 SP1
            Embedded_Updates(21) = 2534381

            ' Slot 21 is the last one written, so the count is 21. The sort then orders slots 1 to
            ' 21, including 2487305 and 2534381, which were written after larger values.
            NumberOfEmbedded_updates = 21 'Number of Embedded Updates

            Array.Sort(Embedded_Updates, 1, NumberOfEmbedded_updates)

        End If

    End Sub

    ''' <summary>
    ''' Fills the beta list with 29 entries. Unlike the other lists, no placeholder is written to
    ''' index 0, so only slots 1 to 29 are set here.
    ''' </summary>
    Public Sub Get_Beta_Updates()

        Beta_Updates(1) = 958644 'This is the vulnerability in 958687, and the files in this updates are the same
        Beta_Updates(2) = 958690
        Beta_Updates(3) = 960714
        Beta_Updates(4) = 974714
        Beta_Updates(5) = 961367
        Beta_Updates(6) = 962236
        Beta_Updates(7) = 2448827
        Beta_Updates(8) = 963027
        Beta_Updates(9) = 967062
        Beta_Updates(10) = 975517
        Beta_Updates(11) = 969897
        Beta_Updates(12) = 970858
        Beta_Updates(13) = 971180
        Beta_Updates(14) = 974293
        Beta_Updates(15) = 971961
        Beta_Updates(16) = 972407
        Beta_Updates(17) = 973346
        Beta_Updates(18) = 973540
        Beta_Updates(19) = 114094 'For Windows 7
        Beta_Updates(20) = 114499 'For Windows 7
        ' Slots 19 to 23 hold values far below the rest (114094, 114499, 123456, 674101, 675610).
        ' After the sort they occupy slots 1 to 5, ahead of 958644.
        Beta_Updates(21) = 123456
        Beta_Updates(22) = 675610 'For Microsoft Windows Update Agent 3.0 for Windows 7
        Beta_Updates(23) = 674101 'For Windows Update Agent 3.0 for Windows 7
        Beta_Updates(24) = 970419 'For Windows 7
        Beta_Updates(25) = 2650043 'ASLR dll files for Small Business Server 2011
        Beta_Updates(26) = 2908075 'Inte kompatibelt med Windows 7 N x64
        Beta_Updates(27) = 3066439 'För Windows POSReady 2009
        Beta_Updates(28) = 2932269 'For Windows WSS 2008
        Beta_Updates(29) = 3156424 'For Windows WSS 2008

        NumberOfBeta_updates = 29

        ' Sorts slots 1 to 29 and leaves index 0 as it is, so whatever that element holds is not
        ' moved into the sorted range.
        Array.Sort(Beta_Updates, 1, NumberOfBeta_updates)

    End Sub


End Module
