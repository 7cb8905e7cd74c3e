' Appends a fixed table of download entries to the shared Direct_Link array, advancing the shared
' AnzDirectLinks counter once per entry. Each entry stores a KB number in Nr, a tag in ver
' ("IE11", "PCI" or empty) and one URL each for x64 and x86. Every entry tagged "PCI" takes its Nr
' from the entry written just before it, so the order of the table is part of its meaning and not
' only its layout. The sub only adds to whatever value AnzDirectLinks holds on entry, so its
' entries land after any already in the array, and the counter is left pointing at the last slot
' it filled.
Partial Module DownloadLinks

    ''' <summary>
    ''' Writes 50 KB entries and 16 "PCI" entries, 66 slots in all, at indexes AnzDirectLinks+1
    ''' through AnzDirectLinks+66 as the counter stood on entry. For example, entering with 120
    ''' fills slots 121 to 186 and leaves the counter at 186. Direct_Link must already have room for
    ''' that top index, since nothing here resizes it. The counter is never reset, so a second call
    ''' appends another copy of all 66 entries after the first set rather than replacing it.
    ''' </summary>
    Sub Get_Direct_Links_50_ESU()

        ' The counter is advanced before each write, so after the step it names the slot being
        ' filled and the slot at the entering value is left untouched. With a counter entered at
        ' 0, this first entry lands at index 1, which is offset 1 in the offsets used below.
        AnzDirectLinks += 1
        ' KB5000800 - IE11 - 2021-02
        Direct_Link(AnzDirectLinks).ver = "IE11"
        ' Nr holds the KB number as a bare integer without its letters; the same digits appear in
        ' both file names below, so any edit to one should be made to all three values.
        Direct_Link(AnzDirectLinks).Nr = 5000800
        ' Every entry in this table fills both x64 and x86, and the two URLs of an entry always
        ' differ, so neither field keeps a value left over from earlier use of the slot.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/02/windows6.1-kb5000800-x64_0eae7053ab4dba426c63e5d335f491caac0c2f2d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/02/windows6.1-kb5000800-x86_ad5313a810f4caa2fdbf6ba9c73cf86ef3887a6b.msu"

        ' KB5000841
        AnzDirectLinks += 1
        ' An empty ver marks an ordinary KB entry, neither "IE11" nor "PCI". All four fields are
        ' still assigned, so a slot that held older data is overwritten in each of them.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5000841
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/03/windows6.1-kb5000841-x64_dbb8a2b131f2e1339d3b01fd40eaf7fb7257d2b2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/03/windows6.1-kb5000841-x86_5c5ab2b05cfad0a5c3b2e5059cbccaf4f657bd81.msu"

        ' Companion entry at offset 3, directly behind KB5000841 at offset 2. It must stay
        ' directly behind that entry, because its Nr is found only by position.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Nr is copied from the previous slot instead of being written out, so this entry inherits
        ' 5000841. The lookback reads a slot filled by this sub only because no "PCI" entry is
        ' first here; moving one to the top would make it read whatever slot precedes this sub's
        ' entries.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        ' All 16 "PCI" entries use this same x64 and x86 pair, so the URL alone does not show
        ' which KB a "PCI" entry belongs to; only its copied Nr does.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' KB5000851
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Offset 4; this KB has no companion, since the next block is a new KB with its own Nr
        ' literal.
        Direct_Link(AnzDirectLinks).Nr = 5000851
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/03/windows6.1-kb5000851-x64_7346e1be7ef4feedc1f3277c8e5fd6d5483e6ad7.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/03/windows6.1-kb5000851-x86_5722560c9d2567e81dbad843b35750f7e6aec28f.msu"

        ' KB5001335
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 5001335 at offset 5 is the source of the Nr copied by the "PCI" entry at offset 6, so
        ' changing this literal changes both entries.
        Direct_Link(AnzDirectLinks).Nr = 5001335
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/04/windows6.1-kb5001335-x64_0f92904cb93a7bd30cc5c0ba86c7e6fe4a91047d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/04/windows6.1-kb5001335-x86_0233251fcc39501ef15cadb5398fda14af0ba598.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Traced: the counter is now entering value plus 6, so AnzDirectLinks - 1 reads offset 5
        ' and this entry receives 5001335.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' KB5001392
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5001392
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/04/windows6.1-kb5001392-x64_3d4bf11b61555079383974b3070e26d21aec79d1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/04/windows6.1-kb5001392-x86_48d241c8cf5c221163270d5f4d27803763353f4e.msu"

        ' KB5001639
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Offset 8; like every entry with an empty ver, it sets its own Nr literal and never reads
        ' from a neighbouring slot.
        Direct_Link(AnzDirectLinks).Nr = 5001639
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2021/03/windows6.1-kb5001639-x64_de64f5cb314e3eac59bb3c4371c9ba802adf0f22.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2021/03/windows6.1-kb5001639-x86_f7571200399e9c1099c37cc78c5b0a5481259989.msu"

        ' KB5003165 - IE11 - 2021-04
        AnzDirectLinks += 1
        ' Offset 9, the second "IE11" entry. None of the seven "IE11" entries is followed by a
        ' "PCI" entry; each "PCI" entry follows an entry whose ver is empty.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 5003165
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/04/windows6.1-kb5003165-x64_49839200f99d6c5bc43abcac74596cd329a9bf37.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/04/windows6.1-kb5003165-x86_b0909d955fa008228567755c99a23f27100bb2af.msu"

        ' KB5003228 
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5003228
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/05/windows6.1-kb5003228-x64_895426bd63466e5a2de384c54c50ae4cceaed5f0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/05/windows6.1-kb5003228-x86_09eb2a138c55a9bf3547ac180dbe1b3095addc67.msu"

        ' KB5003233
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5003233
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/05/windows6.1-kb5003233-x64_e51f18e0b70f455bc318123599af001b67344047.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/05/windows6.1-kb5003233-x86_d989ecc9f9e89fd854e739f9ac336c279a498968.msu"

        ' At offset 12 this entry copies 5003233 from offset 11. If a new KB entry were inserted
        ' between KB5003233 and this block, the copied Nr would silently become the inserted
        ' entry's number instead.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' KB5003636
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5003636
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/06/windows6.1-kb5003636-x64_e2aabcce4fb9bc837196648afb8175be10b308c4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/06/windows6.1-kb5003636-x86_f15b1d887bdfbd2202575d3bb3b968731b803e29.msu"

        ' KB5003667 - 2021-06
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5003667
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/06/windows6.1-kb5003667-x64_aa28d16a485d5499f51ba45570642e5eee71b826.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/06/windows6.1-kb5003667-x86_bec54b0acd38c0cf3ecdebe0850cc2253d37bb08.msu"

        ' The increment must come before the Nr copy. Traced: before this step the counter is
        ' entering value plus 14 (KB5003667); copying first would write Direct_Link at offset 14
        ' with the Nr from offset 13, 5003636, overwriting KB5003667's own number.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' After the increment the lookback reads offset 14, so this entry correctly receives
        ' 5003667.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' KB5003694
        AnzDirectLinks += 1
        ' Offset 16 follows a "PCI" entry, so it must set its own Nr; only "PCI" entries use the
        ' lookback.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5003694
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/06/windows6.1-kb5003694-x64_7cd04de8875135a255fbc3651cdb21b8b5fc67c0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/06/windows6.1-kb5003694-x86_1e2d191dbcfaf21b444cac1f51bdba5ab1a4412a.msu"

        ' KB5004233 - IE11 - 2021-06
        AnzDirectLinks += 1
        ' Offset 17, the third "IE11" entry; like the others, it is written in the same four-field
        ' form as an ordinary entry and differs only in ver.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 5004233
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/06/windows6.1-kb5004233-x64_97a3b607355de0032069c3a9a3fcbb1b033b60ea.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/06/windows6.1-kb5004233-x86_c3e21775d3cdfc45924cd3d6eef8230fbd122949.msu"

        ' KB5004289
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5004289
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/07/windows6.1-kb5004289-x64_b927b11a92ec8e10c69afdefc2263eb0439091ad.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/07/windows6.1-kb5004289-x86_be28b462d7b3877cb9bea6dad60efdea21eb9a01.msu"

        ' Offset 19 copies 5004289 from offset 18.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' KB5004307
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5004307
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/07/windows6.1-kb5004307-x64_826002c6e32bf0fd2220d8307cd0dd6104a7d045.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/07/windows6.1-kb5004307-x86_fa16374e8a1d01fedebddb5e1121aee7589a1061.msu"

        ' KB5004951
        AnzDirectLinks += 1
        ' KB5004307 at offset 20 and KB5004951 here at offset 21 get no companion, so pairing is
        ' decided entry by entry, not by any fixed spacing in the table.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5004951
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/07/windows6.1-kb5004951-x64_2fcf9eaa66615884884cc1cb9f75fc96294cbf2a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/07/windows6.1-kb5004951-x86_09808f3b8a74ce862f6e21ba36617c5b9bd53a3d.msu"

        ' KB5004953
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5004953
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/07/windows6.1-kb5004953-x64_62d21485a29cad041230e4c647baeaeacc09ac7c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/07/windows6.1-kb5004953-x86_076aed0ffca7ef0c30d6e4dfda0346f6b319f448.msu"

        ' Offset 23 copies 5004953 from offset 22, the entry directly above.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"


        ' KB5005036
        AnzDirectLinks += 1
        ' The ver tag, not the heading comment, is what marks this entry as "IE11"; the heading
        ' names only the KB.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 5005036
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/07/windows6.1-kb5005036-x64_2f6ee6065e03f558c383f04f7471adc75f99c6b5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/07/windows6.1-kb5005036-x86_274781db15e4c586282d4006c56eceb87435a58d.msu"

        ' KB5005088
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5005088
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/08/windows6.1-kb5005088-x64_f99b02b4eed63d24adbb61f5317fbbd21caa6872.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/08/windows6.1-kb5005088-x86_32e2dde162f5e0bfdf5c823c159272da2d101b62.msu"

        ' Offset 26 copies 5005088. After this step two slots hold Nr 5005088, the KB entry and
        ' its companion, so Nr alone is not a unique key in Direct_Link; ver tells the two apart.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' KB5005089 
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5005089
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/08/windows6.1-kb5005089-x64_cce9afc2d782eb3e576e6c13600374e72ae27399.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/08/windows6.1-kb5005089-x86_b1a711dfc6d75c37f59da0c3dd7be0668a8284d8.msu"

        ' KB5005392
        AnzDirectLinks += 1
        ' Offset 28; its Nr literal is written out like every other non-"PCI" entry.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5005392
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2021/07/windows6.1-kb5005392-x64_8295ab3dd326e6c201e48017dc6aa7d657234e40.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2021/07/windows6.1-kb5005392-x86_0111df05a2f02c50458a678684ac20b24efa9721.msu"

        ' KB5005563
        AnzDirectLinks += 1
        ' Offset 29, the fifth "IE11" entry.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 5005563
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/09/windows6.1-kb5005563-x64_0e21b8a71e6a2f0d1bac7a8fdcbe0445456c78e2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/09/windows6.1-kb5005563-x86_fd0d9c08f979d42ca8ebf2ede84d32fc7a803500.msu"

        ' KB5005615
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5005615
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/09/windows6.1-kb5005615-x64_eb9d29f10e1eec5f91546e1c034e834c4a5916e2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/09/windows6.1-kb5005615-x86_bd07393bfd12f0f466fc95f4c4d711546c1bf664.msu"

        ' KB5005633 
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5005633
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/09/windows6.1-kb5005633-x64_59086895fe5fdba20aba8361778708f76489f834.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/09/windows6.1-kb5005633-x86_5cf2cc7813322b5ddd01ca1a6e82316da70074b2.msu"

        ' Offset 32 copies 5005633 from offset 31.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' KB5006671 
        AnzDirectLinks += 1
        ' Offset 33, an "IE11" entry placed directly after a "PCI" entry. Because it writes its
        ' own Nr, the preceding companion has no effect on it.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 5006671
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/09/windows6.1-kb5006671-x64_bdbf59b72f64161ebb89c9b7646e84e002ba033d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/09/windows6.1-kb5006671-x86_7900ebe5208e30a2feee2dd09683cdca2ff8890f.msu"

        ' KB5006728
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5006728
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/10/windows6.1-kb5006728-x64_f71394e7d9bf55ef317467bd2206853c1a5cd773.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/10/windows6.1-kb5006728-x86_0c25e6dc183f8819688833a3b3dd1030e7341a48.msu"

        ' KB5006743
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5006743
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/10/windows6.1-kb5006743-x64_fb16fb35510d187cd7cf879684d6a125b5e3bb35.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/10/windows6.1-kb5006743-x86_2320484f254619d756ac36a758fb6069270e1664.msu"

        ' Offset 36 copies 5006743 from offset 35.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' KB5007233
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5007233
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/11/windows6.1-kb5007233-x64_03cc54ad7a5d9907079459363acb87717379cce8.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/11/windows6.1-kb5007233-x86_8253e3dd173b72f3a4c430a5692080447dbc4caa.msu"

        ' KB5007236
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5007236
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/11/windows6.1-kb5007236-x64_565c856b7c9b814eb75f7f66b25ec2b49f10bc42.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/11/windows6.1-kb5007236-x86_a0f80c93010ba469535af31269e03a27cefffbff.msu"

        ' Offset 39 copies 5007236. The next companion sits only two slots later, which works
        ' because each "PCI" entry directly follows its own KB entry.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' KB5008244
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5008244
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/12/windows6.1-kb5008244-x64_c81c585d39ba28e41a30dee804279e3cc9e746a6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/12/windows6.1-kb5008244-x86_dcdc36e40807179b4cc3fec3e5a3ba3b80c8cfec.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Offset 41 copies 5008244. Had KB5008244 been removed, this lookback would read the "PCI"
        ' entry at offset 39 and still yield 5007236, giving that KB a second companion instead of
        ' raising any error.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' KB5008282
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5008282
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/12/windows6.1-kb5008282-x64_23442d0fdff798be905733e683897145736ef363.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/12/windows6.1-kb5008282-x86_1fe479999f71341844b3e61f387afa31a434d6aa.msu"

        ' KB5008605
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5008605
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2021/11/windows6.1-kb5008605-x64_447625edeb90a37737ca4c413358a91927e513ab.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2021/11/windows6.1-kb5008605-x86_ac65909cb800f1ac38e0297b55ff15e0fb676b76.msu"

        ' KB5008867
        AnzDirectLinks += 1
        ' Offset 44; a run of four KB entries without companions begins at offset 42 and ends at
        ' offset 45.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5008867
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/12/windows6.1-kb5008867-x64_8bc4ae723a7b87774224b1105aa13937f658bc58.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/12/windows6.1-kb5008867-x86_d017444b0a7e175141ad3b8cbc1f01f43845e51c.msu"

        ' KB5008890
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5008890
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/12/windows6.1-kb5008890-x64_346f23014feed2b72429f76ee1845ad79d7f0b33.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/12/windows6.1-kb5008890-x86_704235a14bca126e5713b6e3cf9fa1d957692ffd.msu"

        ' KB5009610
        AnzDirectLinks += 1
        ' Offset 46, source of the Nr copied by the companion at offset 47.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5009610
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2022/01/windows6.1-kb5009610-x64_ddbe2d2900684802fec97880c50fbd2bf4287cb4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/01/windows6.1-kb5009610-x86_f1b7d3229d3626e44b9137d6a1c3c04cd872cc72.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Traced: the counter is at entering value plus 47, so the lookback reads offset 46 and
        ' the entry receives 5009610.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' KB5009621 
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5009621
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2022/01/windows6.1-kb5009621-x64_4f45ea40980c099d3280ef1f4306215c601cd0fc.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/01/windows6.1-kb5009621-x86_2a693df44701335dd856670d1dc44d241addbf0a.msu"

        ' KB5010798
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 5010798 is written before 5010404, so Nr values in the array are not in ascending order;
        ' code that scans Direct_Link by Nr cannot depend on sorted order.
        Direct_Link(AnzDirectLinks).Nr = 5010798
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2022/01/windows6.1-kb5010798-x64_6f690ddb42ab85d3dcac7e6b34e16eb70df6e477.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2022/01/windows6.1-kb5010798-x86_3c5d6092c9c3f20f3ae0333fa8f5ed12298c4e6a.msu"

        ' KB5010404
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5010404
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/02/windows6.1-kb5010404-x64_7208a0bd02f249d1293abfb7ddf3391c2802d2f0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/02/windows6.1-kb5010404-x86_e4ab419e0c3343af3d0a75992e1729648c792d6e.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Offset 51 copies 5010404, not 5010798, because the lookback follows slot order and not
        ' numeric order.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' KB5010422
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5010422
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2022/02/windows6.1-kb5010422-x64_439ac65ea2fd7712db8918bc51dbe5e6bda97246.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2022/02/windows6.1-kb5010422-x86_b5274b816aa82045ae98c8d161ab010ce75a4c77.msu"

        ' KB5011486 - IE11 - 2022-02
        AnzDirectLinks += 1
        ' Offset 53, the last of the seven "IE11" entries in this table.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 5011486
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2022/02/windows6.1-kb5011486-x64_2a798b417a40a38657ba7de0afafa3c01f999603.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2022/02/windows6.1-kb5011486-x86_79b85b9175a46009a8697ad348dc133dd848087d.msu"

        ' KB5011529
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5011529
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/03/windows6.1-kb5011529-x64_e3cc68a1cd88f5870922e5c7a2b88e18d88c3dd7.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/03/windows6.1-kb5011529-x86_728f4b107f7ea4d2aff78d52e43e34be60047fbe.msu"

        ' KB5011552
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5011552
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2022/03/windows6.1-kb5011552-x64_6e52667087856241a314914ef1febe19eb0d52f1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/03/windows6.1-kb5011552-x86_300ab43cc2b4a4ad92ee63a624437c12e0b4c1b2.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Offset 56 copies 5011552 from offset 55.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"


        ' KB5012138
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5012138
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/03/windows6.1-kb5012138-x64_0fbc0a523bdfe4e14214b905a6974e997c6f045e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/03/windows6.1-kb5012138-x86_489465feac723e50c656906423c10cbcf7a0df4a.msu"

        ' KB5012151
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5012151
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/03/windows6.1-kb5012151-x64_3c218d1cbe8df074d0088b087826a9469c101a47.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/03/windows6.1-kb5012151-x86_6fa0ffa2aee05f1f3b6330cdb471a47ef0b8f55e.msu"

        ' KB5012626
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5012626
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/04/windows6.1-kb5012626-x64_3d9ee11f940704b61c567035edbbf6d668828631.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/04/windows6.1-kb5012626-x86_ac87d3d516529dbc923a08681ade44dae0b7f171.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Offset 60 copies 5012626 from offset 59.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' KB5012649
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5012649
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2022/04/windows6.1-kb5012649-x64_e27e92f0bf600f47a58338b18700d510824b3d72.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2022/04/windows6.1-kb5012649-x86_c9a7ba501396cbec1b083757b386dbedf9b7074c.msu"

        ' KB5013620
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5013620
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/04/windows6.1-kb5013620-x64_81c48fb725fe5d924ce1f1cd60c5580b65af9257.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/04/windows6.1-kb5013620-x86_0060018694f4bb816e2aaa4d2730a52eebe810e0.msu"

        ' KB5013637
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5013637
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/04/windows6.1-kb5013637-x64_9adc2154ff84511c2dd3aeebab9594999b5c7297.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/04/windows6.1-kb5013637-x86_38e65611a167a7acb7c692e351b95d374ee75579.msu"

        ' KB5013999
        AnzDirectLinks += 1
        ' Offset 64; with KB5014012 after it, these are the last two KB entries written by this
        ' sub.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5013999
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2022/05/windows6.1-kb5013999-x64_adc4f6dd359710946f242a0d4801d4764c4073b3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2022/05/windows6.1-kb5013999-x86_d398f652b1c690d78298d2a262d8ed09b7dbef1c.msu"

        ' KB5014012
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5014012
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2022/05/windows6.1-kb5014012-x64_1a6f26c6d4e17cd1b9f46d6c3dc024a876514c58.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2022/05/windows6.1-kb5014012-x86_d110b2899ec8a89c9619377c9bf1a05ea110fd6a.msu"

        ' Final entry, at offset 66; it is the slot the counter names when the sub exits.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Receives 5014012 from offset 65, so the table ends with that KB and its companion
        ' sharing one Nr.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' Return exits the sub exactly as reaching End Sub would. On exit AnzDirectLinks indexes
        ' this last "PCI" entry, so any later write that first increments the counter starts at
        ' the next free slot.
        Return
    End Sub

End Module
