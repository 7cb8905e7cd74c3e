' Builds the module-wide lists of update numbers that the rest of the program consults, keeps the
' superseded and update-link tables, and gathers and tidies the direct download links. Every list
' builder uses the same layout: slot 0 of its array holds 1, the counter starts at 0, and each
' entry increments the counter before writing, so entries sit at indexes 1 to count. Most builders
' then sort just that range, leaving slot 0 in place. Get_SatisfyWU_Updates reads detected system
' flags and an options checkbox, so those must be set before it is called. Get_Direct_Links resets
' its counter, collects links from DownloadLinks, rewrites their hosts through RepaceLink, and
' reorders them by update number.
Partial Module MainProgram

    ''' <summary>
    ''' Maps a name to a numeric code by dropping its first seven characters and looking up the rest
    ''' in Embedded_Feature_packs. A found position above zero yields 9769321000 plus that position;
    ''' for example, position 3 gives 9769321003. Every other case returns 976932. The result is a
    ''' Long because the offset codes do not fit in an Integer.
    ''' </summary>
    Public Function Get_Embedded_Feature_pack_index(ByRef Name As String) As Long
        Dim FoundationFlag As Long = 976932
        Dim NeueFoundationFlag = FoundationFlag

        ' Mid is 1-based, so this keeps everything from the eighth character on. A name of seven
        ' characters or fewer leaves an empty string, which only matches an empty entry in the
        ' array.
        Dim KurzerName = Mid(Name, 8)
        Dim index As Integer = Array.IndexOf(Embedded_Feature_packs, KurzerName)
        ' Array.IndexOf returns -1 on a miss, but the test is "> 0", so a match at position 0 also
        ' falls through to the plain value.
        If index > 0 Then
            NeueFoundationFlag = 9769321000 + index
        Else
            NeueFoundationFlag = FoundationFlag
        End If

        Return NeueFoundationFlag
    End Function

    ''' <summary>
    ''' Fills LP_related_update with a fixed set of update numbers, plus the current value of
    ''' Last_RollupFix_KB. NumberOfLP_related_Updates ends equal to the index of the last entry. The
    ''' array must have room for that many entries plus slot 0.
    ''' </summary>
    Public Sub Get_LP_related_Updates()

        ' Resetting the counter to 0 means repeated calls overwrite the list from the start
        ' instead of appending to it. Slot 0 gets 1 and is never treated as a list entry.
        NumberOfLP_related_Updates = 0
        LP_related_update(NumberOfLP_related_Updates) = 1

        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 917607
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 958559
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 958830
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 963697
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 968211
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 968212
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 969168
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 970985
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 974150
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 974405
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 974408
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 974674
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 975541
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 977236
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 977238
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 977239
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 979734
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 980360
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 981111
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 981390
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 981391
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 981392
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 982861

        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2386667
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2390772
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2460765
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2460767
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2483139
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2506143
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2548133
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2549661

        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2574819
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2592687
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2647644
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2652137
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2666914
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2670838
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2685811
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2685813
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2718695

        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2750841
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2781270
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2781272
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2781274
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2790338
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2790621
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2819745
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2830477
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2830615

        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2841134

        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2887064
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2887535
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2891638
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2898851
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2922852
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2959936
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 2990184
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3109118
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3124275
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3125574

        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3134760
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3154070
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3154518
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3159398
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3161102

        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3168658
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3172605
        NumberOfLP_related_Updates += 1
        ' No Array.Sort runs at the end of this method, so the list keeps insertion order. Here,
        ' for example, 3170735 comes after 3172605, so callers cannot rely on the list being in
        ' ascending order.
        LP_related_update(NumberOfLP_related_Updates) = 3170735

        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3184143
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3198591
        NumberOfLP_related_Updates += 1
        ' The entry is read from Last_RollupFix_KB at call time, so it must be set before this
        ' method runs. If it is still 0, a zero entry lands in the list.
        LP_related_update(NumberOfLP_related_Updates) = Last_RollupFix_KB
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3210131
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3191566
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3217125


        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 4014565

        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 4056894
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 4056897
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 4054998

        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 4505050

        NumberOfLP_related_Updates += 1
        ' Several numbers from this point on also appear in the SatisfyWU list, and 968211 and
        ' 968212 also appear in the permanent list. Any one number can therefore belong to more
        ' than one list.
        LP_related_update(NumberOfLP_related_Updates) = 2732059
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3004375
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3042058
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3060716
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3068708
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3071756
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3080079
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3080149

        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3126587
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3126593
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3138612
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 3175024
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 4020513
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 4014504
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 4023136  '2021-12 Security Monthly
        NumberOfLP_related_Updates += 1
        LP_related_update(NumberOfLP_related_Updates) = 4483187
    End Sub


    ''' <summary>
    ''' Fills Permanent_update with a fixed set of update numbers and leaves them sorted in
    ''' ascending order at indexes 1 to NumberOfPermanent_updates.
    ''' </summary>
    Public Sub Get_Permanent_Updates()
        NumberOfPermanent_updates = 0
        ' Slot 0 holds 1, the same convention as the other lists. The sort below starts at index
        ' 1, so this value is never moved.
        Permanent_update(NumberOfPermanent_updates) = 1
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 2546250
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 2884256
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 976902
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 2533552
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 3020369
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 3020370
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 3177467
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 4490628 '2019-03 Servicing Stack Update for Windows 7 and Windows Server 2008 R2: March 12, 2019
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 4516655 '2019-06 Servicing stack update for Windows 7 SP1 Embedded
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 4523206 '2019-09 Servicing stack update for windows 7 SP1 and WS08R2 SP1: September 10, 2019
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 4531786 '2019-12
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 4536952 '2020-07
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 4537829 '2020-08
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 4550735 '2020-12
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 4550738 '2020-12
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 4555449 '2021-01
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 4562030 '2021-02
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 4565354 '2021-03 Servicing stack update for Windows 7 SP1 and Windows Server 2008 R2 SP1: March 9, 2021
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 4570673 '2021-04 Servicing stack update for Windows 7 SP1 and Windows Server 2008 R2 SP1: April 15, 2021
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 4580970 '2021-06 Servicing stack update for Windows 7 SP1 and Windows Server 2008 R2 SP1: June 8, 2021
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 4592510 '2021-08 servicing stack update for Windows 7 SP1 and Windows Server 2008 R2 SP1: August 10, 2021
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 5004378 '2022-03 Servicing stack update for Windows 7 SP1 and Windows Server 2008 R2 SP1: March 8, 2022
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 5006749 '2022-04 Servicing stack update for Windows 7 SP1 and Windows Server 2008 R2 SP1: April 13, 2022
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 5010451 '2022-06 Servicing stack update for Windows 7 SP1 and Windows Server 2008 R2 SP1
        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 5011649 '2022-07 Servicing stack update for Windows 7 SP1 and Windows Server 2008 R2 SP1

        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 4528069 '2019-10 IE 11 Cumulative Update

        NumberOfPermanent_updates += 1
        ' Entries may be added in any order here because the sort at the end arranges them.
        Permanent_update(NumberOfPermanent_updates) = 968211

        NumberOfPermanent_updates += 1
        Permanent_update(NumberOfPermanent_updates) = 968212
        ' Array.Sort(array, index, length) sorts `length` items starting at `index`. Because the
        ' counter equals the last filled index, this covers exactly 1 to count. With the 28
        ' entries above, 968211 ends at index 1, 968212 at index 2, and 976902 at index 3.
        Array.Sort(Permanent_update, 1, NumberOfPermanent_updates)

    End Sub

    ''' <summary>
    ''' Builds SatisfyWU_Updates from the detected system: edition, architecture, installed
    ''' components and prior updates, plus the options checkbox on getop2. Every flag is read when
    ''' the method runs, so a call made before detection finishes yields a different list. The list
    ''' is sorted at the end, like the permanent list.
    ''' </summary>
    Public Sub Get_SatisfyWU_Updates()
        ' This local starts False and nothing in this method assigns it, so every condition below
        ' that tests it is decided by its other terms.
        Dim foundation_is_installed_V6reg As Boolean = False

        ' Slot 0 is written before the counter is reset, which has the same effect as the other
        ' builders: sentinel at 0 and entries from 1.
        SatisfyWU_Updates(0) = 1
        NumberOfSatisfyWU_Updates = 0

        'Updates for Windows Update readiness
        If Foundation_is_Embedded = False Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2545698
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2547666
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2761217
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2732059
        End If
        NumberOfSatisfyWU_Updates += 1
        SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2667402

        If Foundation_is_SBS2011 = True Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2757007
        End If
        If Foundation_is_WSS2008 = True Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2630436
        End If
        If Foundation_is_WMS2011 = True Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2518869
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2564958
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2618451
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2654428
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2552343
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2836942
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2660075
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2840149
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2656356
        End If

        ' Besides adding the entry, this sets the module flag Install_2574819. The method only
        ' ever sets that flag to True, so a True left by an earlier call stays True here even if
        ' the condition is now false.
        If RDP81_is_installed = False And RDP80_is_installed = False Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2574819
            Install_2574819 = True
        End If

        If Foundation_is_x64 = True And Foundation_is_Embedded = False Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2603229
        End If

        NumberOfSatisfyWU_Updates += 1
        SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2698365


        If Foundation_is_Embedded = False Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2729094
        End If
        If Foundation_is_Server = False And Foundation_is_Embedded = False Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2773072
        End If
        If WinMan30_is_installed = True Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2823180
        End If
        ' The entry is added if any one of three things holds: the platform update is present, the
        ' system is embedded, or it is a server that is not a core install.
        If PlatformUpdate_is_installed = True Or Foundation_is_Embedded = True Or (Foundation_is_Server = True And Foundation_is_W2008R2CORE = False) Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2834140
        End If

        '2852386 is for WS2008R2 only and does not satisfy Windows Update
        If Foundation_is_Embedded = False Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2894844
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2862330
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2919469
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2970228
        End If

        ' On x64, any one of the four WinMan flags is enough to add this entry.
        If Foundation_is_x64 = True And (WinMan30_is_installed = True Or WinMan40_is_installed = True Or WinMan50_is_installed = True Or WinMan51_is_installed = True) Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2809215
        End If
        NumberOfSatisfyWU_Updates += 1
        SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2984972

        If Foundation_is_Embedded = False Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3004375
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3006137
        End If
        If Foundation_is_Server = True Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3018238
        End If
        NumberOfSatisfyWU_Updates += 1
        SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3042058
        If Foundation_is_Server = True Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3054205
        End If
        NumberOfSatisfyWU_Updates += 1
        SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3060716
        If Foundation_is_x86 = True Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3061518
        End If
        ' AndAlso short-circuits, so ADFS_is_installed is read only when the system is a server.
        If Foundation_is_Server = True AndAlso ADFS_is_installed = True Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3062577
        End If
        NumberOfSatisfyWU_Updates += 1
        SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3071756
        If Foundation_is_Embedded = False Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3068708
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3080149
        End If
        If Foundation_is_Embedded = False Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3102429
        End If
        NumberOfSatisfyWU_Updates += 1
        SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3126587

        ' And binds tighter than Or, so the entry is left out only when
        ' BRITENIX_updates_for_current_System is True and the machine is not in a domain.
        ' IsInDomain is called in every case, because Or and And do not short-circuit.
        If BRITENIX_updates_for_current_System = False Or BRITENIX_updates_for_current_System = True And IsInDomain() = True Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3000483
        End If
        If IE10_is_installed = True Or IE9_is_installed = True Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3124275 'install even when ESU option is not selected
        End If
        ' For a client on x64 with the preview checkbox cleared, 3124280 is also added inside the
        ' checkbox block below. Array.Sort keeps duplicates, so a system for which both conditions
        ' hold would list it twice.
        If Foundation_is_Server = True Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3124280
        End If
        NumberOfSatisfyWU_Updates += 1
        SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 4019990

        ' The checkbox is read directly from the getop2 form. Its state at call time decides
        ' whether these entries are included, so the list must be rebuilt after the user changes
        ' it.
        If getop2.CheckBox_Remove_preview_SatisfyWU.Checked = False Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2676562
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3123479
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2813347
            If IE11_is_installed = True Then
                NumberOfSatisfyWU_Updates += 1
                SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3185319
            End If
        End If

        If Foundation_is_Server = False Then
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3150513
        End If

        NumberOfSatisfyWU_Updates += 1
        SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 5010798

        ' Everything in this block depends on the preview checkbox being cleared. Entries outside
        ' it are unaffected by the checkbox.
        If getop2.CheckBox_Remove_preview_SatisfyWU.Checked = False Then
            ' The three nested tests must all pass, together with the outer checkbox test, before
            ' the entry is added. A server or a PosReady7 foundation never gets it.
            If (Telemetry_is_installed = True Or foundation_is_installed_V6reg = True) And Foundation_is_Server = False Then
                If foundation_is_installed_V6reg = True Or ESU_Updates_are_installed = True Then
                    If Foundation_is_PosReady7 = False Then
                        NumberOfSatisfyWU_Updates += 1
                        SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2952664
                    End If
                End If
            End If

            If Foundation_is_Client = True And Foundation_is_x64 = True Then
                NumberOfSatisfyWU_Updates += 1
                SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3124280
            End If

            If Foundation_is_x64 = True Then
                NumberOfSatisfyWU_Updates += 1
                SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 2846960
            End If

            If Foundation_is_Embedded = False Then
                NumberOfSatisfyWU_Updates += 1
                SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3118401
            End If

            If Foundation_is_x64 = True Then
                NumberOfSatisfyWU_Updates += 1
                SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3076949
            End If
            NumberOfSatisfyWU_Updates += 1
            SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 3080079

            ' Needs KB4474419 together with at least one of the two other listed updates. Since
            ' And and Or do not short-circuit, all three flags are evaluated every time.
            If KB4474419_is_Installed = True And (KB4490628_is_Installed = True Or KB5011649_is_Installed = True) Then
                NumberOfSatisfyWU_Updates += 1
                SatisfyWU_Updates(NumberOfSatisfyWU_Updates) = 4532945 '2019-10 VBScript scripting language
            End If
        End If

        ' Sorts indexes 1 to count in ascending order. Duplicates stay side by side, and slot 0
        ' keeps its value.
        Array.Sort(SatisfyWU_Updates, 1, NumberOfSatisfyWU_Updates)

    End Sub

    ''' <summary>
    ''' Sets up LDR_Updates_to_Keep as an empty list that follows the same sentinel-and-counter
    ''' layout as the other lists. With a count of 0, the sort call is given a length of zero and
    ''' changes nothing.
    ''' </summary>
    Public Sub Get_LDR_Updates_to_keep()
        LDR_Updates_to_Keep(0) = 1
        NumberOfLDR_Updates_to_Keep = 0
        Array.Sort(LDR_Updates_to_Keep, 1, NumberOfLDR_Updates_to_Keep)
    End Sub

    ''' <summary>
    ''' Appends one record to Superseded. Because the counter is incremented first, the first call
    ''' after AnzSuperseded is reset to 0 writes slot 1. No bounds check is made, so the array must
    ''' already be large enough.
    ''' </summary>
    Public Sub Set_Superseded(ByRef KB As Long, ByRef Newest As String, Optional ByRef Version As Object = Nothing)
        AnzSuperseded += 1
        With Superseded(AnzSuperseded)
            .Nr = KB
            .Newest = Newest
            ' When Version is omitted, .Version is not assigned and keeps whatever that slot
            ' already held. Otherwise CInt converts the value, which throws on a string that is
            ' not numeric and rounds fractions to the nearest even integer.
            If Not Version Is Nothing Then
                .Version = CInt(Version)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Appends one number with its x64 and x86 links to Update_Link, using the same pre-increment
    ''' rule as Set_Superseded: entries start at slot 1, and the array must have room.
    ''' </summary>
    Public Sub Set_UpdateLinks(ByRef KB As Long, ByRef x64 As String, ByRef x86 As String)
        AnzUpdateLinks += 1
        With Update_Link(AnzUpdateLinks)
            .Nr = KB
            .x64 = x64
            .x86 = x86
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds Direct_Link in three steps: collect, rewrite the hosts, then sort by update number.
    ''' The final step resizes the array to exactly AnzDirectLinks + 1 slots.
    ''' </summary>
    Public Sub Get_Direct_Links()
        ' The counter is reset before collecting. Whatever the DownloadLinks methods leave in
        ' AnzDirectLinks then sets how many slots are rewritten and sorted below.
        AnzDirectLinks = 0
        DownloadLinks.Get_Direct_Links_09()
        DownloadLinks.Get_Direct_Links_20_23()
        DownloadLinks.Get_Direct_Links_24()
        DownloadLinks.Get_Direct_Links_250()
        DownloadLinks.Get_Direct_Links_255()
        DownloadLinks.Get_Direct_Links_260()
        DownloadLinks.Get_Direct_Links_265()
        DownloadLinks.Get_Direct_Links_270()
        DownloadLinks.Get_Direct_Links_275()
        DownloadLinks.Get_Direct_Links_280()
        DownloadLinks.Get_Direct_Links_285()
        DownloadLinks.Get_Direct_Links_290()
        DownloadLinks.Get_Direct_Links_295()
        DownloadLinks.Get_Direct_Links_300()
        DownloadLinks.Get_Direct_Links_305()
        DownloadLinks.Get_Direct_Links_310()
        DownloadLinks.Get_Direct_Links_315()
        DownloadLinks.Get_Direct_Links_320()
        DownloadLinks.Get_Direct_Links_325()

        DownloadLinks.Get_Direct_Links_400()
        DownloadLinks.Get_Direct_Links_405()
        DownloadLinks.Get_Direct_Links_41()
        DownloadLinks.Get_Direct_Links_42()
        DownloadLinks.Get_Direct_Links_43()
        DownloadLinks.Get_Direct_Links_44()
        DownloadLinks.Get_Direct_Links_45()
        DownloadLinks.Get_Direct_Links_45_ESU()
        DownloadLinks.Get_Direct_Links_46_ESU()
        DownloadLinks.Get_Direct_Links_50_ESU()
        DownloadLinks.Get_Direct_Links_50()


        ' Each link goes through two prefix swaps in turn. The second swap runs on the output of
        ' the first, and each call to RepaceLink also applies the "hotfixv4" check.
        For i = 1 To AnzDirectLinks
            RepaceLink(Direct_Link(i), "http://hotfixv4.microsoft.com", "https://hotfixv4.trafficmanager.net")
            RepaceLink(Direct_Link(i), "http://fg.v4", "http://fg.ds")
        Next

        ' These three arrays take part in an index sort. idx holds the update numbers, sortiert
        ' holds each entry's original 1-based position, and neu receives the entries in their new
        ' order. When AnzDirectLinks is 0, the bound of -1 gives empty arrays and every loop below
        ' is skipped.
        Dim idx(AnzDirectLinks - 1) As Long
        Dim sortiert(AnzDirectLinks - 1) As Long
        Dim neu(AnzDirectLinks) As Update_links
        For j = 0 To AnzDirectLinks - 1
            idx(j) = Direct_Link(j + 1).Nr
            sortiert(j) = j + 1
        Next

        ' Array.Sort(keys, items) reorders sortiert in step with idx. For example, numbers
        ' 3004375, 2574819 and 3000483 at positions 1, 2 and 3 leave sortiert as 2, 3, 1. This
        ' sort is not stable, so entries with the same number may end up in any relative order.
        Array.Sort(idx, sortiert)

        For j = 1 To AnzDirectLinks
            ' sortiert holds Longs, so CInt converts each one to the Integer index needed here.
            ' Going through neu is required because the ReDim below has no Preserve, which clears
            ' Direct_Link before it is refilled.
            neu(j) = Direct_Link(CInt(sortiert(j - 1)))
        Next

        ReDim Direct_Link(AnzDirectLinks)
        For j = 1 To AnzDirectLinks
            Direct_Link(j) = neu(j)
        Next

    End Sub
    ''' <summary>
    ''' Applies one string replacement to both the x64 and the x86 link of an entry. ByRef lets the
    ''' caller pass Direct_Link(i) and have the rewritten fields land in that slot. Both links must
    ''' be non-Nothing strings, because Replace is called on them directly.
    ''' </summary>
    Public Sub RepaceLink(ByRef Direct_Link As Update_links, ByVal oldString As String, ByVal newString As String)
        Direct_Link.x64 = Direct_Link.x64.Replace(oldString, newString)
        Direct_Link.x86 = Direct_Link.x86.Replace(oldString, newString)

        ' The check ignores case. Any link that still contains "hotfixv4" after the replacement
        ' becomes no_download_link, and that includes text the first swap in Get_Direct_Links has
        ' just substituted in.
        If Direct_Link.x64.ToLower.Contains("hotfixv4") Then
            Direct_Link.x64 = no_download_link
        End If

        ' The x86 link gets the same check, independently of the x64 link, so an entry can lose
        ' just one of its two links.
        If Direct_Link.x86.ToLower.Contains("hotfixv4") Then
            Direct_Link.x86 = no_download_link
        End If


    End Sub

End Module
