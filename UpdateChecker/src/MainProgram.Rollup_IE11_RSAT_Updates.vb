' Builds the module-level lists of KB numbers for rollup, IE11 and RSAT updates, and works out
' which IE10 and IE11 prerequisites are missing. Each list builder zeroes or sets its counter,
' fills its array from slot 1 upward and then sorts only slots 1 through the count, so slot 0 and
' anything past the count are left alone. The two prerequisite functions run the same steps for
' each prerequisite number. They look it up in the Superseded table, drop Last_RollupFix_KB from
' the superseding list and hand the rest to test_if_all_newest_updates_are_installed. They then
' join the returned notes with ", " and report 3125574 as SP2. Superseded, AnzSuperseded,
' Last_RollupFix_KB and PackInput are shared module state and must be filled before these routines
' run.
Partial Module MainProgram
    ''' <summary>
    ''' Rebuilds Rollup_Updates and NumberOfRollup_updates from a fixed list of KB numbers plus
    ''' Last_RollupFix_KB, and leaves the entries sorted ascending in slots 1 through the count.
    ''' </summary>
    Public Sub Get_Rollup_Updates()
        ' Slot 0 receives 1 and lies outside the range sorted at the end, so the sort never moves
        ' it.
        Rollup_Updates(0) = 1


        ' The counter is zeroed before ADD_UPDATE receives it with the array, and the final sort
        ' relies on it as the number of filled slots from index 1.
        NumberOfRollup_updates = 0

        ' The numbers need not be listed in order, because the sort at the end puts them in order.
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 3185278)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 3185330)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 3192403)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 3197868)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 3197869)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 3207752)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 3212646)

        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4012215)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4012218)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4015549)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4015552)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4019264)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4019265)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4022168)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4022719)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4025341)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4034664)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4034670)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4038777)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4038803)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4041681)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4041686)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4048957)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4051034)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4054518)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4056894)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4057400)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4074598)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4075211)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4088875)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4088881)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4091290)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4093113)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4093118)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4103713)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4103718)


        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4284826)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4284842)

        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4338818)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4338821)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4343894)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4343900)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4457139)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4457144)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4462923)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4462927)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4467107)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4467108)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4471318)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4480955)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4480970)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4486563)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4486565)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4489878)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4489892)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4493453)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4493472)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4499164)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4499178)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4503277)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4503292)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4507437)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4507449)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4512506)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4512514)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4516048)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4516065)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4519972)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4519976)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4524157)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4525235)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4525251)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4530734)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4534310)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4537820)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4539601)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4540688)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4550964)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4556836)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4561643)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4565524)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4571729)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4577051)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4580345)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4586827)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4592471)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4598279)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 4601347)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 5000841)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 5001335)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 5003233)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 5003667)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 5004953)
        ' 5004289 is listed after 5004953 but ends up before it once the array is sorted.
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 5004289)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 5005088)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 5005633)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 5006743)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 5007236)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 5008244)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 5009610)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 5010404)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 5011552)
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, 5012626)
        ' Last_RollupFix_KB is read from module state at call time, so it must already hold its
        ' value. After the sort it sits wherever its number falls among the fixed entries.
        ADD_UPDATE(NumberOfRollup_updates, Rollup_Updates, Last_RollupFix_KB)


        ' Sorts NumberOfRollup_updates elements starting at index 1. If ADD_UPDATE and the counter
        ' disagree, unsorted or stale slots would fall inside or outside this range.
        System.Array.Sort(Rollup_Updates, 1, NumberOfRollup_updates)
    End Sub

    ''' <summary>
    ''' Rebuilds IE11_Updates and NumberOfIE11_updates the same way as the rollup list, from a fixed
    ''' list of KB numbers.
    ''' </summary>
    Public Sub Get_IE11_Updates()
        ' Slot 0 is set to 1 and stays outside the sorted range, as in the rollup list.
        IE11_Updates(0) = 1


        ' Zeroing the counter makes each call rebuild the list from slot 1, because ADD_UPDATE is
        ' handed this counter.
        NumberOfIE11_updates = 0

        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2841134)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2849697)
        ' 2849696 follows 2849697 here and only comes first after the sort.
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2849696)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2862772)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2879017)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2898785)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2909921)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2909210)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2925418)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2929437)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2932269)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2936068)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2956283)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2961851)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2964444)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2953522)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2964358)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2957689)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2962872)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2976627)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2991509)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2977629)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2987107)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 2990999)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3003057)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3008923) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3025390) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3021952) 'IE11
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3034196) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3038031)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3032359)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3038314) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3049563) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3058515) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3071700) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3065008) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3065822) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3072449) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3074886) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3075516) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3078071) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3082849) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3087985) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3087038) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3095316) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3093983) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3101155) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3100773) 'IE11
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3110711) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3119070) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3104002) 'IE11
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3119137) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3125446) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3124275) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3138368) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3134814) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3141092) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3139929) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3148198) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3154070) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3160005) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3170106) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3175443) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3185319) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3192665) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3199375) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 3210694) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4012204) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4016446) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4014661) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4018271) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4021558) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4032782) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4025252) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4034733) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4036586) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4040685) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4047206) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4052978) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4056568) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4074736) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4089187) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4096040) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4092946) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4103768) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4230450) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4339093) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4343205) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4457426) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4463376) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4462949) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4466536) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4470199) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4483187) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4480965) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4491113) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4489873) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4493435) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4498206) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4505050) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4503259) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4508646) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4507434)
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4510979) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4511872) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4516046) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4522007) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4524135) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4519974) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4525106) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4530677) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4534251) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4537767) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4540671) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4550905) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4556798) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4561603) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4565479) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4571687) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4577010) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 4586768) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 5000800) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 5003165) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 5003636) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 5004233) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 5005036) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 5005563) 'IE11 Only
        ADD_UPDATE(NumberOfIE11_updates, IE11_Updates, 5011486) 'IE11 Only

        ' Sorting only the filled range keeps slot 0 and any unused slots beyond the count out of
        ' the ordering.
        System.Array.Sort(IE11_Updates, 1, NumberOfIE11_updates)
    End Sub

    ''' <summary>
    ''' Returns a ", "-separated list of notes for the IE10 prerequisites that
    ''' test_if_all_newest_updates_are_installed reports. An occurrence of 3125574 is shown as SP2,
    ''' and Datalines is only passed through to that call.
    ''' </summary>
    Public Function Get_Missing_IE10_PreRequests(ByRef Datalines As Integer) As String
        Dim Missing_Updates As String = ""
        ' Slots 0 to 10 exist; only 0 to 6 are set here, and slots 7 to 10 stay zero outside the
        ' sorted range.
        Dim Lindividual(10) As Integer
        Dim NoteString As String = ""
        Dim LnumIndividual As Integer = 0


        ' Slot 0 is outside the sorted and looped range, like slot 0 of the shared lists.
        Lindividual(0) = 1
        Lindividual(1) = 2670838
        Lindividual(2) = 2786081
        Lindividual(3) = 2729094
        Lindividual(4) = 2731771

        Lindividual(5) = 2533623
        Lindividual(6) = 2639308
        ' The count must equal the highest filled slot. Adding a prerequisite means filling the
        ' next slot, which must not exceed 10, and raising this number.
        LnumIndividual = 6

        ' Sorting slots 1 to 6 makes the notes come out in ascending KB order, whatever order the
        ' assignments above use.
        System.Array.Sort(Lindividual, 1, LnumIndividual)
        Dim j As Integer
        For j = 1 To LnumIndividual
            Dim Newest As String = ""
            Dim nr As Integer
            ' Linear search of the Superseded table; the first matching Nr wins. If AnzSuperseded
            ' is 0 or nothing matches, Newest stays empty.
            For nr = 1 To AnzSuperseded
                If Superseded(nr).Nr = Lindividual(j) Then Newest = Superseded(nr).Newest : Exit For
            Next nr
            ' An unsuperseded prerequisite is tested as itself, its number converted to text.
            If Newest = "" Then
                Newest = Lindividual(j)
            Else
                ' Removes Last_RollupFix_KB from the comma-separated superseding list. With K for
                ' that number, "A, K, B" becomes "A, B" here. "A, K" passes this step unchanged
                ' and is handled by the EndsWith branch below, which gives "A".
                Newest = Newest.Replace(CStr(Last_RollupFix_KB) & ", ", "")
                If Newest.EndsWith(", " & CStr(Last_RollupFix_KB)) Then
                    Newest = Newest.Replace(", " & CStr(Last_RollupFix_KB), "")
                End If
                ' Catches the case where K was the only entry, leaving Newest empty before the
                ' installation check.
                Newest = Newest.Replace(CStr(Last_RollupFix_KB), "")

            End If

            ' NoteString is declared outside the loop and passed in. The text appended below is
            ' whatever it holds after this call. Datalines goes by reference, so the callee may
            ' change the caller's value.
            Dim Installed As Integer = test_if_all_newest_updates_are_installed(PackInput, Datalines, Newest, NoteString)
            ' Cleared before the next prerequisite.
            Newest = ""
            ' A separator is added only when both sides are non-empty. "" plus "A" gives "A", "A"
            ' plus "" gives "A", and "A" plus "B" gives "A, B".
            If Missing_Updates = "" Or NoteString = "" Then
                Missing_Updates = Missing_Updates & NoteString
            Else
                Missing_Updates = Missing_Updates & ", " & NoteString
            End If
        Next j
        ' The first Replace renames every occurrence that is followed by a separator. Only a final
        ' occurrence can remain after it, and the EndsWith branch or the sole-entry check handles that one.
        Missing_Updates = Missing_Updates.Replace("3125574, ", "SP2, ")
        If Missing_Updates.EndsWith(", 3125574") Then
            Missing_Updates = Missing_Updates.Replace(", 3125574", ", SP2")
        ElseIf Missing_Updates = "3125574" Then
            Missing_Updates = "SP2"
        End If
        ' Each Replace pass merges non-overlapping adjacent pairs. "SP2, SP2, SP2" becomes "SP2,
        ' SP2" after one pass and "SP2" after two, so the loop repeats SBS2011 times to shorten
        ' longer runs. SP2 entries that are not next to each other are kept.
        For j = 1 To SBS2011
            Missing_Updates = Missing_Updates.Replace("SP2, SP2", "SP2")
        Next
        ' An empty string means no notes were produced for any prerequisite.
        Get_Missing_IE10_PreRequests = Missing_Updates
    End Function
    ''' <summary>
    ''' Same steps as Get_Missing_IE10_PreRequests, over nine prerequisites: the six IE10 ones plus
    ''' 2834140, 2882822 and 2888049.
    ''' </summary>
    Public Function Get_Missing_IE11_PreRequests(ByRef Datalines As Integer) As String
        Dim Missing_Updates As String = ""
        Dim Lindividual(10) As Integer
        Dim NoteString As String = ""
        Dim LnumIndividual As Integer = 0


        ' The slots are assigned out of index order, but all of 1 to 9 are set before the sort, so
        ' the order here has no effect. Slot 10 stays zero.
        Lindividual(0) = 1
        Lindividual(5) = 2533623
        Lindividual(6) = 2639308
        Lindividual(1) = 2670838
        Lindividual(3) = 2729094
        Lindividual(4) = 2731771

        Lindividual(2) = 2786081

        Lindividual(7) = 2834140
        Lindividual(8) = 2882822
        Lindividual(9) = 2888049


        ' Must match the highest filled slot. The array allows at most 10.
        LnumIndividual = 9


        ' Sorts slots 1 to 9 so the joined result follows ascending KB order.
        System.Array.Sort(Lindividual, 1, LnumIndividual)
        Dim j As Integer
        For j = 1 To LnumIndividual
            Dim Newest As String = ""
            Dim nr As Integer
            For nr = 1 To AnzSuperseded
                ' First match in the Superseded table supplies the superseding list; no match
                ' leaves Newest empty.
                If Superseded(nr).Nr = Lindividual(j) Then Newest = Superseded(nr).Newest : Exit For
            Next nr
            If Newest = "" Then
                Newest = Lindividual(j)
            Else
                ' Same removal of Last_RollupFix_KB as in the IE10 function, covering the middle,
                ' trailing and sole-entry positions.
                Newest = Newest.Replace(CStr(Last_RollupFix_KB) & ", ", "")
                If Newest.EndsWith(", " & CStr(Last_RollupFix_KB)) Then
                    Newest = Newest.Replace(", " & CStr(Last_RollupFix_KB), "")
                End If
                Newest = Newest.Replace(CStr(Last_RollupFix_KB), "")
            End If

            ' The appended note is the NoteString value left by this call; NoteString is not reset
            ' between prerequisites in this loop.
            Dim Installed As Integer = test_if_all_newest_updates_are_installed(PackInput, Datalines, Newest, NoteString)
            Newest = ""
            ' Joins with ", " only when both the accumulated text and the new note are non-empty.
            If Missing_Updates = "" Or NoteString = "" Then
                Missing_Updates = Missing_Updates & NoteString
            Else
                Missing_Updates = Missing_Updates & ", " & NoteString
            End If
        Next j
        ' "3125574, 2670838, 3125574" becomes "SP2, 2670838, 3125574" here, then "SP2, 2670838,
        ' SP2" through the EndsWith branch.
        Missing_Updates = Missing_Updates.Replace("3125574, ", "SP2, ")
        If Missing_Updates.EndsWith(", 3125574") Then
            Missing_Updates = Missing_Updates.Replace(", 3125574", ", SP2")
        ElseIf Missing_Updates = "3125574" Then
            Missing_Updates = "SP2"
        End If
        ' Repeated passes collapse runs of adjacent SP2 entries. Each pass roughly halves a run.
        For j = 1 To SBS2011
            Missing_Updates = Missing_Updates.Replace("SP2, SP2", "SP2")
        Next
        Get_Missing_IE11_PreRequests = Missing_Updates
    End Function
    ''' <summary>
    ''' Fills RSAT_Updates directly by index with 41 fixed KB numbers. It appends up to three more
    ''' depending on the installation flags, then sorts the filled range.
    ''' </summary>
    Public Sub Get_RSAT_Updates()

        ' Slot 0 is outside the sorted range, as in the other lists.
        RSAT_Updates(0) = 1
        RSAT_Updates(1) = 958830
        RSAT_Updates(2) = 970985
        RSAT_Updates(3) = 2385838
        RSAT_Updates(4) = 2983975
        RSAT_Updates(5) = 2462585
        RSAT_Updates(6) = 2466373
        RSAT_Updates(7) = 2512715
        RSAT_Updates(8) = 2522461
        RSAT_Updates(9) = 2530309
        ' Slots 10 to 14 are addressed through SBS2011, WSS2008, WHS2011, PosReady7 and ThinPC.
        ' The fixed part fills slots 1 to 41 without gaps only if these constants land on exactly
        ' those slots.
        RSAT_Updates(SBS2011) = 2531907
        RSAT_Updates(WSS2008) = 2539513
        RSAT_Updates(WHS2011) = 2545735
        RSAT_Updates(PosReady7) = 2568771
        RSAT_Updates(ThinPC) = 2581690
        RSAT_Updates(15) = 2589154
        RSAT_Updates(16) = 2607047
        RSAT_Updates(17) = 2619082
        RSAT_Updates(18) = 2644042
        RSAT_Updates(19) = 2577917
        RSAT_Updates(20) = 2647644
        RSAT_Updates(21) = 2656946
        RSAT_Updates(22) = 2674100
        RSAT_Updates(23) = 2685909
        RSAT_Updates(24) = 2996911
        RSAT_Updates(25) = 2559392
        RSAT_Updates(26) = 2607863
        RSAT_Updates(27) = 2741618
        RSAT_Updates(28) = 2741477
        RSAT_Updates(29) = 2782558
        RSAT_Updates(30) = 3001265
        RSAT_Updates(31) = 2731254
        RSAT_Updates(32) = 2780453
        RSAT_Updates(33) = 2783031
        RSAT_Updates(34) = 2812416
        RSAT_Updates(35) = 2815860
        RSAT_Updates(36) = 2884866
        RSAT_Updates(37) = 2950080    ' Update for RSAT
        RSAT_Updates(38) = 2934562
        RSAT_Updates(39) = 2928120
        RSAT_Updates(40) = 2965904
        RSAT_Updates(41) = 2960124

        ' The fixed part is counted as 41, matching the highest numbered slot written above.
        NumberOfRSAT_updates = 41

        ' Appends two entries when either flag is set. The counter is raised before each write, so
        ' they go to slots 42 and 43.
        If RSAT_is_installed Or Foundation_is_Server Then
            NumberOfRSAT_updates = NumberOfRSAT_updates + 1
            RSAT_Updates(NumberOfRSAT_updates) = 2738974
            NumberOfRSAT_updates = NumberOfRSAT_updates + 1
            RSAT_Updates(NumberOfRSAT_updates) = 2798787
        End If

        ' Appends one more entry after any from the block above. With all flags set the count
        ' reaches 44, so the array must hold at least that index.
        If Foundation_is_x86 Then
            NumberOfRSAT_updates = NumberOfRSAT_updates + 1
            RSAT_Updates(NumberOfRSAT_updates) = 2740278
        End If

        ' Only slots 1 through the final count are sorted. Entries left beyond it by an earlier
        ' call with more flags set stay in the array but fall outside the count and this sort.
        System.Array.Sort(RSAT_Updates, 1, NumberOfRSAT_updates)
    End Sub

End Module
