' Fills module-level lists of KB update numbers and flags installed entries in PackInput that must
' be reinstalled after an addition is installed. Each Get_ routine writes numbers into slots 1
' onward, leaves slot 0 at 1, and stores the count in a matching NumberOf variable. Most of them
' then sort slots 1 through that count, so the order in which slots are written does not matter as
' long as every slot in the range is written. Get_Other_Addition_Updates pairs a kb with a name at
' each index and is not sorted, and Get_DVD_Prohibition_Updates is not sorted either and appends
' extra numbers depending on two .NET flags, so those flags must be set before it runs.
' ADD_Partial_Updates reads Last_RollupFix_KB and PackInput rows 1 through DataLines, so both must
' be filled before it is called.
Partial Module MainProgram
    ''' <summary>
    ''' Writes 49 KB numbers into ADLDS_Updates and sorts them ascending, so readers can rely on
    ''' slots 1 through NumberOfADLDS_updates being in order. Slot 46 repeats the value of slot 34,
    ''' so after sorting the two copies sit next to each other.
    ''' </summary>
    Public Sub Get_ADLDS_Updates()

        ' Slot 0 lies outside the sorted range and keeps the value 1, as in every other list in
        ' this module.
        ADLDS_Updates(0) = 1
        ADLDS_Updates(1) = 975541
        ADLDS_Updates(2) = 2413670
        ADLDS_Updates(3) = 2458125
        ADLDS_Updates(4) = 2468316
        ADLDS_Updates(5) = 2500682
        ADLDS_Updates(6) = 2526455
        ADLDS_Updates(7) = 2545649
        ADLDS_Updates(8) = 3042816
        ADLDS_Updates(9) = 2580503

        ' Named constants serve as indices here. The sort range 1 to 49 assumes every slot in it
        ' is written, including the slots these constants address.
        ADLDS_Updates(SBS2011) = 2601626
        ADLDS_Updates(WSS2008) = 2616886
        ADLDS_Updates(WHS2011) = 2621146
        ADLDS_Updates(PosReady7) = 2641962
        ADLDS_Updates(ThinPC) = 2647644
        ADLDS_Updates(15) = 2665616
        ADLDS_Updates(16) = 2671874
        ADLDS_Updates(17) = 3012660
        ADLDS_Updates(18) = 2715011
        ADLDS_Updates(19) = 2777658
        ADLDS_Updates(20) = 2731254
        ADLDS_Updates(22) = 2772930
        ADLDS_Updates(23) = 2781048
        ADLDS_Updates(24) = 2682997
        ADLDS_Updates(26) = 2847777
        ADLDS_Updates(27) = 2846725
        ADLDS_Updates(28) = 2800945
        ADLDS_Updates(29) = 2868765
        ADLDS_Updates(30) = 2853587
        ADLDS_Updates(31) = 2898103
        ADLDS_Updates(32) = 2862304
        ADLDS_Updates(33) = 2912805
        ADLDS_Updates(34) = 2898997
        ADLDS_Updates(35) = 2913087
        ADLDS_Updates(36) = 2886087
        ADLDS_Updates(37) = 2955074
        ADLDS_Updates(38) = 2458215
        ADLDS_Updates(39) = 2912095
        ADLDS_Updates(40) = 2995635
        ADLDS_Updates(41) = 2589154
        ADLDS_Updates(42) = 2539513

        ADLDS_Updates(43) = 3160352
        ADLDS_Updates(44) = 3184471
        ADLDS_Updates(45) = 3198591
        ADLDS_Updates(46) = 2898997

        ' Slots 21 and 25 are written out of numeric order. The sort afterwards makes this
        ' harmless, but any slot in the range left unwritten would bring its old value into the
        ' sorted list.
        ADLDS_Updates(21) = 2462137


        ADLDS_Updates(47) = 2607863
        ADLDS_Updates(48) = 2656946

        ADLDS_Updates(49) = 2815860

        ADLDS_Updates(25) = 2934562

        ' The count equals the highest slot written, 49.
        NumberOfADLDS_updates = 49
        ' When Foundation_is_Server is True the count drops to 1, so only slot 1 (975541) lies in
        ' the counted range. Sorting a single element leaves it unchanged. Slots 2 to 49 still
        ' hold their values but lie beyond the count.
        If Foundation_is_Server = True Then NumberOfADLDS_updates = 1
        ' Array.Sort(array, index, length) sorts length elements starting at index. With a count
        ' of 49 this orders slots 1 through 49 ascending and never touches slot 0.
        Array.Sort(ADLDS_Updates, 1, NumberOfADLDS_updates)
    End Sub
    ''' <summary>
    ''' Collects the KB numbers tied to Type into a local list, then marks each installed PackInput
    ''' row with a matching KB as "ADD" and gives it a reinstall message. Type is passed ByRef but
    ''' is only read.
    ''' </summary>
    Public Sub ADD_Partial_Updates(ByRef Type As String)
        ' Serves as both the entry count and the last used index. It is incremented before each
        ' write, so entries start at slot 1 and slot 0 stays 0.
        Dim Available_Add_Partial_Updates As Integer = 0
        ' Has 101 slots (0 to 100); no case adds more than three entries.
        Dim Add_Partial_Updates(100) As Long

        ' Upper-casing Type lets literal cases such as "IE11" or "HYPER-V" match input in any
        ' casing. PlatformUpdate is upper-cased as well, but RDP80, RDP81 and the WinMan constants
        ' are compared as they stand. Those match only if their own text is already upper case. A
        ' Type that matches no case leaves the list empty, and nothing is flagged.
        Select Case Type.ToUpper
            ' The only case that adds three entries: two fixed KB numbers followed by
            ' Last_RollupFix_KB. The loops below then scan PackInput three times.
            Case PlatformUpdate.ToUpper


                Available_Add_Partial_Updates += 1
                Add_Partial_Updates(Available_Add_Partial_Updates) = 3156016
                Available_Add_Partial_Updates += 1
                Add_Partial_Updates(Available_Add_Partial_Updates) = 3156017
                Available_Add_Partial_Updates += 1
                Add_Partial_Updates(Available_Add_Partial_Updates) = Last_RollupFix_KB

            ' This and most later cases add only Last_RollupFix_KB, so for them the single latest
            ' rollup is the only row that can be flagged.
            Case "IE11"
                Available_Add_Partial_Updates += 1
                Add_Partial_Updates(Available_Add_Partial_Updates) = Last_RollupFix_KB

            Case "TELEMETRY2"
                Available_Add_Partial_Updates += 1
                Add_Partial_Updates(Available_Add_Partial_Updates) = Last_RollupFix_KB

            ' VB Select Case does not fall through, so "WUC" lands in this empty case and adds
            ' nothing. The loops below then run zero times and no row is flagged.
            Case "WUC"
            Case "ADFS"

                Available_Add_Partial_Updates += 1
                Add_Partial_Updates(Available_Add_Partial_Updates) = Last_RollupFix_KB
            Case "WIF"

                Available_Add_Partial_Updates += 1
                Add_Partial_Updates(Available_Add_Partial_Updates) = Last_RollupFix_KB
            Case RDP80, RDP81

                Available_Add_Partial_Updates += 1
                Add_Partial_Updates(Available_Add_Partial_Updates) = Last_RollupFix_KB
            Case "AD LDS"

                Available_Add_Partial_Updates += 1
                Add_Partial_Updates(Available_Add_Partial_Updates) = Last_RollupFix_KB
            Case WinMan30, WinMan40, WinMan51

                Available_Add_Partial_Updates += 1
                Add_Partial_Updates(Available_Add_Partial_Updates) = Last_RollupFix_KB

            Case "HYPER-V"

                Available_Add_Partial_Updates += 1
                Add_Partial_Updates(Available_Add_Partial_Updates) = Last_RollupFix_KB
            Case "ADFS"

                Available_Add_Partial_Updates += 1
                Add_Partial_Updates(Available_Add_Partial_Updates) = Last_RollupFix_KB
        End Select

        ' Each collected KB is checked against every PackInput row from 1 to DataLines, so the
        ' work is the entry count times DataLines. For example, "IE11" gives one entry and a
        ' single pass over the rows.
        For Local_Count = 1 To Available_Add_Partial_Updates
            For Data_Counter = 1 To DataLines
                ' Math.Abs lets a row whose KB is stored as a negative number still match the
                ' positive value in the list.
                If Math.Abs(PackInput(Data_Counter).KB) = Add_Partial_Updates(Local_Count) Then
                    ' String.Contains is case-sensitive and matches substrings, so any State
                    ' containing "Install" with that casing qualifies. Rows that fail this test
                    ' keep their existing status.
                    If PackInput(Data_Counter).State.Contains("Install") Then
                        PackInput(Data_Counter).StatusOfPack = "ADD"
                        ' Replaces any earlier info text on the row. The message quotes Type as
                        ' passed in, not the upper-cased form.
                        PackInput(Data_Counter).StatusInfoOfPack = "This update must be re-installed after installation of " & Type & ". "
                    End If
                End If
            Next Data_Counter
        Next Local_Count

    End Sub
    ''' <summary>
    ''' Writes five KB numbers into VPC_Updates and sorts slots 1 to 5.
    ''' </summary>
    Public Sub Get_VPC_Updates()

        VPC_Updates(0) = 1
        VPC_Updates(1) = 958559
        VPC_Updates(2) = 2519949
        VPC_Updates(4) = 2652034
        VPC_Updates(5) = 2697737
        ' Slot 3 is written after slots 4 and 5; the sort below puts all five in order regardless.
        VPC_Updates(3) = 2801466

        NumberOfVPC_updates = 5
        ' Sorts slots 1 to 5 ascending and leaves slot 0 at 1.
        Array.Sort(VPC_Updates, 1, NumberOfVPC_updates)
    End Sub
    ''' <summary>
    ''' Writes KB numbers into WIF_Updates up to the slot indexed by ThinPC, then sorts that range.
    ''' </summary>
    Public Sub Get_WIF_Updates()

        WIF_Updates(0) = 1
        WIF_Updates(1) = 974405
        WIF_Updates(2) = 2159360
        WIF_Updates(3) = 2503351
        WIF_Updates(4) = 2599538
        WIF_Updates(5) = 2607496
        WIF_Updates(6) = 2681584
        WIF_Updates(7) = 2790338
        WIF_Updates(8) = 2843638
        WIF_Updates(9) = 2896713

        WIF_Updates(SBS2011) = 2975070
        WIF_Updates(WSS2008) = 2989956
        WIF_Updates(WHS2011) = 3003381

        WIF_Updates(PosReady7) = 3062577
        WIF_Updates(ThinPC) = 3094446

        ' The count is the value of ThinPC itself, which is also the index of the last slot
        ' written above. The sorted range therefore ends exactly at that slot.
        NumberOfWIF_updates = ThinPC
        Array.Sort(WIF_Updates, 1, NumberOfWIF_updates)
    End Sub
    ''' <summary>
    ''' Writes 15 KB numbers into WUC_Updates and sorts them.
    ''' </summary>
    Public Sub Get_WUC_Updates()

        WUC_Updates(0) = 1
        WUC_Updates(1) = 949104
        WUC_Updates(2) = 982010
        WUC_Updates(3) = 2607070

        ' Slot 4 holds a smaller number than slot 3. Correct order comes only from the sort at the
        ' end.
        WUC_Updates(4) = 946928

        WUC_Updates(5) = 2887535
        WUC_Updates(6) = 3083324
        WUC_Updates(7) = 3083710

        WUC_Updates(8) = 3102810
        WUC_Updates(9) = 3112343

        WUC_Updates(SBS2011) = 3135445

        WUC_Updates(WSS2008) = 3050265
        WUC_Updates(WHS2011) = 2990214


        WUC_Updates(PosReady7) = 3138612

        WUC_Updates(ThinPC) = 3065987

        ' Slot 15 is written after the named-constant slots, and the count of 15 includes it.
        WUC_Updates(15) = 3075851

        NumberOfWUC_updates = 15
        ' Sorts slots 1 to 15 ascending and leaves slot 0 untouched.
        Array.Sort(WUC_Updates, 1, NumberOfWUC_updates)
    End Sub
    ''' <summary>
    ''' Fills Other_Addition_Updates with kb and name pairs at slots 1 to 83. The list is not
    ''' sorted, so index order is assignment order and each kb stays paired with the name at the
    ''' same index.
    ''' </summary>
    Public Sub Get_Other_Addition_Updates()
        ' Slot 0 gets kb 1 and no name; the counted range starts at slot 1.
        Other_Addition_Updates(0).kb = 1
        Other_Addition_Updates(1).kb = 917607
        Other_Addition_Updates(2).kb = 943790
        Other_Addition_Updates(3).kb = 969168
        Other_Addition_Updates(4).kb = 971033
        Other_Addition_Updates(5).kb = 974150
        Other_Addition_Updates(6).kb = 974674
        Other_Addition_Updates(7).kb = 976002
        Other_Addition_Updates(8).kb = 947821


        Other_Addition_Updates(9).kb = 2506143


        Other_Addition_Updates(SBS2011).kb = 2670838
        Other_Addition_Updates(WSS2008).kb = 2666914
        Other_Addition_Updates(WHS2011).kb = 2592687
        Other_Addition_Updates(PosReady7).kb = 2862019
        Other_Addition_Updates(ThinPC).kb = 2781512
        Other_Addition_Updates(15).kb = 2781498
        Other_Addition_Updates(16).kb = 2809900
        Other_Addition_Updates(17).kb = 2823180
        Other_Addition_Updates(18).kb = 2847932
        Other_Addition_Updates(19).kb = 2836502
        Other_Addition_Updates(20).kb = 2842230
        Other_Addition_Updates(21).kb = 2830615
        Other_Addition_Updates(22).kb = 2853777
        Other_Addition_Updates(23).kb = 2802886
        Other_Addition_Updates(24).kb = 2889748
        Other_Addition_Updates(25).kb = 2872047
        Other_Addition_Updates(26).kb = 2855269
        Other_Addition_Updates(27).kb = 2882659
        Other_Addition_Updates(28).kb = 2882780
        Other_Addition_Updates(29).kb = 2913152
        Other_Addition_Updates(30).kb = 2887064
        Other_Addition_Updates(31).kb = 2790621
        Other_Addition_Updates(32).kb = 2898202
        Other_Addition_Updates(33).kb = 2830477
        Other_Addition_Updates(34).kb = 2819745
        Other_Addition_Updates(35).kb = 2908518
        Other_Addition_Updates(36).kb = 2913751
        Other_Addition_Updates(37).kb = 2923545
        Other_Addition_Updates(38).kb = 2912390
        Other_Addition_Updates(39).kb = 2922514
        Other_Addition_Updates(40).kb = 2929755
        ' This kb also appears at slot 27, and both slots are named DirectAccess20. A search by kb
        ' that stops at the first hit gets the same name either way.
        Other_Addition_Updates(41).kb = 2882659
        Other_Addition_Updates(42).kb = 2939180
        Other_Addition_Updates(43).kb = 2939489
        Other_Addition_Updates(44).kb = 2925429
        Other_Addition_Updates(45).kb = 2891638
        Other_Addition_Updates(46).kb = 2964832
        Other_Addition_Updates(47).kb = 2959936
        Other_Addition_Updates(48).kb = 2932354
        Other_Addition_Updates(49).kb = 2964833
        Other_Addition_Updates(50).kb = 2984976
        Other_Addition_Updates(51).kb = 2984981
        Other_Addition_Updates(52).kb = 2994023
        Other_Addition_Updates(53).kb = 2998965
        Other_Addition_Updates(54).kb = 3005781
        Other_Addition_Updates(55).kb = 3020387
        Other_Addition_Updates(56).kb = 3020388
        Other_Addition_Updates(57).kb = 3024260
        Other_Addition_Updates(58).kb = 3036493
        Other_Addition_Updates(59).kb = 3036965
        Other_Addition_Updates(60).kb = 3035583

        Other_Addition_Updates(61).kb = 3042842
        Other_Addition_Updates(62).kb = 3042839
        Other_Addition_Updates(63).kb = 3045682
        Other_Addition_Updates(64).kb = 3069762
        Other_Addition_Updates(65).kb = 3070738
        Other_Addition_Updates(66).kb = 3075222
        Other_Addition_Updates(67).kb = 3075226
        Other_Addition_Updates(68).kb = 3081954
        Other_Addition_Updates(69).kb = 3134760

        Other_Addition_Updates(70).kb = 3109118
        Other_Addition_Updates(71).kb = 3126446
        Other_Addition_Updates(72).kb = 3094176

        Other_Addition_Updates(73).kb = 2646060
        Other_Addition_Updates(74).kb = 3125574
        Other_Addition_Updates(75).kb = 2952664

        Other_Addition_Updates(76).kb = 3150513


        Other_Addition_Updates(77).kb = 3173040
        Other_Addition_Updates(78).kb = 3090045


        Other_Addition_Updates(79).kb = 3156424
        Other_Addition_Updates(80).kb = 3191566

        Other_Addition_Updates(81).kb = 4493132
        Other_Addition_Updates(82).kb = 4524752
        Other_Addition_Updates(83).kb = 4578847

        ' Names are written in a second pass, and pairing depends only on using the same index as
        ' the kb above. Moving a kb to a new slot without moving its name would mislabel both
        ' slots.
        Other_Addition_Updates(1).name = WinHelp
        Other_Addition_Updates(2).name = Fmapi
        Other_Addition_Updates(3).name = MSAgent
        Other_Addition_Updates(4).name = WindowsActivation
        Other_Addition_Updates(5).name = NTBackup
        Other_Addition_Updates(6).name = NTBackup
        Other_Addition_Updates(7).name = BrowserChoice
        Other_Addition_Updates(8).name = SystemReadiness

        Other_Addition_Updates(9).name = WinMan30

        ' The named-constant slots here must be the same slots used for their kb values above;
        ' because both passes use the same constants, they line up.
        Other_Addition_Updates(SBS2011).name = PlatformUpdate
        Other_Addition_Updates(WSS2008).name = DirectAccess20
        Other_Addition_Updates(WHS2011).name = RDP80
        Other_Addition_Updates(PosReady7).name = RDP80

        Other_Addition_Updates(ThinPC).name = WinMan30

        Other_Addition_Updates(15).name = WinMan30
        Other_Addition_Updates(16).name = WinMan30
        Other_Addition_Updates(17).name = WinMan30
        Other_Addition_Updates(18).name = RDP80
        Other_Addition_Updates(19).name = PlatformUpdate

        Other_Addition_Updates(20).name = WinMan30
        Other_Addition_Updates(21).name = WinMan30
        Other_Addition_Updates(22).name = PlatformUpdate
        Other_Addition_Updates(23).name = WinMan30
        Other_Addition_Updates(24).name = WinMan30
        Other_Addition_Updates(25).name = WinMan30
        Other_Addition_Updates(26).name = DirectAccess20
        Other_Addition_Updates(27).name = DirectAccess20
        Other_Addition_Updates(28).name = PlatformUpdate
        Other_Addition_Updates(29).name = PlatformUpdate
        Other_Addition_Updates(30).name = WinMan30
        Other_Addition_Updates(31).name = EssConnector
        Other_Addition_Updates(32).name = PlatformUpdate
        Other_Addition_Updates(33).name = RDP81
        Other_Addition_Updates(34).name = WinMan40
        Other_Addition_Updates(35).name = RDP80

        Other_Addition_Updates(36).name = RDP81
        Other_Addition_Updates(37).name = RDP81
        Other_Addition_Updates(38).name = PlatformUpdate
        Other_Addition_Updates(39).name = PlatformUpdate
        Other_Addition_Updates(40).name = PlatformUpdate
        Other_Addition_Updates(41).name = DirectAccess20
        Other_Addition_Updates(42).name = RDP80
        Other_Addition_Updates(43).name = DirectAccess20
        Other_Addition_Updates(44).name = RDP81
        Other_Addition_Updates(45).name = WorkFolder
        Other_Addition_Updates(46).name = RDP81
        Other_Addition_Updates(47).name = LockdownManager
        Other_Addition_Updates(48).name = LockdownManager
        Other_Addition_Updates(49).name = RDP81
        Other_Addition_Updates(50).name = RDP80

        Other_Addition_Updates(51).name = RDP81
        Other_Addition_Updates(52).name = RDP81
        Other_Addition_Updates(53).name = RDP81
        Other_Addition_Updates(54).name = RDP81

        Other_Addition_Updates(55).name = RDP80
        Other_Addition_Updates(56).name = RDP81
        Other_Addition_Updates(57).name = RDP81

        Other_Addition_Updates(58).name = RDP80

        Other_Addition_Updates(59).name = RDP81
        Other_Addition_Updates(60).name = GetWindowsX
        Other_Addition_Updates(61).name = RDP81

        Other_Addition_Updates(62).name = RDP81


        Other_Addition_Updates(63).name = EssConnector
        Other_Addition_Updates(64).name = RDP80
        Other_Addition_Updates(65).name = RDP81
        Other_Addition_Updates(66).name = RDP80
        Other_Addition_Updates(67).name = RDP81
        Other_Addition_Updates(68).name = WorkFolder
        Other_Addition_Updates(69).name = WinMan50
        Other_Addition_Updates(70).name = WinMan40
        Other_Addition_Updates(71).name = RDP80
        Other_Addition_Updates(72).name = WinMan50
        Other_Addition_Updates(73).name = DisableCoreParking
        Other_Addition_Updates(74).name = SP2
        Other_Addition_Updates(75).name = Telemetry
        Other_Addition_Updates(76).name = Telemetry
        Other_Addition_Updates(77).name = GetWindowsX
        Other_Addition_Updates(78).name = GetWindowsX
        Other_Addition_Updates(79).name = WinMan51
        Other_Addition_Updates(80).name = WinMan51
        Other_Addition_Updates(81).name = end_of_support_Notify
        Other_Addition_Updates(82).name = end_of_support_Notify
        Other_Addition_Updates(83).name = Telemetry

        ' The count equals the last slot written. With no sort, a new pair must go at slot 84 and
        ' the count must be raised to match.
        NumberOfOther_Addition_updates = 83

    End Sub
    ''' <summary>
    ''' Writes 42 KB numbers into Cluster_Updates and sorts them.
    ''' </summary>
    Public Sub Get_Cluster_Updates()

        Cluster_Updates(0) = 1
        Cluster_Updates(1) = 2494016
        Cluster_Updates(2) = 2494162
        Cluster_Updates(3) = 2496034
        Cluster_Updates(4) = 2520235
        Cluster_Updates(5) = 2547363
        Cluster_Updates(6) = 2549448
        Cluster_Updates(7) = 2549472
        Cluster_Updates(8) = 2550886
        Cluster_Updates(9) = 2550894

        Cluster_Updates(SBS2011) = 2552040
        Cluster_Updates(WSS2008) = 2575625
        Cluster_Updates(WHS2011) = 2578113
        Cluster_Updates(PosReady7) = 2579052
        Cluster_Updates(ThinPC) = 2580360
        Cluster_Updates(15) = 2606025
        Cluster_Updates(16) = 2616514
        Cluster_Updates(17) = 2637197
        Cluster_Updates(18) = 2639032
        Cluster_Updates(19) = 2648385
        Cluster_Updates(20) = 2652013
        Cluster_Updates(21) = 2673129
        Cluster_Updates(22) = 2674551
        Cluster_Updates(23) = 2685891
        Cluster_Updates(24) = 2687646
        Cluster_Updates(25) = 2687741
        Cluster_Updates(26) = 2720218
        Cluster_Updates(27) = 2710487
        Cluster_Updates(28) = 2705759
        Cluster_Updates(29) = 2750820
        Cluster_Updates(30) = 2779069
        Cluster_Updates(31) = 2795696
        Cluster_Updates(32) = 2798093
        Cluster_Updates(33) = 2848444
        Cluster_Updates(34) = 2871803
        Cluster_Updates(35) = 2860142

        ' Repeats the value at slot 3. After sorting, the two copies are adjacent and both fall
        ' within the counted range.
        Cluster_Updates(36) = 2496034

        Cluster_Updates(37) = 3033918
        Cluster_Updates(38) = 2873531
        Cluster_Updates(39) = 2897770
        Cluster_Updates(40) = 2907244
        Cluster_Updates(41) = 2854082
        Cluster_Updates(42) = 2972254
        NumberOfCluster_updates = 42
        ' Sorts slots 1 to 42 ascending.
        Array.Sort(Cluster_Updates, 1, NumberOfCluster_updates)

    End Sub
    ''' <summary>
    ''' Writes four KB numbers into MediaServer_Updates and sorts them; they are already in
    ''' ascending order.
    ''' </summary>
    Public Sub Get_MediaServer_Updates()

        MediaServer_Updates(0) = 1
        MediaServer_Updates(1) = 963697
        MediaServer_Updates(2) = 970985
        MediaServer_Updates(3) = 2548133
        MediaServer_Updates(4) = 2556230

        NumberOfMediaServer_updates = 4
        Array.Sort(MediaServer_Updates, 1, NumberOfMediaServer_updates)

    End Sub
    ''' <summary>
    ''' Holds a single KB number. With a count of 1, the sort leaves the list unchanged.
    ''' </summary>
    Public Sub Get_iSCSI_TargetDisk_Updates()

        iSCSI_TargetDisk_Updates(0) = 1
        iSCSI_TargetDisk_Updates(1) = 2652137

        NumberOfiSCSI_TargetDisk_updates = 1
        Array.Sort(iSCSI_TargetDisk_Updates, 1, NumberOfiSCSI_TargetDisk_updates)

    End Sub
    ''' <summary>
    ''' Holds a single KB number. The sort over one slot leaves it as written.
    ''' </summary>
    Public Sub Get_remoteFx_Updates()

        remoteFX_Updates(0) = 1
        remoteFX_Updates(1) = 2523676

        NumberOfremoteFX_updates = 1
        Array.Sort(remoteFX_Updates, 1, NumberOfremoteFX_updates)


    End Sub
    ''' <summary>
    ''' Writes nine KB numbers into wmp_Network_sharing_Updates; they are written in ascending order
    ''' and sorted anyway.
    ''' </summary>
    Public Sub Get_wmp_Network_sharing_Updates()

        wmp_Network_sharing_Updates(0) = 1
        wmp_Network_sharing_Updates(1) = 2506628
        wmp_Network_sharing_Updates(2) = 2537203
        wmp_Network_sharing_Updates(3) = 2546868
        wmp_Network_sharing_Updates(4) = 2554231
        wmp_Network_sharing_Updates(5) = 2579686
        wmp_Network_sharing_Updates(6) = 2619260
        wmp_Network_sharing_Updates(7) = 2619339
        wmp_Network_sharing_Updates(8) = 2746119
        wmp_Network_sharing_Updates(9) = 2886127

        NumberOfwmp_Network_sharing_updates = 9
        Array.Sort(wmp_Network_sharing_Updates, 1, NumberOfwmp_Network_sharing_updates)

    End Sub
    ''' <summary>
    ''' Writes 31 KB numbers into HyperV_Updates and sorts them.
    ''' </summary>
    Public Sub Get_HyperV_Updates()

        HyperV_Updates(0) = 1
        HyperV_Updates(1) = 2263829
        HyperV_Updates(2) = 2496089
        HyperV_Updates(3) = 2517329
        HyperV_Updates(4) = 2521348
        ' Slot 5 is larger than the slots after it and moves to the end of the sorted range.
        HyperV_Updates(5) = 3108604
        HyperV_Updates(6) = 2526776
        HyperV_Updates(7) = 2547551
        HyperV_Updates(8) = 2550569
        HyperV_Updates(9) = 2568088

        HyperV_Updates(SBS2011) = 2586470
        HyperV_Updates(WSS2008) = 2587660
        HyperV_Updates(WHS2011) = 2608694
        HyperV_Updates(PosReady7) = 2636573
        HyperV_Updates(ThinPC) = 2661530
        HyperV_Updates(15) = 2665347
        HyperV_Updates(16) = 2666703
        HyperV_Updates(17) = 2668084
        HyperV_Updates(18) = 2698672
        HyperV_Updates(19) = 2711771
        HyperV_Updates(20) = 2711774
        HyperV_Updates(21) = 2734056
        HyperV_Updates(22) = 2744129
        HyperV_Updates(23) = 2712156
        HyperV_Updates(24) = 2740390
        HyperV_Updates(25) = 2752183
        HyperV_Updates(26) = 2755221
        HyperV_Updates(27) = 2776366

        HyperV_Updates(28) = 3046339
        HyperV_Updates(29) = 3000435
        HyperV_Updates(30) = 3002650
        HyperV_Updates(31) = 3016331
        NumberOfHyperV_updates = 31
        Array.Sort(HyperV_Updates, 1, NumberOfHyperV_updates)

    End Sub
    ''' <summary>
    ''' Writes 41 KB numbers into IIS_Updates. Several of them are out of order (slot 31 is larger
    ''' than slot 32), so the final sort is what makes the list ascending.
    ''' </summary>
    Public Sub Get_IIS_Updates()
        IIS_Updates(0) = 1
        IIS_Updates(1) = 2428216
        IIS_Updates(2) = 2467528
        IIS_Updates(3) = 2489256
        IIS_Updates(4) = 2503820
        IIS_Updates(5) = 2519454
        IIS_Updates(6) = 2520513
        IIS_Updates(7) = 2522807
        IIS_Updates(8) = 2550766
        IIS_Updates(9) = 2551090

        IIS_Updates(SBS2011) = 2551687
        IIS_Updates(WSS2008) = 2560289
        IIS_Updates(WHS2011) = 2566314
        IIS_Updates(PosReady7) = 2581719
        IIS_Updates(ThinPC) = 2587894
        IIS_Updates(15) = 2593591
        IIS_Updates(16) = 2594586
        IIS_Updates(17) = 2597665
        IIS_Updates(18) = 2618752
        IIS_Updates(19) = 2618982
        IIS_Updates(20) = 2646735
        IIS_Updates(21) = 2646886
        IIS_Updates(22) = 2672277
        IIS_Updates(23) = 2682616
        IIS_Updates(24) = 2684600
        IIS_Updates(25) = 2685051
        IIS_Updates(26) = 2708075
        IIS_Updates(27) = 2714823
        IIS_Updates(28) = 2708585
        IIS_Updates(29) = 2723776
        IIS_Updates(30) = 2724306
        IIS_Updates(31) = 2763973
        IIS_Updates(32) = 2716513
        IIS_Updates(33) = 2719033
        IIS_Updates(34) = 2873013
        IIS_Updates(35) = 2870705
        IIS_Updates(36) = 2897066
        IIS_Updates(37) = 2877816
        IIS_Updates(38) = 2895312
        IIS_Updates(39) = 2888853

        IIS_Updates(40) = 3023569
        IIS_Updates(41) = 3030736

        NumberOfIIS_updates = 41
        Array.Sort(IIS_Updates, 1, NumberOfIIS_updates)
    End Sub
    ''' <summary>
    ''' Builds DVD_Prohibition_updates without sorting, so the slots keep assignment order.
    ''' Depending on the .NET flags, the count ends at 22, 32 or 37.
    ''' </summary>
    Public Sub Get_DVD_Prohibition_Updates()
        DVD_Prohibition_updates(0) = 1
        ' Some numbers here also appear in Other_Addition_Updates, for example 947821 in slot 8
        ' there and 2802886 in slot 23.
        DVD_Prohibition_updates(1) = 947821
        DVD_Prohibition_updates(2) = 2533552
        DVD_Prohibition_updates(3) = 2603229
        DVD_Prohibition_updates(4) = 999158
        DVD_Prohibition_updates(5) = 999159
        DVD_Prohibition_updates(6) = 2685811
        DVD_Prohibition_updates(7) = 2685813
        DVD_Prohibition_updates(8) = 2654644

        DVD_Prohibition_updates(9) = 2809215

        DVD_Prohibition_updates(SBS2011) = 2802886
        DVD_Prohibition_updates(WSS2008) = 2862331
        DVD_Prohibition_updates(WHS2011) = 3046269

        DVD_Prohibition_updates(PosReady7) = 3035583

        DVD_Prohibition_updates(ThinPC) = 3072595

        DVD_Prohibition_updates(15) = 3139399
        DVD_Prohibition_updates(16) = 974408
        DVD_Prohibition_updates(17) = 2529073
        DVD_Prohibition_updates(18) = 4016754
        DVD_Prohibition_updates(19) = 3177467
        DVD_Prohibition_updates(20) = 4099950
        DVD_Prohibition_updates(21) = 3020369
        DVD_Prohibition_updates(22) = 3184143
        ' Base count before the conditional appends. Each append increments the count first, so
        ' the first appended number lands in slot 23.
        Number_Of_DVD_Prohibition_updates = 22

        ' Runs only when dotNet4x_is_installed is False. It appends ten numbers, slots 23 to 32,
        ' all of which also appear in Other_Addition_Updates.
        If dotNet4x_is_installed = False Then
            Number_Of_DVD_Prohibition_updates += 1
            DVD_Prohibition_updates(Number_Of_DVD_Prohibition_updates) = 2506143
            Number_Of_DVD_Prohibition_updates += 1
            DVD_Prohibition_updates(Number_Of_DVD_Prohibition_updates) = 2781512
            Number_Of_DVD_Prohibition_updates += 1
            DVD_Prohibition_updates(Number_Of_DVD_Prohibition_updates) = 2781498
            Number_Of_DVD_Prohibition_updates += 1
            DVD_Prohibition_updates(Number_Of_DVD_Prohibition_updates) = 2809900
            Number_Of_DVD_Prohibition_updates += 1
            DVD_Prohibition_updates(Number_Of_DVD_Prohibition_updates) = 2823180
            Number_Of_DVD_Prohibition_updates += 1
            DVD_Prohibition_updates(Number_Of_DVD_Prohibition_updates) = 2842230
            Number_Of_DVD_Prohibition_updates += 1
            DVD_Prohibition_updates(Number_Of_DVD_Prohibition_updates) = 2830615
            Number_Of_DVD_Prohibition_updates += 1
            DVD_Prohibition_updates(Number_Of_DVD_Prohibition_updates) = 2889748
            Number_Of_DVD_Prohibition_updates += 1
            DVD_Prohibition_updates(Number_Of_DVD_Prohibition_updates) = 2872047
            Number_Of_DVD_Prohibition_updates += 1
            DVD_Prohibition_updates(Number_Of_DVD_Prohibition_updates) = 2887064

            ' Nested inside the 4.x check, so it runs only when both flags are False; it adds five
            ' more numbers in slots 33 to 37. If dotNet4x_is_installed is True, this block is
            ' skipped whatever dotNet45_is_installed holds.
            If dotNet45_is_installed = False Then

                Number_Of_DVD_Prohibition_updates += 1
                DVD_Prohibition_updates(Number_Of_DVD_Prohibition_updates) = 2819745
                Number_Of_DVD_Prohibition_updates += 1
                DVD_Prohibition_updates(Number_Of_DVD_Prohibition_updates) = 3134760

                Number_Of_DVD_Prohibition_updates += 1
                DVD_Prohibition_updates(Number_Of_DVD_Prohibition_updates) = 3094176
                Number_Of_DVD_Prohibition_updates += 1
                DVD_Prohibition_updates(Number_Of_DVD_Prohibition_updates) = 3109118
                Number_Of_DVD_Prohibition_updates += 1
                DVD_Prohibition_updates(Number_Of_DVD_Prohibition_updates) = 3156424
            End If
        End If

    End Sub
    ''' <summary>
    ''' Writes eight KB numbers into SUA_Updates and sorts slots 1 to 8; they are already written in
    ''' ascending order.
    ''' </summary>
    Public Sub Get_SUA_Updates()
        SUA_Updates(0) = 1
        SUA_Updates(1) = 2360829
        SUA_Updates(2) = 2639164
        SUA_Updates(3) = 2640130
        SUA_Updates(4) = 2675614
        SUA_Updates(5) = 2786401
        SUA_Updates(6) = 2887519
        SUA_Updates(7) = 3013102
        SUA_Updates(8) = 3042826
        NumberOfSUA_updates = 8
        Array.Sort(SUA_Updates, 1, NumberOfSUA_updates)
    End Sub


End Module
