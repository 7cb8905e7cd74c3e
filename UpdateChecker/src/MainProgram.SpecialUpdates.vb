Imports System.IO
Imports Microsoft.VisualBasic.FileIO.FileSystem

Partial Module MainProgram
    ''' <summary>
    ''' Fills PackSpezi with the extra packages and leaves NumberOfSpezi at the index of the last
    ''' one written. Slots 1 to 43 are written by fixed or named index, and the rest are appended
    ''' after them. A final pass then derives Version, Identity and filename for slots 1 to
    ''' NumberOfSpezi. Slot 0 is never written here.
    ''' </summary>
    Sub Get_SpecialUpdates_ThatMayBeMissing_in_Reference(FoundationType As Integer)

        ' These are loop counters only. k and l are reused across several loops, and each For sets
        ' them again.
        Dim i, k, l, n As Integer

        ' The seeding loop starts at this slot, so slot 0 keeps whatever it held before.
        Dim already_defined As Integer
        already_defined = 1
        ' Creating the special packages out of package 0
        For i = already_defined To PackSpezi.Length - 1
            ' Every slot up to PackSpezi.Length - 1 starts from Pack0, including slots never used
            ' below. Any field a later block does not set, such as Identity, filename,
            ' do_not_add_this or the Is_ flags, keeps Pack0's value.
            PackSpezi(i) = Pack0
            ' No block below clears this flag, and each copy takes it over from the slot it
            ' copies, so every entry written in this Sub ends up marked as added from the
            ' reference.
            PackSpezi(i).Is_added_from_Ref = True
            ' The same 16-hex-digit token is written as text into every Identity in the final
            ' pass. Read in base 16 it fits a positive Int64, because its leading digit is below
            ' 8.
            PackSpezi(i).HexCode = Convert.ToInt64("31bf3856ad364e35", 16)
            ' Install time and the three state fields are blanked so that no status from Pack0
            ' shows on an added package. Later blocks set StatusOfPack or StatusInfoOfPack only
            ' where a package needs a note.
            PackSpezi(i).InstallTime = ""
            ' State gets no value anywhere else in this Sub, so every entry leaves here with an
            ' empty State.
            PackSpezi(i).State = ""
            ' A copy takes whatever status the slot it copies holds, so StatusOfPack stays empty
            ' on an entry unless a block writes it on that entry or on the one it copies.
            PackSpezi(i).StatusOfPack = ""
            ' StatusInfoOfPack is later set to the "not a public update" note on selected entries.
            ' A BF_ copy inherits the note because the copy is made after the note is written.
            PackSpezi(i).StatusInfoOfPack = ""
            ' Platform is "x64" whenever Foundation_is_x86 is False. It feeds the file names,
            ' while the Identity pass writes "amd64" in that case.
            If Foundation_is_x86 Then
                ' The final pass tests this same flag to choose between "x86" and "amd64".
                ' Platform and the identity's architecture field therefore always follow one flag.
                PackSpezi(i).Platform = "x86"
            Else
                PackSpezi(i).Platform = "x64"
            End If
        Next i

        ' System Readiness
        With PackSpezi(1)
            ' Slots 1 to 43 are written by fixed number and are not counted through NumberOfSpezi.
            ' Inserting one here means shifting every later fixed index and the count set after
            ' slot 43.
            .KB = 947821
            ' Both branches give the same VersionText, so this test does not change the result on
            ' any foundation.
            If Foundation_is_x64 Then
                .VersionText = "6.1.34.0"
            Else
                .VersionText = "6.1.34.0"
            End If
            ' Assigning the numeric KB to Name stores its digits, e.g. "947821". A Name equal to
            ' those digits, or to "BF_" plus the digits, gets the "Package_for_" identity in the
            ' final pass.
            .Name = .KB
            .Language = ""
            ' ReleaseType is not used in the identity or in the default file name. Entries that
            ' differ only here get the same Identity and filename.
            .ReleaseType = "Hotfix"
            .Is_Other_Addition_update = True
            ' Every entry in this Sub that sets Is_Other_Addition_name also sets
            ' Is_Other_Addition_update to True. Entries that set neither keep both values from
            ' Pack0.
            .Is_Other_Addition_name = SystemReadiness
        End With

        With PackSpezi(2)
            .KB = 2533552
            .VersionText = "6.1.1.1"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With

        ' SP1
        With PackSpezi(3)
            ' No filename is given, so the final pass builds one. Both VersionText choices below
            ' have a build field of 0 or 1, so the name has no version part either way, e.g.
            ' "Windows6.1-KB976932-x86.msu" on x86.
            .KB = 976932
            ' Only VersionText depends on Foundation_is_Embedded. The identity therefore ends in
            ' "6.1.0.17514" on an Embedded foundation and in "6.1.1.17514" on any other.
            If Foundation_is_Embedded Then
                .VersionText = "6.1.0.17514"
            Else
                .VersionText = "6.1.1.17514"
            End If
            .Name = .KB
            .Language = ""
            .ReleaseType = "Service Pack"
        End With

        With PackSpezi(4)
            .KB = 958559
            .VersionText = "7.1.7600.16393"
            ' This Name is not the KB digits, so the final pass gives the identity
            ' "Microsoft-Windows-VirtualPC-Package-TopLevel~31bf3856ad364e35~x86~~7.1.7600.16393"
            ' on x86.
            .Name = "VirtualPC-Package-TopLevel"
            .Language = ""
            .ReleaseType = "Update"
            .Is_VPC_update = True
            ' An explicit filename stops the final pass from building the default one.
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & ".msu"
        End With

        ' Slots 5, 6 and 7 share KB 958830. Slot 5 uses the plain .msu name, while slots 6 and 7
        ' both use the -RefreshPkg name.
        With PackSpezi(5)
            .KB = 958830
            .VersionText = "6.1.7600.16385"
            .Name = "RemoteServerAdministrationTools-Package-TopLevel"
            .Language = ""
            .ReleaseType = "Update"
            .Is_RSAT_update = True
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & ".msu"
        End With
        With PackSpezi(6)
            .KB = 958830
            .VersionText = "6.1.7601.17514"
            .Name = "RemoteServerAdministrationTools-Package"
            .Language = "en-US"
            .ReleaseType = "Language Pack"
            .Is_RSAT_update = True
            ' Slots 6 and 7 end with the same file name, Name and VersionText. Only the language
            ' field of their identities differs: "en-US" here and empty in slot 7.
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & "-RefreshPkg.msu"
        End With
        With PackSpezi(7)
            .KB = 958830
            .VersionText = "6.1.7601.17514"
            .Name = "RemoteServerAdministrationTools-Package"
            .Language = ""
            .ReleaseType = "Feature Pack"
            .Is_RSAT_update = True
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & "-RefreshPkg.msu"
        End With

        ' WinHelp
        With PackSpezi(8)
            .KB = 917607
            .VersionText = "6.1.0.1"
            .Name = "Winhelp-Update-Server-TopLevel"
            .Language = ""
            .ReleaseType = "Update"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinHelp
        End With

        ' BrowserChoice
        With PackSpezi(9)
            .KB = 976002
            ' Only the revision differs between the two branches. The build field is 1 in both, so
            ' the default file name has no version part on either platform.
            If Foundation_is_x86 Then
                .VersionText = "6.1.1.13"
            Else
                .VersionText = "6.1.1.14"
            End If
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = BrowserChoice
        End With

        'Small Business addition
        With PackSpezi(SBS2011)
            ' SBS2011 and the other named indexes in this range are used directly as slot numbers.
            ' If one of them equals a numbered slot, whichever block runs later overwrites the
            ' other entry.
            .KB = 2603229
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With

        ' The slot is replaced by a copy of the SBS2011 entry, so this block must stay after that
        ' one. Only Name and LDR_Pack then differ from it.
        With PackSpezi(WSS2008)
            PackSpezi(WSS2008) = PackSpezi(SBS2011)
            ' The "BF_" name keeps the KB digits, so the identity becomes
            ' "Package_for_BF_2603229~...". The default file name comes out the same as the copied
            ' entry's.
            .Name = "BF_" & .KB
            ' In this Sub, LDR_Pack is written only on the BF_ copies. The entries they copy keep
            ' Pack0's value for it.
            .LDR_Pack = True
        End With

        'Home Server update
        With PackSpezi(WHS2011)
            ' The Name is the KB digits, so the identity is
            ' "Package_for_958488~31bf3856ad364e35~amd64~~6.2.7600.16513" on x64.
            .KB = 958488
            .VersionText = "6.2.7600.16513"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
            ' The "-v6001" part has to be given here. The final pass would add none for
            ' "6.2.7600.16513", whose third field 7600 is above 1000.
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & "-v6001.msu"
        End With

        With PackSpezi(PosReady7)
            ' KB 2506143 with VersionText "7.1.7601.16398" also fills slot 36. Both get the
            ' default file name "Windows6.1-KB2506143-x64.msu" on x64, while their identities
            ' differ by Name.
            .KB = 2506143
            .VersionText = "7.1.7601.16398"
            .Name = "WinMan-WinIP-Package-TopLevel"
            .Language = ""
            .ReleaseType = "Update"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan30
        End With

        'Thin PC and Embedded versions
        With PackSpezi(ThinPC)
            ' The copy into slot 15 relies on ThinPC naming a different slot. If it were 15, that
            ' block would turn this very entry into the BF_ one.
            .KB = 2539566
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Embedded_update = True
        End With
        ' Same copy pattern as WSS2008: slot 15 must be written after the ThinPC block.
        With PackSpezi(15)
            PackSpezi(15) = PackSpezi(ThinPC)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        With PackSpezi(16)
            ' Slots 16 to 35 come in pairs: each even slot holds an Embedded hotfix, and the odd
            ' slot after it is that hotfix's BF_ copy with LDR_Pack set.
            .KB = 2570814
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Embedded_update = True
        End With
        With PackSpezi(17)
            ' Because the copy is made after the original is complete, it also carries
            ' Is_Embedded_update. Both entries of the pair therefore count as Embedded updates.
            PackSpezi(17) = PackSpezi(16)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        With PackSpezi(18)
            .KB = 2607560
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            ' The copy in slot 19 takes this early Version along, but the final pass derives
            ' Version again from VersionText for both slots.
            .Version = Get_Version(.VersionText)
            .Is_Embedded_update = True
        End With
        With PackSpezi(19)
            PackSpezi(19) = PackSpezi(18)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        With PackSpezi(20)
            .KB = 2561821
            ' A build field of 2 falls in the range that gets a version part. The default file
            ' name is "Windows6.1-KB2561821-v2-x86.msu" on x86, and slot 21 gets the same name.
            .VersionText = "6.1.2.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Embedded_update = True
            If Foundation_is_x86 Then
                ' The note is set only on x86. On x64 the field stays blank from the seeding loop.
                .StatusInfoOfPack = "This is not a public update. "
            End If
        End With
        With PackSpezi(21)
            ' On x86 the copy also takes over the "not a public update" note from slot 20. On
            ' other foundations both entries stay blank.
            PackSpezi(21) = PackSpezi(20)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        With PackSpezi(22)
            ' The build field is 1, so there is no version part: this slot and its copy both get
            ' "Windows6.1-KB2573437-x64.msu" on x64.
            .KB = 2573437
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Embedded_update = True
        End With
        With PackSpezi(23)
            PackSpezi(23) = PackSpezi(22)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        With PackSpezi(24)
            .KB = 2573449
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Embedded_update = True
        End With
        With PackSpezi(25)
            PackSpezi(25) = PackSpezi(24)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        With PackSpezi(26)
            .KB = 2496290
            ' As in slot 20, a build field of 2 yields a "-v2-" file name for both this slot and
            ' slot 27.
            .VersionText = "6.1.2.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Embedded_update = True
        End With
        With PackSpezi(27)
            PackSpezi(27) = PackSpezi(26)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        With PackSpezi(28)
            .KB = 2529073
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
            .Is_Embedded_update = True
        End With
        With PackSpezi(29)
            PackSpezi(29) = PackSpezi(28)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        With PackSpezi(30)
            .KB = 2581464
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Embedded_update = True
        End With
        With PackSpezi(31)
            PackSpezi(31) = PackSpezi(30)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        With PackSpezi(32)
            ' The build field is 2 again, so this slot and slot 33 both get
            ' "Windows6.1-KB2528984-v2-x64.msu" on x64.
            .KB = 2528984
            .VersionText = "6.1.2.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Embedded_update = True
        End With
        With PackSpezi(33)
            PackSpezi(33) = PackSpezi(32)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        With PackSpezi(34)
            ' The build field is 2, so this slot and slot 35 share the default name
            ' "Windows6.1-KB2615763-v2-x64.msu" on x64.
            .KB = 2615763
            .VersionText = "6.1.2.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Embedded_update = True
        End With
        With PackSpezi(35)
            PackSpezi(35) = PackSpezi(34)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        ' WMI providers
        With PackSpezi(36)
            ' This entry and the copy in slot 37 share KB, Name, VersionText and default file
            ' name. The copy differs only in Language and ReleaseType, so the two identities
            ' differ only in the language field.
            .KB = 2506143
            .VersionText = "7.1.7601.16398"
            .Name = "WIN8IP-Microsoft-Windows-WMI-Providers"
            .Language = ""
            .ReleaseType = "Feature Pack"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan30
        End With
        With PackSpezi(37)
            ' Replacing the whole slot keeps Is_Other_Addition_update and the WinMan30 name from
            ' slot 36, so slot 36 must be written before this block.
            PackSpezi(37) = PackSpezi(36)
            .Language = "en-US"
            .ReleaseType = "Language Pack"
        End With

        ' Driver updates
        With PackSpezi(38)
            ' Driver slots 38 to 41 follow the same original-then-BF_ pattern as the Embedded
            ' pairs above.
            .KB = 2484031
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Driver_update = True
        End With
        With PackSpezi(39)
            PackSpezi(39) = PackSpezi(38)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        With PackSpezi(40)
            .KB = 2416007
            ' The build field is 2, so "-v2-" appears in the default names of slots 40 and 41.
            .VersionText = "6.1.2.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Driver_update = True
        End With
        With PackSpezi(41)
            PackSpezi(41) = PackSpezi(40)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        With PackSpezi(42)
            ' Slots 42 and 43 get the same default file name "Windows6.1-KB974674-x64.msu" on x64,
            ' because build 7600 is above 1000. Their identities differ by Name only.
            .KB = 974674
            .VersionText = "6.1.7600.16444"
            .Name = "NtBackup-RestoreUtility-Package"
            .Language = "en-US"
            .ReleaseType = "Language Pack"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = NTBackup
        End With
        With PackSpezi(43)
            .KB = 974674
            .VersionText = "6.1.7600.16444"
            .Name = "NtBackup-RestoreUtility-Package-MiniLP"
            .Language = "en-US"
            .ReleaseType = "Update"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = NTBackup
        End With
        ' From here on, each entry first increments NumberOfSpezi and then writes that slot, so
        ' NumberOfSpezi always holds the last written index. PackSpezi must be long enough for all
        ' of them, since an index past its end throws IndexOutOfRangeException.
        NumberOfSpezi = 43

#Region "Fixes that are not public available or of little importance"
        ' The first appended entry lands in slot 44, one past the last fixed slot.
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' Name equals the KB digits, so the identity begins "Package_for_2466181~". No BF_
            ' copy follows this entry.
            .KB = 2466181
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            ' This and several entries below carry the "not a public update" note. Where the block
            ' tests Foundation_is_x86 or Foundation_is_x64, the note is added on that platform
            ' only.
            .StatusInfoOfPack = "This is not a public update. "
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2468345
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            If Foundation_is_x86 Then
                .StatusInfoOfPack = "This is not a public update. "
            End If
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' The copy made right after this block inherits the x86-only note as well, so on x86
            ' both entries carry it.
            .KB = 2487292
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
            If Foundation_is_x86 Then
                .StatusInfoOfPack = "This is not a public update. "
            End If
        End With

        ' The increment has to come before the copy line. Only then is the source index
        ' NumberOfSpezi - 1 the entry just finished and the target a fresh slot.
        NumberOfSpezi += 1
        ' This copies the entry just written, so it must come directly after it. NumberOfSpezi - 1
        ' names whatever slot was filled last.
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' KB 2487426 follows the same pattern as the entry above: an x86-only note, then a BF_
            ' copy that takes the note over.
            .KB = 2487426
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
            If Foundation_is_x86 Then
                .StatusInfoOfPack = "This is not a public update. "
            End If
        End With

        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' KB 2506014 has a build field of 1, so neither it nor its copy gets a version part in
            ' the default file name.
            .KB = 2506014
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
            If Foundation_is_x86 Then
                .StatusInfoOfPack = "This is not a public update. "
            End If
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' The status and the note are both written before the copy below, so the BF_ copy
            ' carries "OK/INFO" and the note as well.
            .KB = 2545936
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
            ' This is the only entry given a StatusOfPack here, so it starts as "OK/INFO" instead
            ' of blank.
            .StatusOfPack = "OK/INFO"
            .StatusInfoOfPack = "This is not a public update. "
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' The note here is set without a platform test, so it applies on every foundation, and
            ' the BF_ copy's note does too.
            .KB = 2641739
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .StatusInfoOfPack = "This is not a public update. "
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2502285
            .VersionText = "6.1.1.1"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
            If Foundation_is_x64 Then
                .StatusInfoOfPack = "This is not a public update. "
            End If
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2665616
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_ADLDS_update = True
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2671874
            ' A build field of 3 gives the default file name "Windows6.1-KB2671874-v3-x64.msu" on
            ' x64.
            .VersionText = "6.1.3.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' KB 976932 with a build field of 7601 gives the default file name
            ' "Windows6.1-KB976932-x64.msu" on x64, the same name slot 3 gets. The identity is
            ' built from Name instead.
            .KB = 976932
            .VersionText = "6.1.7601.17514"
            .Name = "DirectoryServices-ADAM-Package-Client"
            .Language = ""
            .ReleaseType = "Feature Pack"
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' This second DirectoryServices entry repeats the first with Language "en-US" and
            ' ReleaseType "Language Pack", so the two identities differ only in the language
            ' field.
            .KB = 976932
            .VersionText = "6.1.7601.17514"
            .Name = "DirectoryServices-ADAM-Package-Client"
            .Language = "en-US"
            .ReleaseType = "Language Pack"
        End With

#End Region 'Fixes that are not public available or of little importance

#Region "IE9 LIP and language packages"
        ' Adds one LIPPack entry per code from index 1 to Number_of_LIPPacks_IE9. If that count is
        ' 0, the loop adds nothing.
        For k = 1 To Number_of_LIPPacks_IE9
            ' Each pass of the loop takes the next free slot. After the loop, NumberOfSpezi has
            ' grown by Number_of_LIPPacks_IE9 whenever that count is positive.
            NumberOfSpezi += 1
            With PackSpezi(NumberOfSpezi)
                .KB = 982861
                .VersionText = "9.4.8112.16421"
                ' This Name is not the KB, so its identity starts with "Microsoft-Windows-". For
                ' example, a LongL of "de-DE" gives "Microsoft-Windows-InternetExplorer-LIPPack
                ' de-DE~31bf3856ad364e35~amd64~de-DE~9.4.8112.16421" on x64.
                .Name = "InternetExplorer-LIPPack " & Language_codes_IE9(k).LongL
                ' Language is copied from LongL as is, so the identity's language field uses the
                ' code's exact case.
                .Language = Language_codes_IE9(k).LongL
                .ReleaseType = "Update"
                .Is_IE9_update = True
                ' IE9 file names use ShortL, while the IE10 and IE11 loops use the lower-cased
                ' Language.
                .filename = "IE9-Windows6.1-LanguagePack-" & .Platform & "-" & Language_codes_IE9(k).ShortL & ".msu"
                ' On x64, codes whose is_x64 is False are flagged not to be added. On x86,
                ' do_not_add_this keeps the value from Pack0.
                If Foundation_is_x64 Then .do_not_add_this = Not Language_codes_IE9(k).is_x64
            End With
        Next k

        ' Codes after the LIP range get two entries each: a LanguagePack here and an
        ' Optional-Package in the next loop. Both share one file name.
        For k = Number_of_LIPPacks_IE9 + 1 To Number_of_Language_Codes_IE9
            ' This loop and the next add two entries per code. All LanguagePack entries come first
            ' and all Optional-Package entries follow, so the two entries of one code are not next
            ' to each other.
            NumberOfSpezi += 1
            With PackSpezi(NumberOfSpezi)
                .KB = 982861
                .VersionText = "9.4.8112.16421"
                .Name = "InternetExplorer-LanguagePack " & Language_codes_IE9(k).LongL
                .Language = Language_codes_IE9(k).LongL
                .ReleaseType = "Update"
                .Is_IE9_update = True
                .filename = "IE9-Windows6.1-LanguagePack-" & .Platform & "-" & Language_codes_IE9(k).ShortL & ".msu"
                If Foundation_is_x64 Then .do_not_add_this = Not Language_codes_IE9(k).is_x64
            End With
        Next k

        ' When Number_of_Language_Codes_IE9 is not above Number_of_LIPPacks_IE9, this loop and the
        ' one before it add nothing.
        For k = Number_of_LIPPacks_IE9 + 1 To Number_of_Language_Codes_IE9
            NumberOfSpezi += 1
            With PackSpezi(NumberOfSpezi)
                .KB = 982861
                .VersionText = "9.4.8112.16421"
                .Name = "InternetExplorer-Optional-Package " & Language_codes_IE9(k).LongL
                .Language = Language_codes_IE9(k).LongL
                ' The Optional-Package entry differs from its LanguagePack twin only by Name and
                ' ReleaseType, so its identity differs only in the name part.
                .ReleaseType = "Language Pack"
                .Is_IE9_update = True
                .filename = "IE9-Windows6.1-LanguagePack-" & .Platform & "-" & Language_codes_IE9(k).ShortL & ".msu"
                ' The same is_x64 rule is applied to both twins of a code, so on x64 they always
                ' get the same do_not_add_this value.
                If Foundation_is_x64 Then .do_not_add_this = Not Language_codes_IE9(k).is_x64
            End With
        Next k

#End Region 'IE9 LIP and language packages

#Region "Adding missing package versions"
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2699988
            .VersionText = "6.1.1.1"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Security Update"
            ' Is_IE8_update is set before the copy below, so the BF_ copy is flagged as an IE8
            ' update too.
            .Is_IE8_update = True
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 999158
            .VersionText = "6.1.1.11"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 999159
            .VersionText = "6.1.1.11"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2685811
            .VersionText = "6.1.1.11"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2685813
            .VersionText = "6.1.1.11"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        'Embedded addition
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' This is another KB 976932 entry with a build field of 7601, so its default file name
            ' matches slot 3's. On x64 its identity is
            ' "Microsoft-Windows-WinEmb-usbboot~31bf3856ad364e35~amd64~~6.1.7601.17514".
            .KB = 976932
            .VersionText = "6.1.7601.17514"
            .Name = "WinEmb-usbboot"
            .Language = ""
            .ReleaseType = "Feature Pack"
            .Is_Embedded_update = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2654644
            .VersionText = "6.1.7601.17950"
            .Name = "WinEmb-usbboot-TopLevel"
            .Language = ""
            .ReleaseType = "Update"
            .Is_Embedded_update = True
            ' The "-v2-" part is written in here. The third field of "6.1.7601.17950" is 7601, so
            ' the default would have no version part.
            .filename = "Windows6.1-KB" & .KB & "-v2-" & .Platform & ".msu"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' A build field of 2 gives "Windows6.1-KB2781512-v2-x64.msu" on x64, and the BF_ copy
            ' shares that name.
            .KB = 2781512
            .VersionText = "6.1.2.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan30
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2781498
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan30
        End With
#End Region 'Adding missing package versions

#Region "IE10 language, spelling and hyphenation packages"
        For l = 1 To Number_of_LIPPacks_IE10
            ' The IE10 loops mirror the IE9 ones. Unlike the IE9 loops, the IE10 and IE11 loops
            ' set no do_not_add_this value from the code list.
            NumberOfSpezi += 1
            With PackSpezi(NumberOfSpezi)
                .KB = 2718695
                .VersionText = "10.2.9200.16521"
                .Name = "InternetExplorer-LIPPack " & Language_codes_IE10(l).LongL
                ' Language must be set before the filename line, which reads it back through
                ' .Language.ToLower.
                .Language = Language_codes_IE10(l).LongL
                .ReleaseType = "Update"
                .Is_IE10_update = True
                ' For example, a LongL of "de-DE" on x64 gives
                ' "IE10-Windows6.1-LanguagePack-x64-de-de.msu".
                .filename = "IE10-Windows6.1-LanguagePack-" & .Platform & "-" & .Language.ToLower & ".msu"
            End With
        Next l
        For l = Number_of_LIPPacks_IE10 + 1 To Number_of_Language_Codes_IE10
            NumberOfSpezi += 1
            With PackSpezi(NumberOfSpezi)
                .KB = 2718695
                .VersionText = "10.2.9200.16521"
                .Name = "InternetExplorer-LanguagePack " & Language_codes_IE10(l).LongL
                .Language = Language_codes_IE10(l).LongL
                .ReleaseType = "Update"
                .Is_IE10_update = True
                .filename = "IE10-Windows6.1-LanguagePack-" & .Platform & "-" & .Language.ToLower & ".msu"
            End With
        Next l
        For l = Number_of_LIPPacks_IE10 + 1 To Number_of_Language_Codes_IE10
            NumberOfSpezi += 1
            With PackSpezi(NumberOfSpezi)
                .KB = 2718695
                .VersionText = "10.2.9200.16521"
                .Name = "InternetExplorer-Optional-Package " & Language_codes_IE10(l).LongL
                .Language = Language_codes_IE10(l).LongL
                .ReleaseType = "Language Pack"
                .Is_IE10_update = True
                .filename = "IE10-Windows6.1-LanguagePack-" & .Platform & "-" & .Language.ToLower & ".msu"
            End With
        Next l
        ' Spelling and hyphenation both start at the code after Number_of_Language_Codes_IE10, and
        ' each runs to its own end index. The Spanish hyphenation index is skipped for spelling
        ' only.
        For l = Number_of_Language_Codes_IE10 + 1 To End_Number_of_Language_Codes_IE10_Spelling
            ' A skipped index writes nothing and does not advance NumberOfSpezi, so the appended
            ' entries stay contiguous.
            If l <> Spanish_Number_of_Language_Codes_IE10_Hyphenation Then
                NumberOfSpezi += 1
                With PackSpezi(NumberOfSpezi)
                    .KB = 2764916
                    .VersionText = "10.2.9200.16437"
                    If l <> Spanish_Number_of_Language_Codes_IE10_Hyphenation Then
                        .Name = "IE-Spelling-Parent-Package-" & Language_codes_IE10(l).LongName
                    Else
                        .Name = "IE-Spelling-Parent-Package-" & Language_codes_IE10(l).LongName.ToLower
                    End If
                    ' Language comes from LongL while Name uses LongName, so the identity carries
                    ' both forms of the code.
                    .Language = Language_codes_IE10(l).LongL
                    .ReleaseType = "Update"
                    .Is_IE10_update = True
                    ' Spelling and hyphenation file names contain no Platform. They are the same
                    ' on x86 and x64, unlike the IE10 language-pack names.
                    .filename = "IE-Spelling-" & Language_codes_IE10(l).ShortL & ".msu"
                End With
            End If
        Next l
        ' There is no Spanish exception here, so that index gets a hyphenation entry.
        For l = Number_of_Language_Codes_IE10 + 1 To End_Number_of_Language_Codes_IE10_Hyphenation
            NumberOfSpezi += 1
            With PackSpezi(NumberOfSpezi)
                ' Hyphenation uses KB 2764913, with one entry per index up to its own end index.
                ' Each entry has the same VersionText as the spelling entries.
                .KB = 2764913
                .VersionText = "10.2.9200.16437"
                .Name = "IE-Hyphenation-Parent-Package-" & Language_codes_IE10(l).LongName
                .Language = Language_codes_IE10(l).LongL
                .ReleaseType = "Update"
                .Is_IE10_update = True
                .filename = "IE-Hyphenation-" & Language_codes_IE10(l).ShortL & ".msu"
            End With
        Next l

        ' Media Feature Pack
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 968211
            .VersionText = "6.1.7601.17514"
            ' This Name is not the KB digits. Every identity in this chain therefore starts with
            ' "Microsoft-Windows-MediaFeaturePack-".
            .Name = "MediaFeaturePack-Basic-OOB-Package"
            .Language = "en-US"
            .ReleaseType = "Language Pack"
            ' The literal 968211 equals .KB. This filename is carried into all six copies that
            ' follow, so the final pass builds none for this chain.
            .filename = "Windows6.1-KB" & 968211 & "-" & .Platform & "-RefreshPkg.msu"
        End With
        ' Each copy in this chain starts from the entry right before it, so Name changes only
        ' where a block sets it. This Feature Pack keeps the Basic name, and the one after the
        ' Premium language pack keeps the Premium name.
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            ' Clearing Language turns the copied en-US language pack into its language-neutral
            ' Feature Pack twin, e.g.
            ' "Microsoft-Windows-MediaFeaturePack-Basic-OOB-Package~31bf3856ad364e35~amd64~~6.1.7601.17514"
            ' on x64.
            .Language = ""
            .ReleaseType = "Feature Pack"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            ' Setting Name and Language here starts the Premium pair, which otherwise reuses KB,
            ' VersionText and filename from the Basic entries.
            .Name = "MediaFeaturePack-Premium-OOB-Package"
            .Language = "en-US"
            .ReleaseType = "Language Pack"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Language = ""
            .ReleaseType = "Feature Pack"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            ' The language-neutral copy that follows keeps this Name. Both TopLevel-OOB entries
            ' are Feature Packs and differ only in Language.
            .Name = "MediaFeaturePack-TopLevel-OOB-Package"
            .Language = "en-US"
            .ReleaseType = "Feature Pack"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Language = ""
            .ReleaseType = "Feature Pack"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "MediaFeaturePack-TopLevel-OOB-Package-TopLevel-MergedCab"
            .Language = ""
            .ReleaseType = "Update"
            ' Only this last copy takes a different VersionText. KB and filename stay those of
            ' 968211.
            .VersionText = "6.1.7600.16385"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' KB 2823180 has a build field of 1, so it and its BF_ copy both get
            ' "Windows6.1-KB2823180-x64.msu" on x64.
            .KB = 2823180
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan30
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
#End Region 'IE10 language, spelling and hyphenation packages

#Region "Additional WMI and hotfix packages"
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' The two WinMan30 updates here, KB 2809900 and KB 2809215, each get a BF_ copy that
            ' keeps both Is_Other_Addition values.
            .KB = 2809900
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan30
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2809215
            .VersionText = "6.1.1.1"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan30
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        ' Media Format package
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' This chain works like the Media Feature Pack one: a language pack with an explicit
            ' -RefreshPkg file name, then copies that inherit that name. The literal 968212 equals
            ' .KB.
            .KB = 968212
            .VersionText = "6.1.7601.17514"
            .Name = "Media-Format-OOB-Package"
            .Language = "en-US"
            .ReleaseType = "Language Pack"
            .filename = "Windows6.1-KB" & 968212 & "-" & .Platform & "-RefreshPkg.msu"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            ' The language-neutral copy keeps Name "Media-Format-OOB-Package", so its identity
            ' differs from the first entry's only in the language field.
            .Language = ""
            .ReleaseType = "Feature Pack"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            ' The last copy changes VersionText, Name and ReleaseType but keeps KB 968212 and the
            ' RefreshPkg file name.
            .VersionText = "6.1.7600.16385"
            .Language = ""
            .Name = "Media-Format-OOB-Package-TopLevel-MergedCab"
            .ReleaseType = "Update"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2835174
            .VersionText = "6.1.1.0"
            .Name = .KB
            ' The language is kept lower case and written unchanged into the identity as
            ' "~pl-pl~".
            .Language = "pl-pl"
            .ReleaseType = "Update"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        'Small Business addition
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' KB 2832829 and KB 2834548 form two original-then-BF_ pairs. With a build field of 1,
            ' neither pair gets a version part in its file name.
            .KB = 2832829
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2834548
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2830615
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan30
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2842230
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan30
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2802886
            ' A build field of 2 gives "Windows6.1-KB2802886-v2-x64.msu" on x64. Unlike the two
            ' WinMan30 hotfixes before it, this one has no BF_ copy.
            .VersionText = "6.1.2.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan30
        End With

        ' AD LDS related hotfixes
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2715011
            ' On x86 the build field is 1 and the default name is "Windows6.1-KB2715011-x86.msu".
            ' On any other foundation it is 3, giving "Windows6.1-KB2715011-v3-x64.msu".
            If Foundation_is_x86 Then
                .VersionText = "6.1.1.0"
            Else
                .VersionText = "6.1.3.0"
            End If
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_ADLDS_update = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2771254
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_ADLDS_update = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2777658
            ' Only on a foundation that is not x86 does the build field of 2 add "-v2-" to the
            ' default file name.
            If Foundation_is_x86 Then
                .VersionText = "6.1.1.0"
            Else
                .VersionText = "6.1.2.0"
            End If
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_ADLDS_update = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2781048
            ' The build field is 2 on every foundation, so "-v2-" appears in the default name on
            ' both x86 and x64.
            .VersionText = "6.1.2.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_ADLDS_update = True
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2682997
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_ADLDS_update = True
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2846725
            ' As with KB 2777658, only foundations that are not x86 get the "-v2-" part in the
            ' default file name, and the same holds for KB 2847777 below.
            If Foundation_is_x86 Then
                .VersionText = "6.1.1.0"
            Else
                .VersionText = "6.1.2.0"
            End If
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_ADLDS_update = True
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2847777
            If Foundation_is_x86 Then
                .VersionText = "6.1.1.0"
            Else
                .VersionText = "6.1.2.0"
            End If
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_ADLDS_update = True
        End With

#End Region 'Additional WMI and hotfix packages

#Region "IE 11 for Windows 7"
        ' The IE11 loops follow the IE10 ones: one LIPPack per code up to Number_of_LIPPacks_IE11,
        ' then all LanguagePack entries, then all Optional-Package entries.
        For l = 1 To Number_of_LIPPacks_IE11
            NumberOfSpezi += 1
            With PackSpezi(NumberOfSpezi)
                .KB = 2841134
                .VersionText = "11.2.9600.16428"
                .Name = "InternetExplorer-LIPPack " & Language_codes_IE11(l).LongL
                .Language = Language_codes_IE11(l).LongL
                .ReleaseType = "Update"
                .Is_IE11_update = True
                ' The file name lower-cases the language, so a LongL of "pt-BR" gives
                ' "IE11-Windows6.1-LanguagePack-x86-pt-br.msu" on x86.
                .filename = "IE11-Windows6.1-LanguagePack-" & .Platform & "-" & .Language.ToLower & ".msu"
            End With
        Next l
        For l = Number_of_LIPPacks_IE11 + 1 To Number_of_Language_Codes_IE11
            NumberOfSpezi += 1
            With PackSpezi(NumberOfSpezi)
                .KB = 2841134
                .VersionText = "11.2.9600.16428"
                .Name = "InternetExplorer-LanguagePack " & Language_codes_IE11(l).LongL
                .Language = Language_codes_IE11(l).LongL
                .ReleaseType = "Update"
                .Is_IE11_update = True
                .filename = "IE11-Windows6.1-LanguagePack-" & .Platform & "-" & .Language.ToLower & ".msu"
            End With
        Next l
        For l = Number_of_LIPPacks_IE11 + 1 To Number_of_Language_Codes_IE11
            NumberOfSpezi += 1
            With PackSpezi(NumberOfSpezi)
                .KB = 2841134
                .VersionText = "11.2.9600.16428"
                .Name = "InternetExplorer-Optional-Package " & Language_codes_IE11(l).LongL
                .Language = Language_codes_IE11(l).LongL
                .ReleaseType = "Language Pack"
                .Is_IE11_update = True
                .filename = "IE11-Windows6.1-LanguagePack-" & .Platform & "-" & .Language.ToLower & ".msu"
            End With
        Next l
        For l = Number_of_Language_Codes_IE11 + 1 To End_Number_of_Language_Codes_IE11_Spelling
            ' An index equal to Spanish_Number_of_Language_Codes_IE11_Hyphenation gets no spelling
            ' entry and does not use up a slot.
            If l <> Spanish_Number_of_Language_Codes_IE11_Hyphenation Then
                NumberOfSpezi += 1
                With PackSpezi(NumberOfSpezi)
                    ' VersionText is set in the Select Case further down, after Name and Language,
                    ' so each spelling entry's version depends only on its ShortL.
                    .KB = 2849696
                    .Name = "IE-Spelling-Parent-Package-" & Language_codes_IE11(l).LongName
                    .Language = Language_codes_IE11(l).LongL
                    .ReleaseType = "Update"
                    .Is_IE11_update = True
                    ' VersionText depends on ShortL. Codes in the second list get "11.2.9471.0",
                    ' and all others get "11.2.9412.0", including codes in neither list.
                    Select Case Language_codes_IE11(l).ShortL
                        Case "ar", "ca", "cs", "da", "de", "en", "es", "fr", "he", "it", "nb", "nl", "nn", "pl", "pt-BR", "pt-PT", "ru", "sv", "tr"
                            .VersionText = "11.2.9412.0"
                        Case "bg", "el", "et", "eu", "fi", "gl", "hi", "hr", "id", "lt", "lv", "ro", "sk", "sl", "sr-Cyrl", "sr-Latn", "uk"
                            .VersionText = "11.2.9471.0"
                        Case Else
                            .VersionText = "11.2.9412.0"
                    End Select
                    ' The file name uses ShortL unchanged and carries no platform, e.g.
                    ' "IE11-Spelling-pt-BR.msu" for a ShortL of "pt-BR".
                    .filename = "IE11-Spelling-" & Language_codes_IE11(l).ShortL & ".msu"
                End With
            End If
        Next l
        For l = Number_of_Language_Codes_IE11 + 1 To End_Number_of_Language_Codes_IE11_Hyphenation
            NumberOfSpezi += 1
            With PackSpezi(NumberOfSpezi)
                ' Every hyphenation entry, Spanish included, gets "11.2.9412.0", because no
                ' per-language choice is made here.
                .KB = 2849697
                .VersionText = "11.2.9412.0"
                .Name = "IE-Hyphenation-Parent-Package-" & Language_codes_IE11(l).LongName
                .Language = Language_codes_IE11(l).LongL
                .ReleaseType = "Update"
                .Is_IE11_update = True
                .filename = "IE11-Hyphenation-" & Language_codes_IE11(l).ShortL & ".msu"
            End With
        Next l
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2841134
            .VersionText = "11.2.9600.16428"
            .Name = "InternetExplorer-Package-TopLevel"
            .Language = ""
            .ReleaseType = "Update"
            .Is_IE11_update = True
            ' This TopLevel entry uses the same KB and VersionText as the IE11 language packs, but
            ' an explicit name: "IE11-Windows6.1-KB2841134-x64.msu" on x64.
            .filename = "IE11-Windows6.1-KB" & .KB & "-" & .Platform & ".msu"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2800945
            If Foundation_is_x86 Then
                .VersionText = "6.1.3.0"
            Else
                .VersionText = "6.1.3.0"
            End If
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_ADLDS_update = True
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2868765
            ' A build field of 2 puts "-v2-" in the default file name.
            .VersionText = "6.1.2.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_ADLDS_update = True
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2862772
            .VersionText = "11.2.1.0"
            ' A Name of "IE11-" plus the KB fails the KB test in the final pass, so the identity
            ' starts "Microsoft-Windows-IE11-2862772~".
            .Name = "IE11-" & .KB
            .Language = ""
            .ReleaseType = "Security Update"
            .Is_IE11_update = True
            .filename = "IE11-Windows6.1-KB" & .KB & "-" & .Platform & ".msu"
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2860142
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .StatusInfoOfPack = "This is not a public update. "
            ' Is_Cluster_update is set only on this entry in this Sub, and on its BF_ twin through
            ' the copy below.
            .Is_Cluster_update = True
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2608659
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2870699
            .VersionText = "11.2.1.0"
            ' As with KB 2862772, the "IE11-" name sends this entry to the "Microsoft-Windows-"
            ' identity branch, and the file name is given explicitly.
            .Name = "IE11-" & .KB
            .Language = ""
            .ReleaseType = "Security Update"
            .Is_IE11_update = True
            .filename = "IE11-Windows6.1-KB" & .KB & "-" & .Platform & ".msu"
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 955484
            .VersionText = "6.1.7601.17514"
            .Name = "Microsoft-Hyper-V-Gic-Win61-Package"
            .Language = ""
            .ReleaseType = "Update"
            ' BRITENIX_TYP is set only on the two Microsoft-Hyper-V-Gic-Win61-Package entries.
            .BRITENIX_TYP = "Driver, VM driver"
            ' This .cab name is kept as given. The final pass builds only .msu names, and only for
            ' entries still without one.
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & ".cab"
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2879017
            .VersionText = "11.2.1.0"
            .Name = "IE11-" & .KB
            .Language = ""
            .ReleaseType = "Security Update"
            .Is_IE11_update = True
            .filename = "IE11-Windows6.1-KB" & .KB & "-" & .Platform & ".msu"
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2862331
            ' This second WinEmb-usbboot-TopLevel entry differs from the KB 2654644 one in KB,
            ' VersionText and its explicit "-USB-Boot" file name. Their identities differ only in
            ' the version part.
            .VersionText = "6.1.7601.18254"
            .Name = "WinEmb-usbboot-TopLevel"
            .Language = ""
            .ReleaseType = "Update"
            .Is_Embedded_update = True
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & "-USB-Boot.msu"
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2884256
            ' This Security Update has a build field of 1 and is paired with a BF_ copy. The
            ' default name is "Windows6.1-KB2884256-x64.msu" on x64.
            .VersionText = "6.1.1.1"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Security Update"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' The three WinMan30 hotfixes that follow, KB 2889748, 2872047 and 2887064, each get a
            ' BF_ copy.
            .KB = 2889748
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan30
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2872047
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan30
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2887064
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan30
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        ' WMF 4.0 packages
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' KB 2819745 provides two entries with different Names under WinMan40, and the slot
            ' after them turns a copy of the second into an en-US language pack.
            .KB = 2819745
            .VersionText = "7.2.7601.16406"
            .Name = "WinMan-WinIP-Package-TopLevel"
            .Language = ""
            .ReleaseType = "Update"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan40
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2819745
            ' This WMI-Providers entry must be the one written directly before the copy below,
            ' since that copy reads NumberOfSpezi - 1.
            .VersionText = "7.2.7601.16406"
            .Name = "WIN8IP-Microsoft-Windows-WMI-Providers"
            .Language = ""
            .ReleaseType = "Feature Pack"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan40
        End With

        ' The slot is replaced by the entry before it (KB 2819745, WMI providers), which then
        ' becomes its en-US language pack.
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
            .Language = "en-US"
            .ReleaseType = "Language Pack"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' Both this hotfix and KB 2895729 carry the note on every foundation, and their BF_
            ' copies take it over.
            .KB = 2914680
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .StatusInfoOfPack = "This is not a public update. "
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2895729
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .StatusInfoOfPack = "This is not a public update. "
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2908518
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2936589
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            ' Is_IE8_update is set on this single entry, and no BF_ copy follows it.
            .Is_IE8_update = True
        End With

        ' Embedded lockdown package
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2932354
            .Name = "Embedded-EmbeddedLockdown-Package-TopLevel"
            .VersionText = "7.1.7601.16511"
            .ReleaseType = "Hotfix"
            .Language = ""
            ' The "Windows7-KB" prefix differs from the default "Windows6.1-KB", so the name is
            ' set here.
            .filename = "Windows7-KB" & .KB & "-" & .Platform & ".msu"
        End With

        ' Hyper-V integration services
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' In this Sub, every Integration Services entry has this Name and an explicit .cab
            ' file name. KB varies between them, but their identities differ only in VersionText.
            .KB = 2761936
            .Name = "Microsoft-Hyper-V-Integration-Services-Package"
            .VersionText = "6.3.9600.16385"
            .ReleaseType = "Update"
            .Language = ""
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & ".cab"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2990372
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2987452
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3004908
            .Name = "Microsoft-Hyper-V-Integration-Services-Package"
            .VersionText = "6.3.9600.17388"
            .ReleaseType = "Update"
            .Language = ""
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & ".cab"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3037623
            .Name = "Microsoft-Hyper-V-Integration-Services-Package"
            .VersionText = "6.3.9600.17681"
            .ReleaseType = "Update"
            .Language = ""
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & ".cab"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3024995
            .Name = "Microsoft-Hyper-V-Integration-Services-Package"
            .VersionText = "6.3.9600.17728"
            .ReleaseType = "Update"
            .Language = ""
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & ".cab"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3020369
            .VersionText = "6.1.1.1"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3042058
            .VersionText = "6.1.1.1"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Security Update"
        End With

        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3063283
            .Name = "Microsoft-Hyper-V-Integration-Services-Package"
            .VersionText = "6.3.9600.17831"
            .ReleaseType = "Update"
            .Language = ""
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & ".cab"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3071740
            .Name = "Microsoft-Hyper-V-Integration-Services-Package"
            .VersionText = "6.3.9600.17903"
            .ReleaseType = "Update"
            .Language = ""
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & ".cab"
        End With

        ' Not added on x86
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' The explicit name has the same form the final pass would build for a build field of
            ' 1, so setting it here leaves the name unchanged.
            .KB = 3072595
            .VersionText = "6.1.1.2"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Security Update"
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & ".msu"
            ' On x86 this entry is flagged not to be added. On any other foundation the flag is
            ' set to False, whatever Pack0 held.
            .do_not_add_this = Foundation_is_x86
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3063109
            .Name = "Microsoft-Hyper-V-Integration-Services-Package"
            .VersionText = "6.3.9600.18080"
            .ReleaseType = "Update"
            .Language = ""
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & ".cab"
        End With

        ' WMF 5.0 packages
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' WMF 5.0 adds KB 3134760 and KB 3094176, each with a TopLevel entry and WMI-Providers
            ' entries. The en-US language pack of KB 3134760 is written last, after all the KB
            ' 3094176 entries.
            .KB = 3134760
            .VersionText = "7.3.7601.1023"
            .Name = "WinMan-WinIP-Package-TopLevel"
            .Language = ""
            .ReleaseType = "Update"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan50
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3134760
            .VersionText = "7.3.7601.1023"
            .Name = "WIN8IP-Microsoft-Windows-WMI-Providers"
            .Language = ""
            .ReleaseType = "Feature Pack"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan50
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3109118
            ' This WinMan40 hotfix sits between the WMF 5.0 entries. A build field of 4 gives
            ' "Windows6.1-KB3109118-v4-x64.msu" on x64.
            .VersionText = "6.1.4.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan40
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3094176
            .VersionText = "7.3.7601.1008"
            .Name = "WinMan-WinIP-Package-TopLevel"
            .Language = ""
            .ReleaseType = "Update"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan50
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3094176
            .VersionText = "7.3.7601.1008"
            .Name = "WIN8IP-Microsoft-Windows-WMI-Providers"
            .Language = ""
            .ReleaseType = "Feature Pack"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan50
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' This language pack is its own block, not a copy, so it does not depend on the order
            ' of the neighbouring entries.
            .KB = 3094176
            .VersionText = "7.3.7601.1008"
            .Name = "WIN8IP-Microsoft-Windows-WMI-Providers"
            .Language = "en-US"
            .ReleaseType = "Language Pack"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan50
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3134760
            .VersionText = "7.3.7601.1023"
            .Name = "WIN8IP-Microsoft-Windows-WMI-Providers"
            .Language = "en-US"
            .ReleaseType = "Language Pack"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan50
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3125574
            .VersionText = "6.1.4.4"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 955484
            ' This is the second Gic entry for KB 955484. Its "-r2" file name keeps it apart from
            ' the first, whose name ends in ".cab" without it.
            .VersionText = "6.1.7601.23403"
            .Name = "Microsoft-Hyper-V-Gic-Win61-Package"
            .Language = ""
            .ReleaseType = "Update"
            .BRITENIX_TYP = "Driver, VM driver"
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & "-r2.cab"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3139399
            .VersionText = "6.1.7601.19180"
            .Name = "WinEmb-usbboot-TopLevel"
            .Language = ""
            .ReleaseType = "Security Update"
            .Is_Embedded_update = True
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & ".msu"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3161608
            .VersionText = "6.1.1.1"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3158626
            .Name = "Microsoft-Hyper-V-Integration-Services-Package"
            .VersionText = "6.3.9600.18339"
            .ReleaseType = "Update"
            .Language = ""
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & ".cab"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3158627
            .Name = "Microsoft-Hyper-V-Integration-Services-Package"
            .VersionText = "6.3.9600.18398"
            .ReleaseType = "Update"
            .Language = ""
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & ".cab"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3172605
            ' The build field is 1 and the revision 4, so the name has no version part:
            ' "Windows6.1-KB3172605-x64.msu" on x64.
            .VersionText = "6.1.1.4"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3168658
            .VersionText = "6.1.1.1"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2519944
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2520487
            ' A build field of 4 gives "Windows6.1-KB2520487-v4-x64.msu" on x64.
            .VersionText = "6.1.4.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2521416
            ' The build field is 2 for both this entry and its BF_ copy, so both default names
            ' contain "-v2-".
            .VersionText = "6.1.2.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2614066
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2704372
            ' A build field of 7 gives "-v7-", e.g. "Windows6.1-KB2704372-v7-x86.msu" on x86, for
            ' this entry and its copy.
            .VersionText = "6.1.7.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2704377
            ' A build field of 6 puts "-v6-" in the default names of this entry and its copy.
            .VersionText = "6.1.6.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
        End With
        NumberOfSpezi += 1
        PackSpezi(NumberOfSpezi) = PackSpezi(NumberOfSpezi - 1)
        With PackSpezi(NumberOfSpezi)
            .Name = "BF_" & .KB
            .LDR_Pack = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2712331
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2738812
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2767652
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2898092
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3090045
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
            ' The note is set without a platform test, and no BF_ copy follows.
            .StatusInfoOfPack = "This is not a public update. "
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3177467
            .VersionText = "6.1.2.5"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2666914
            ' A build field of 7601 lies above 1000, so the default file name has no version part.
            .VersionText = "7.1.7601.18340"
            .Name = "Microsoft-DirectAccess-Connectivity-Assistant-Package-TopLevel"
            .Language = ""
            .ReleaseType = "Update"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3161102
            .VersionText = "6.1.2.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With

        ' WMF 5.1 packages
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' The two WMF 5.1 KBs differ in shape: KB 3156424 gets only a TopLevel entry, while KB
            ' 3191566 also gets both WMI-Providers entries.
            .KB = 3156424
            .VersionText = "7.3.7601.1187"
            .Name = "WinMan-WinIP-Package-TopLevel"
            .Language = ""
            .ReleaseType = "Update"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan51
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3191566
            .VersionText = "7.3.7601.16384"
            .Name = "WinMan-WinIP-Package-TopLevel"
            .Language = ""
            .ReleaseType = "Update"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan51
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3191566
            .VersionText = "7.3.7601.16384"
            .Name = "WIN8IP-Microsoft-Windows-WMI-Providers"
            .Language = "en-US"
            .ReleaseType = "Language Pack"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan51
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 3191566
            .VersionText = "7.3.7601.16384"
            .Name = "WIN8IP-Microsoft-Windows-WMI-Providers"
            .Language = ""
            .ReleaseType = "Feature Pack"
            .Is_Other_Addition_update = True
            .Is_Other_Addition_name = WinMan51
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 4016754
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 4021918
            .Name = "Microsoft-Hyper-V-Integration-Services-Package"
            .VersionText = "6.3.9600.18692"
            .ReleaseType = "Update"
            .Language = ""
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & ".cab"
        End With
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 4072650
            .Name = "Microsoft-Hyper-V-Integration-Services-Package"
            .VersionText = "6.3.9600.19456"
            .ReleaseType = "Update"
            .Language = ""
            ' This is the only Integration Services entry whose explicit name ends in "-r2.cab".
            ' The others use a plain ".cab".
            .filename = "Windows6.1-KB" & .KB & "-" & .Platform & "-r2.cab"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 4490628
            ' The build field is 1, so the default name is "Windows6.1-KB4490628-x64.msu" on x64.
            .VersionText = "6.1.1.2"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 4493132
            ' A build field of 4 gives the default name "Windows6.1-KB4493132-v4-x64.msu" on x64.
            .VersionText = "6.1.4.1"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 976932
            .VersionText = "6.1.7600.16385"
            ' This Name is not the KB digits, so on x64 the identity is
            ' "Microsoft-Windows-LIP-LanguagePack-Package~31bf3856ad364e35~amd64~af-ZA~6.1.7600.16385".
            ' The default file name matches slot 3's.
            .Name = "LIP-LanguagePack-Package"
            .Language = "af-ZA"
            .ReleaseType = "Language Pack"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' A build field of 2 yields "-v2-". This Embedded hotfix has no BF_ copy.
            .KB = 2534381
            .VersionText = "6.1.2.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Hotfix"
            .Is_Embedded_update = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 2685747
            .VersionText = "6.1.1.1"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
            .Is_Embedded_update = True
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 4524752
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            .KB = 4528069
            .VersionText = "6.1.1.1"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With

        'POSReady 7
        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' This value is above Int32.MaxValue (2,147,483,647), so KB must stay a 64-bit or
            ' wider type to hold it. With no filename set, the default on x64 is
            ' "Windows6.1-KB9769321155-x64.msu".
            .KB = 9769321155
            .VersionText = "6.1.7601.17514"
            .Name = "WinEmb-Security-SPP-SKU-POSReady7"
            .Language = ""
            .ReleaseType = "Feature Pack"
        End With

        NumberOfSpezi += 1
        With PackSpezi(NumberOfSpezi)
            ' This is the last entry appended, so NumberOfSpezi ends at its slot and the final
            ' pass stops here.
            .KB = 4567409
            .VersionText = "6.1.1.0"
            .Name = .KB
            .Language = ""
            .ReleaseType = "Update"
        End With

#End Region 'IE 11 for Windows 7

#Region "Adding versions, identities and file names to the packages"
        ' Runs only after every entry is in place, because it reads KB, Name, Language,
        ' VersionText and Platform as the blocks above left them. Slots above NumberOfSpezi are
        ' not touched.
        For n = 1 To NumberOfSpezi
            ' Version is always derived again from VersionText here, so a Version set in a block
            ' above is replaced.
            PackSpezi(n).Version = Get_Version(PackSpezi(n).VersionText)
            ' Only empty identities are built. The seeding loop does not clear Identity, so a
            ' non-empty one from Pack0 would stay on every entry.
            If PackSpezi(n).Identity = "" Then
                ' The x86 branch and the other branch build identical strings apart from the
                ' architecture field. A change to the identity format has to be made in all four
                ' assignments.
                If Foundation_is_x86 Then
                    ' The test compares text, so for KB 2533552 a Name of "2533552" or
                    ' "BF_2533552" counts as a KB package.
                    If PackSpezi(n).KB.ToString = PackSpezi(n).Name Or "BF_" & PackSpezi(n).KB.ToString = PackSpezi(n).Name Then
                        PackSpezi(n).Identity = "Package_for_" & PackSpezi(n).Name & "~31bf3856ad364e35~x86~" & PackSpezi(n).Language & "~" & PackSpezi(n).VersionText
                    Else
                        ' KB and ReleaseType are not part of the identity. The WMI-Providers
                        ' entries of KB 3094176 and KB 3134760 differ only by VersionText.
                        PackSpezi(n).Identity = "Microsoft-Windows-" & PackSpezi(n).Name & "~31bf3856ad364e35~x86~" & PackSpezi(n).Language & "~" & PackSpezi(n).VersionText
                    End If
                Else
                    If PackSpezi(n).KB.ToString = PackSpezi(n).Name Or "BF_" & PackSpezi(n).KB.ToString = PackSpezi(n).Name Then
                        ' Every foundation that is not x86 gets "amd64" in the identity, although
                        ' its Platform is "x64".
                        PackSpezi(n).Identity = "Package_for_" & PackSpezi(n).Name & "~31bf3856ad364e35~amd64~" & PackSpezi(n).Language & "~" & PackSpezi(n).VersionText
                    Else
                        ' An entry with a Language gives, for example,
                        ' "Microsoft-Windows-Media-Format-OOB-Package~31bf3856ad364e35~amd64~en-US~6.1.7601.17514".
                        PackSpezi(n).Identity = "Microsoft-Windows-" & PackSpezi(n).Name & "~31bf3856ad364e35~amd64~" & PackSpezi(n).Language & "~" & PackSpezi(n).VersionText
                    End If
                End If
            End If

            ' Default file name, with the build number as file version when it is between 2 and 1000
            If PackSpezi(n).filename = "" Then
                If (PackSpezi(n).Version.Build <= 1) Or (PackSpezi(n).Version.Build > 1000) Then
                    ' The name is built from KB, not Name, so a "BF_" copy gets the same file name
                    ' as the entry it copies.
                    PackSpezi(n).filename = "Windows6.1-KB" & PackSpezi(n).KB & "-" & PackSpezi(n).Platform & ".msu"
                Else
                    ' KB is joined without padding, so KB 976932 becomes "KB976932". The build
                    ' follows with a leading "v", e.g. "-v3-" for build 3.
                    PackSpezi(n).filename = "Windows6.1-KB" & PackSpezi(n).KB & "-v" & PackSpezi(n).Version.Build & "-" & PackSpezi(n).Platform & ".msu"
                End If
            End If
        Next n
#End Region 'Adding versions, identities and file names to the packages

    End Sub

End Module
