Partial Module DownloadLinks
    ''' <summary>
    ''' Appends one catalogue entry per update to Direct_Link. It continues from the current
    ''' AnzDirectLinks instead of resetting it, so it can run after other routines that fill the
    ''' same list. It adds 102 entries: if AnzDirectLinks is 0 on entry, it is 102 on exit, slots 1
    ''' to 102 hold this routine's data, and slot 0 is never written here. Nothing in this routine
    ''' grows Direct_Link, so it must already have room up to the final index before this runs.
    ''' </summary>
    Public Sub Get_Direct_Links_310()

        ' The counter is advanced before any field is written, so AnzDirectLinks always names the
        ' slot being filled and, after the last entry, the last slot used. Every entry below must
        ' start with this increment. A field written before it would land in the previous entry
        ' and overwrite that entry's value.
        AnzDirectLinks += 1
        ' ver is set on every entry, even when empty, because a field not assigned here keeps
        ' whatever the slot already held. An empty ver marks the plain package for that number,
        ' with no browser or revision variant.
        Direct_Link(AnzDirectLinks).ver = ""
        ' Entries run in ascending Nr, and all variants of one number sit next to each other.
        Direct_Link(AnzDirectLinks).Nr = 3100213

        ' x64 is the 64-bit download and x86 the 32-bit one for the same update; neither link is
        ' derived from the other.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/10/windows6.1-kb3100213-x64_cb96fac4f69b93e5ec02640311bc9efe91b41c6b.msu"
        ' Starting from AnzDirectLinks = 0, this first entry fills slot 1 with an empty ver, Nr
        ' 3100213 and two .msu links whose file names carry the same kb number as Nr. Starting
        ' from 40 instead, the same four fields go to slot 41, because only the running counter
        ' picks the slot and nothing in the entry names a fixed position.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/10/windows6.1-kb3100213-x86_b077d850e4f3fc896093ae9d0b433c74c03d4d34.msu"
        ' Dropping this increment shows how much each entry depends on it. The next four
        ' assignments would land in slot 1 and leave Nr 3100465 there with an empty x86, so
        ' 3100213 would be lost completely. The routine would then finish with a count of 101
        ' instead of 102, and every later entry would sit one slot lower.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3100465
        ' 3100465 takes slot 2 from a start of 0. Its x64 link is still written even though x86 is
        ' blank, so the slot holds a real address on the 64-bit side and an empty string on the
        ' 32-bit side, not two empty fields.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3100465-x64_95d86e683f56668c7fe512daac666559df8c40fb.msu"
        ' An empty x86 means this update has no 32-bit download in the catalogue, so only the x64
        ' link can be offered for it.
        Direct_Link(AnzDirectLinks).x86 = ""
        ' The four 3100773 entries begin with this increment and fill slots 3 to 6 from a start of
        ' 0. Inserting a new entry anywhere above moves them, and every later slot, up by one, so
        ' the slot numbers given in these comments hold only for the list exactly as it stands.
        AnzDirectLinks += 1
        ' The order of fields within an entry does not matter, since every assignment targets the
        ' slot chosen by the increment above. Here Nr comes before ver, while many other entries
        ' set ver first.
        Direct_Link(AnzDirectLinks).Nr = 3100773
        ' Here ver holds the Internet Explorer variant. This entry and the next three all share Nr
        ' 3100773 and differ only in ver, so a match on Nr alone would find four entries.
        Direct_Link(AnzDirectLinks).ver = "IE8"

        ' The IE8 package name has no browser prefix, while the IE9, IE10 and IE11 packages below
        ' start with ie9-, ie10- and ie11-. The file names differ per variant, not just the ver
        ' text.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/11/windows6.1-kb3100773-x64_3ca407323a48714291cf740f461142d77c74bcfd.msu"
        ' In this IE8 entry both links sit under the c folder and neither name has a browser
        ' prefix. Among the four 3100773 entries, the ver value IE8 is therefore the only text in
        ' this slot that names the variant.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/11/windows6.1-kb3100773-x86_020591090baf1a464b7768cfe0d56bdc1b5b7801.msu"
        ' Slot 4 from a start of 0. Nr is written again on each variant instead of being carried
        ' over from the slot above, because every slot is a separate element. Leaving Nr out here
        ' would keep whatever number slot 4 held before this routine ran.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3100773
        Direct_Link(AnzDirectLinks).ver = "IE9"

        ' The ie9- prefix appears in both names of this entry, so its x64 and x86 links agree on
        ' the variant that ver records.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/11/ie9-windows6.1-kb3100773-x64_458dcc503476f783646f27c54a5192fe819d220c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/11/ie9-windows6.1-kb3100773-x86_4b51036e568fc216f35ea41c611a42420ad508bf.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3100773
        Direct_Link(AnzDirectLinks).ver = "IE10"

        ' The two links of one entry can sit under different top path segments, c here and d
        ' below. Each link is stored exactly as given.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/10/ie10-windows6.1-kb3100773-x64_b827576576f9efc498a8827f61d0bed5ae280860.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/10/ie10-windows6.1-kb3100773-x86_67c1161ad541854476a1c2f41a1b772e034990b4.msu"
        ' Slot 6 from a start of 0 holds the IE11 variant and closes the 3100773 group. The next
        ' increment opens 3101155, so the four variants of 3100773 occupy one unbroken run, slots
        ' 3 to 6.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3100773
        Direct_Link(AnzDirectLinks).ver = "IE11"

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/11/ie11-windows6.1-kb3100773-x64_e288c846fa9be69dcee7616383f18272c5872937.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/11/ie11-windows6.1-kb3100773-x86_4bf82f7fcb6a441830c7d9cc7d65416ef72a0cd3.msu"
        ' An IE11 variant can stand alone without IE8 to IE10 siblings, as 3101155 does here.
        AnzDirectLinks += 1
        ' 3101155 takes slot 7 from a start of 0. IE11 is its only ver, so no IE8, IE9 or IE10
        ' entry exists for this number anywhere in this routine, and a request for one of those
        ' variants has nothing to match here.
        Direct_Link(AnzDirectLinks).Nr = 3101155
        Direct_Link(AnzDirectLinks).ver = "IE11"

        ' These links point at a different host from the .msu entries and end in .exe, so entries
        ' in this catalogue do not share one file type.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix4773858/0000/free/487823_intl_x64_zip.exe"
        ' On the .exe host the 32-bit file name says i386 where the .msu names say x86, and each
        ' architecture has its own numbered file. The x86 field holds the 32-bit link whichever
        ' label its name uses.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix4773858/0000/free/487822_intl_i386_zip.exe"
        AnzDirectLinks += 1
        ' 3101217, in slot 8 from a start of 0, opens a run of plain entries that lasts through
        ' the first 3102429 in slot 13. Each entry in that run has an empty ver and both links
        ' present.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3101217

        ' These links sit in an htfx folder instead of secu. The folder is part of the literal
        ' string, and nothing in this routine inspects it, so it has no effect on how the entry is
        ' stored or numbered.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/htfx/2015/11/windows6.1-kb3101217-x64_72a7cef5d075c4b684d54e4f4a64f081555052c5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2015/11/windows6.1-kb3101217-x86_59bff746bdfba29cf3ba7859299fd84aa681ce33.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' Slot 9 from a start of 0. Here x64 is under d and x86 under c, the reverse of the IE10
        ' entry for 3100773, so this list keeps no fixed pairing of top folder to architecture.
        Direct_Link(AnzDirectLinks).Nr = 3101246
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/10/windows6.1-kb3101246-x64_dd54cdbae8a78634f7811d532bb33b7651d8bca0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/10/windows6.1-kb3101246-x86_8dbbff07acfd2527e11278c5244fffb3a5ab98d2.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3101722 takes slot 10 from a start of 0, and both of its links share the d folder.
        Direct_Link(AnzDirectLinks).Nr = 3101722
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/10/windows6.1-kb3101722-x64_068f82bea5cf9ab7b2db99decc412bd28ef4aed3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/10/windows6.1-kb3101722-x86_5eed9e97a51e766e689e82a6817e839f26c71005.msu"
        ' Removing an entry means deleting its increment together with its fields. If the
        ' increment stayed, the routine would still count a slot that nothing here writes, and
        ' that slot would keep whatever it held before, counted as part of this routine's output.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3101746
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/10/windows6.1-kb3101746-x64_0b72098e22e2b1487c53086ce302f064d9bf0661.msu"
        ' 3101746 takes slot 11 from a start of 0, with the x64 link under d and the x86 link
        ' under c.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/10/windows6.1-kb3101746-x86_fee8586c0ac06fca2a2a141f5e10ebc51dd03552.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3102236 takes slot 12 from a start of 0. It is the second plain entry whose links sit in
        ' an htfx folder, and both of its links are under c.
        Direct_Link(AnzDirectLinks).Nr = 3102236
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/htfx/2015/11/windows6.1-kb3102236-x64_97f6d545b7bd476fde00444f59a52df0d4d2601b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/htfx/2015/11/windows6.1-kb3102236-x86_9b22438b29ef9a92cd8d648a30abf472fd404200.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' The first 3102429 entry fills slot 13 from a start of 0, and its v2 revision follows in
        ' slot 14. With both present, a match on Nr alone returns two slots, and ver, empty here
        ' and 2 there, is what separates them.
        Direct_Link(AnzDirectLinks).Nr = 3102429
        ' The hex part of these two names is upper case, unlike most entries. It is kept as given,
        ' and nothing in this routine changes case.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/11/windows6.1-kb3102429-x64_2EAA8A2AA930EF8B4122A6AC25EB2B9CFA73ABC0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/11/windows6.1-kb3102429-x86_D3F5BAD062D83606A52BED5BA35FA8305733BAAF.msu"
        ' A ver of "2" marks the second revision of 3102429, and its file names carry -v2. The
        ' first 3102429 entry, with an empty ver, stays in the list alongside it. The same field
        ' therefore holds a browser name on some entries and a revision number on others.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 3102429
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/01/windows6.1-kb3102429-v2-x64_fbf07105ff35e936f413663e0f4900cb7055368a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/01/windows6.1-kb3102429-v2-x86_6dfa0a567a988f2c888f17196c5a7a16b79c8e68.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3102810 takes slot 15 from a start of 0. Placed after the second 3102429 entry and
        ' before the 3104002 group, it keeps Nr ascending across the revision pair.
        Direct_Link(AnzDirectLinks).Nr = 3102810
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/10/windows6.1-kb3102810-x64_c5145c2d21519cffb332e678bf22da0a22cf0442.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/10/windows6.1-kb3102810-x86_070ad59b111056b22a51a6bbc978bbda42c4720f.msu"
        ' 3104002 repeats the four-variant pattern of 3100773: one Nr, with ver IE8, IE9, IE10 and
        ' IE11 in that order.
        AnzDirectLinks += 1
        ' The 3104002 group fills slots 16 to 19 from a start of 0. Within single entries its
        ' folders mix c and d: IE8 has x64 under c and x86 under d, IE9 has the reverse, IE10
        ' keeps both under c, and IE11 splits them again.
        Direct_Link(AnzDirectLinks).Nr = 3104002
        Direct_Link(AnzDirectLinks).ver = "IE8"

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/11/windows6.1-kb3104002-x64_859c5c8d3eedb64bf0b8bd2a8d2b9bcc37407bc3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3104002-x86_4ed0a7892aef873f99cb76139ee20e7c5a6217c7.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3104002
        Direct_Link(AnzDirectLinks).ver = "IE9"

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/ie9-windows6.1-kb3104002-x64_2b7dc10acf3f250dce3c0bb5db59835040c67f93.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/11/ie9-windows6.1-kb3104002-x86_48efffc3414ba68d05147586f9bab992e0377e3f.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3104002
        Direct_Link(AnzDirectLinks).ver = "IE10"

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/11/ie10-windows6.1-kb3104002-x64_50336fcfa309d6acffff2ab0fddb50c827b64708.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/11/ie10-windows6.1-kb3104002-x86_06b1bfa405c5ec32e40cf3924fd593d35e708147.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3104002
        Direct_Link(AnzDirectLinks).ver = "IE11"

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/11/ie11-windows6.1-kb3104002-x64_fb0a01c4920c5a58c72202385e20143cad4514e6.msu"
        ' Slot 19 from a start of 0 closes the 3104002 group. The next increment opens 3105578,
        ' which has a lone IE8 entry, so an IE8 variant can stand alone just as an IE11 one can.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/ie11-windows6.1-kb3104002-x86_7d659176a4ccbbc9618c88a72e3d77896f487db1.msu"
        ' 3105578 is listed only with an IE8 variant, and that variant has only a 64-bit link.
        AnzDirectLinks += 1
        ' Because this IE8 entry has no siblings, a request for the IE9, IE10 or IE11 variant of
        ' 3105578 has nothing to match in this routine. The entry takes slot 20 from a start of 0.
        Direct_Link(AnzDirectLinks).Nr = 3105578
        Direct_Link(AnzDirectLinks).ver = "IE8"

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3105578-x64_ebd148770697034259d5aaf709c85ee0146e1954.msu"
        ' The blank is assigned explicitly instead of being left out, so slot 20 cannot keep a
        ' 32-bit link from whatever the slot held before.
        Direct_Link(AnzDirectLinks).x86 = ""
        AnzDirectLinks += 1

        ' In this entry ver is written after the increment but apart from Nr. All fields still go
        ' to the same slot, so only the preceding increment decides where they land.
        Direct_Link(AnzDirectLinks).ver = ""
        ' 3106991, in slot 21 from a start of 0, has an empty ver yet uses .exe links. An empty
        ' ver therefore marks a plain package without implying the .msu format.
        Direct_Link(AnzDirectLinks).Nr = 3106991

        ' x86 is assigned before x64 here, which does not change which slot receives them. The en
        ' dash, comma and parentheses in this path stay unescaped while spaces are %20, so the
        ' string is stored as written.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/latest/DevDiv11047338/50727.8677/free/488531_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/latest/DevDiv11047338/50727.8677/free/488532_intl_x64_zip.exe"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3107998 takes slot 22 from a start of 0. Its links are in the updt folder, a third
        ' folder name besides secu and htfx, and like the others it is kept only as part of the
        ' literal.
        Direct_Link(AnzDirectLinks).Nr = 3107998
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/11/windows6.1-kb3107998-x64_df89354aa6b4428952dd52af5acd91b9a0c9ae10.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/11/windows6.1-kb3107998-x86_43ea5c023e0a2138671ab2b6608b7fcbf6f7147e.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3108371 takes slot 23 from a start of 0, with both links under d, and it is followed
        ' directly by 3108381 in slot 24.
        Direct_Link(AnzDirectLinks).Nr = 3108371
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3108371-x64_b5f113175336b0fb642e82059d36cd136ba518de.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3108371-x86_3ae19bf9be2f7dc8c8543378844ae9a91d9d2976.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' x64 is assigned before Nr. The link still belongs to 3108381 because both assignments
        ' target the same slot.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3108381-x64_0b39234a75bde39b2eb68eeb37c396b665ffc494.msu"

        Direct_Link(AnzDirectLinks).Nr = 3108381
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3108381-x86_79c077f0a5cd42f5542586f6979f3a33dcc9b9f6.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3108604 takes slot 25 from a start of 0. It joins 3100465 and 3105578 as an entry with a
        ' blank x86, which shows that the blank occurs both with an empty ver and with an IE8 ver.
        Direct_Link(AnzDirectLinks).Nr = 3108604
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3108604-x64_6e07cebfd63da274b01579ece15d64e27d9240e3.msu"
        ' 3108604 has a 64-bit link only.
        Direct_Link(AnzDirectLinks).x86 = ""
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3108664 fills slot 26 from a start of 0. No VersionText is written for it here, so the
        ' slot keeps whatever VersionText it held before this routine ran.
        Direct_Link(AnzDirectLinks).Nr = 3108664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3108664-x64_9673c01a4e00a8f2a1abae886545052185e579c0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3108664-x86_b2e783ad9a7c5fa97d339ed40609692fd5a6eb1e.msu"
        ' This increment opens slot 27 from a start of 0. The VersionText written just below
        ' therefore belongs to the new slot, 3108669, and not to 3108664 above, even though it
        ' comes before the Nr assignment.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' VersionText is assigned on only four entries in this routine: the two 3108669 entries
        ' and the two 3123862 entries. On every other entry this routine leaves the field
        ' unwritten.
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.0"

        Direct_Link(AnzDirectLinks).Nr = 3108669
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3108669-x64_23ab31bda3f675118c450ce691424cca2cea0077.msu"
        ' In the first 3108669 entry the x64 link is under d and the x86 link under c, while the
        ' second entry keeps both under d.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/11/windows6.1-kb3108669-x86_5ad727ebb96055a0c62ee8c12f5f653314cc2f9c.msu"
        ' Adding a third 3108669 package would need its own VersionText. With the same Nr and an
        ' empty ver, it could otherwise not be told apart from these two.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.1"

        Direct_Link(AnzDirectLinks).Nr = 3108669
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3108669-x64_1bf6f8c426e3a4b2bd78afc3ba5e3f30b2fab19c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3108669-x86_18983647ed7ecf8c676e56816a032d708e0a2cb5.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3108670 takes slot 29 from a start of 0. It starts a run of plain .msu entries, all with
        ' empty ver and both links under d, that lasts through 3109103 in slot 31.
        Direct_Link(AnzDirectLinks).Nr = 3108670
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3108670-x64_4d0f2f897534e97e0b4e61ab5a2734f5f2c4a652.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3108670-x86_d0656d0423c6225687ce8c32189c8a36cb22b326.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3109094
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3109094-x64_229f0a31c680557039d084eb1a6249c17c921c8e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3109094-x86_82039bdab75cc60f59e5d944ceb7832c52b6f648.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3109103
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3109103-x64_5a443c08ac3f02ae8a7ec1100f306f8cf0d216db.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3109103-x86_c0f1ce4eafbe4a952a0ff22199f7952fd82b865f.msu"
        ' This increment opens slot 32 from a start of 0, for 3109118.
        AnzDirectLinks += 1
        ' Here ver is "4" though the link names carry no revision tag, so for 3109118 the revision
        ' is recorded only in ver. It is the only entry for that number.
        Direct_Link(AnzDirectLinks).ver = "4"

        Direct_Link(AnzDirectLinks).Nr = 3109118
        ' Like 3106991, this entry takes .exe files from the .exe host while its ver names no
        ' browser. Its path is the same Windows 7 path that the IE8 variant of 3125446 uses
        ' further down.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix3352135/7600/free/488939_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix3352135/7600/free/488938_intl_i386_zip.exe"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3109560 and 3110329 fill slots 33 and 34 from a start of 0 as plain .msu entries with
        ' both links under d.
        Direct_Link(AnzDirectLinks).Nr = 3109560
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3109560-x64_3e909863df771bf441c1e411b1f746722ec76736.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3109560-x86_a6437abb26830d61d6e3aaf458252caa9996ba8b.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3110329
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3110329-x64_4ed9eebee2938cf8c55550e2a7f196a409e80b76.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3110329-x86_88310fe80c3ef4690ab91a89c7af2c6d3baff7a3.msu"
        AnzDirectLinks += 1
        ' 3110711, like the other IE11-only entries that follow, has no IE8 to IE10 variants and
        ' is fetched from the .exe host.
        Direct_Link(AnzDirectLinks).ver = "IE11"

        ' 3110711 takes slot 35 from a start of 0. Its x64 and x86 files share one Fix folder and
        ' differ in their leading number and in the x64 or i386 label.
        Direct_Link(AnzDirectLinks).Nr = 3110711
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix5324118/0000/free/488386_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix5324118/0000/free/488385_intl_i386_zip.exe"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3112148, 3112343, 3115858 and 3118401 fill slots 36 to 39 from a start of 0. All are
        ' plain entries with an empty ver and both links, spread over updt and secu folders.
        Direct_Link(AnzDirectLinks).Nr = 3112148
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/12/windows6.1-kb3112148-x64_26f6f966e572b6c10b7fdbd3ca457733bbdb90e0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/12/windows6.1-kb3112148-x86_ca5a59d4ff5425c593950902f365af9baa955117.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3112343
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/11/windows6.1-kb3112343-x64_ae89ac671a49d9408e03cd9195e684b4a1fa035a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/11/windows6.1-kb3112343-x86_6e4ece0960241e6a2d988996da90d6b7bc317bc6.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3115858
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/01/windows6.1-kb3115858-x64_a95be5ad42a22d5787980bcd137738b52a0c4758.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/01/windows6.1-kb3115858-x86_11f3b68870f5c03dd66232da895b212d52b9f950.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3118401
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/02/windows6.1-kb3118401-x64_99153d75ee4d103a429464cdd9c63ef4e4957140.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/02/windows6.1-kb3118401-x86_db0267a39805ae9e98f037a5f6ada5b34fa7bdb2.msu"
        AnzDirectLinks += 1
        ' 3119070 in slot 40 and 3119137 in slot 41, from a start of 0, are consecutive IE11-only
        ' entries on the .exe host, each under its own Fix folder.
        Direct_Link(AnzDirectLinks).ver = "IE11"

        Direct_Link(AnzDirectLinks).Nr = 3119070
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix5434892/0000/free/488546_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix5434892/0000/free/488545_intl_i386_zip.exe"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"

        Direct_Link(AnzDirectLinks).Nr = 3119137
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix5454342/0000/free/488894_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix5454342/0000/free/488893_intl_i386_zip.exe"
        ' This increment opens slot 42 from a start of 0. Starting with 3121212, a run of plain
        ' .msu entries continues through 3123479 in slot 47.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3121212
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/01/windows6.1-kb3121212-x64_25ab65ea160fd6ae7bbbd08b8b43173ab51d445a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/01/windows6.1-kb3121212-x86_2dd8ce5f50fce83a0c1d5e8fad964e6bd7f3c149.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3121255
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/02/windows6.1-kb3121255-x64_3394134a5ffd4a1409ef5ad4bb0f3eb378029293.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/02/windows6.1-kb3121255-x86_b329d68e6adb24a337b54cf7445b23a548cab119.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3121461
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3121461-x64_2f7a438695099020805cf660bf9cdc5d507d8209.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3121461-x86_4758b00be348bc05947d1f6997e28ef87b8c4b5b.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3121918
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3121918-x64_9c9f205dcb539ac78f36389866561433db182351.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3121918-x86_8ac61d3e9dc9a3835b41083f34ec91cc6a795f02.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3122648
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3122648-x64_b78c05ba98861f6744a978df438e0fc2bffcc643.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3122648-x86_5e02e075b081dc7e621372227ce72c2f22450e5a.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3123479
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3123479-x64_f8d8752d60da493c119b5b03c6b54ffc5dbff69d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3123479-x86_9c0c4a6279016ff83e0dadfc7976cd0c05fb97bd.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.1"
        Direct_Link(AnzDirectLinks).Nr = 3123862

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/01/windows6.1-kb3123862-x64_a2555dff8716e38f55daff6de0b999f11417e194.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/01/windows6.1-kb3123862-x86_b19e6f5084c483ab9b8391c9aeff80691faab72a.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.2"

        Direct_Link(AnzDirectLinks).Nr = 3123862
        ' The second 3123862 package has its own pair of links, both under d, while the first pair
        ' sits under c. Only the shared Nr ties the two pairs together.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3123862-x64_e68ab110cb47a61e884a2aa1b85a043ced9b6036.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3123862-x86_3b7e8e7077dfd179a0ba8e0c46e3829f1873a5db.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3124000 and 3124001 take slots 50 and 51 from a start of 0. Adjacent numbers are
        ' separate entries, and the only field they share is the empty ver.
        Direct_Link(AnzDirectLinks).Nr = 3124000
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3124000-x64_6a4f98d825e8462f8a6260c14c5acb3c0a9ac1cd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3124000-x86_76d3f8d559ba6cddff37412b8ada7c052000f2af.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3124001
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/12/windows6.1-kb3124001-x64_754fcc274ac87c61250d45c904838f6a42f32e4a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3124001-x86_7a97b37ce07f93fdc67657e9edf815ec10932028.msu"
        ' 3124275 follows the same IE8, IE9, IE10, IE11 sequence, with the IE8 file again lacking
        ' a browser prefix.
        AnzDirectLinks += 1
        ' The 3124275 group fills slots 52 to 55 from a start of 0. It is the third four-variant
        ' group, after 3100773 and 3104002, and the last one in this routine.
        Direct_Link(AnzDirectLinks).Nr = 3124275
        Direct_Link(AnzDirectLinks).ver = "IE8"

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3124275-x64_a104e0e7e27c2f6f7b308cca6342023e26f5d7b2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/12/windows6.1-kb3124275-x86_4043ae645a913df0c5af18347975e21b70ebd8da.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3124275
        Direct_Link(AnzDirectLinks).ver = "IE9"

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/ie9-windows6.1-kb3124275-x64_75bae5677fff68e9ab2b38ce8bc23dcafb83aa89.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/12/ie9-windows6.1-kb3124275-x86_bd6749602e582dae39c088e06fea2baaa84c2902.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3124275
        Direct_Link(AnzDirectLinks).ver = "IE10"

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/ie10-windows6.1-kb3124275-x64_5f6301f170ec4fec1d4681c62f9062e7682f31ed.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/12/ie10-windows6.1-kb3124275-x86_9f4fd4d9e30237b5974388a0072a9d8a21074a11.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3124275
        Direct_Link(AnzDirectLinks).ver = "IE11"

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/12/ie11-windows6.1-kb3124275-x64_b2e0e13209bebfe621103763eede09ffeb35710b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/12/ie11-windows6.1-kb3124275-x86_7ae60dab807dac60ee692a7b69c36f59fc0abb71.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3124280, in slot 56 from a start of 0, follows the 3124275 group and returns to an empty
        ' ver.
        Direct_Link(AnzDirectLinks).Nr = 3124280
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/01/windows6.1-kb3124280-x64_e0da5e691ccc01ac5f2139128ea4f5d676d9b367.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/01/windows6.1-kb3124280-x86_74f39eedfe561769b1f9b76cdf99a10f5df5b281.msu"
        AnzDirectLinks += 1
        ' 3124625 is listed only as an IE8 variant with a 64-bit link and an empty x86.
        Direct_Link(AnzDirectLinks).Nr = 3124625
        Direct_Link(AnzDirectLinks).ver = "IE8"

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/12/windows6.1-kb3124625-x64_ce245f57b91ddf79781cb6446bfafe0054e485ea.msu"
        ' As with 3105578, the empty x86 is written explicitly, so slot 57 from a start of 0
        ' carries no 32-bit link.
        Direct_Link(AnzDirectLinks).x86 = ""
        AnzDirectLinks += 1
        ' 3125446 has only an IE8 and an IE11 entry. The IE8 one comes from a Windows 7 path on
        ' the .exe host and the IE11 one from the Internet Explorer 11 path, so the variants of
        ' one number need not share a path.
        Direct_Link(AnzDirectLinks).Nr = 3125446
        Direct_Link(AnzDirectLinks).ver = "IE8"

        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix5867040/7600/free/488997_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix5867040/7600/free/488996_intl_i386_zip.exe"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3125446
        Direct_Link(AnzDirectLinks).ver = "IE11"

        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix5867713/0000/free/488999_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix5867713/0000/free/488998_intl_i386_zip.exe"
        AnzDirectLinks += 1
        ' ver "4" here matches the -v4 in both file names. No lower revision of 3125574 is listed
        ' in this routine.
        Direct_Link(AnzDirectLinks).ver = "4"

        ' 3125574 takes slot 60 from a start of 0, and its -v4 files are the only packages listed
        ' for that number.
        Direct_Link(AnzDirectLinks).Nr = 3125574
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3125574-v4-x64_2dafb1d203c8964239af3048b5dd4b1264cd93b9.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3125574-v4-x86_ba1ff5537312561795cc04db0b02fbb0a74b2cbd.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3126446, 3126587, 3126593 and 3127220 fill slots 61 to 64 from a start of 0, all plain
        ' .msu entries under the secu folder.
        Direct_Link(AnzDirectLinks).Nr = 3126446
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/01/windows6.1-kb3126446-x64_191bd43115f35bdea4e34f18c3dfedec17c000bf.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/01/windows6.1-kb3126446-x86_eb520294346b223a0db07f174adfab93dc39ffa8.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3126587
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/01/windows6.1-kb3126587-x64_a9c28babef00f427021b566bdc4d3adbb07deb9e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/01/windows6.1-kb3126587-x86_2cc12374530d761edd469fa823c3547fd3b6acae.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3126593
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/01/windows6.1-kb3126593-x64_f5c9d338dc8ebb0bc11e648f91ce179f47d6587f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/01/windows6.1-kb3126593-x86_b5c632370f62f958b09ab123a75518cbfd33abae.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3127220
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/01/windows6.1-kb3127220-x64_f1d88d7ada924a174e7b4c24d16229360de95cff.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/01/windows6.1-kb3127220-x86_e37990f67b986ebb8acc886cc0b5efee9ad51de9.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3128146 takes slot 65 from a start of 0. Its two empty links are written explicitly,
        ' like the single blanks elsewhere, so no address from the slot's earlier contents
        ' survives.
        Direct_Link(AnzDirectLinks).Nr = 3128146
        ' Both links are empty, so this entry gives no download address of its own.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' This flag is set on this entry only, which is why both links above can stay empty: the
        ' update is served only from the tool's own server. Other entries never assign the flag
        ' and keep whatever value their slot already held.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True
        ' From a start of 0 this opens slot 66 for 3133043. It is the second entry in a row with a
        ' blank x86, but unlike the entry before it, it still has an x64 link.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3133043
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/01/windows6.1-kb3133043-x64_43094309e6085f94d44a31f94c6ecbf473f6ad12.msu"
        ' 3133043 has a 64-bit link only.
        Direct_Link(AnzDirectLinks).x86 = ""
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3133977, 3134214 and 3134760 fill slots 67 to 69 from a start of 0, each with an empty
        ' ver and both links.
        Direct_Link(AnzDirectLinks).Nr = 3133977
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/03/windows6.1-kb3133977-x64_7c11a96b02a1800067ce6772f6a316021cac2bfb.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/03/windows6.1-kb3133977-x86_077d2fdbee21af06c2d89fe594e653e8bab6da7e.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3134214
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/01/windows6.1-kb3134214-x64_34bbebbfb83fc430c10601b068b98c99642faa6b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/01/windows6.1-kb3134214-x86_56bf78a611e835e287fb3688e8f1f9615093dfe4.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3134760
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/03/windows6.1-kb3134760-x64_d720851ef4b5a37c1c8bdd2e5bf4c77dcc625e8c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/03/windows6.1-kb3134760-x86_304112a9215348dc5331f48525fc5fc76ea796a6.msu"
        AnzDirectLinks += 1
        ' From here on, several IE11-only entries use .msu files with an ie11- prefix, while
        ' others use the .exe host. The file type follows the entry, not the ver value.
        Direct_Link(AnzDirectLinks).ver = "IE11"

        ' 3134814 takes slot 70 from a start of 0, and both of its file names carry the ie11-
        ' prefix that matches its ver.
        Direct_Link(AnzDirectLinks).Nr = 3134814
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/02/ie11-windows6.1-kb3134814-x64_767d1d92ffe0b505792717fac0e7af71469d1c38.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/ie11-windows6.1-kb3134814-x86_4fac954b2fdbf1b799e2e7fbf6f0bfee6d9e2293.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3135445 through 3137061 fill slots 71 to 74 from a start of 0. They are plain entries
        ' that mix updt and secu folders.
        Direct_Link(AnzDirectLinks).Nr = 3135445
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/01/windows6.1-kb3135445-x64_dedb49db575d1335e08b64115acbfb58ff1c79cc.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/01/windows6.1-kb3135445-x86_1d302afb7a411105f1a0a8971b7c9b8c3d0d240c.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3135983
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/windows6.1-kb3135983-x64_1b3fd06c4e9f0960fcecbcc3c94204524853dc5b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/windows6.1-kb3135983-x86_be3b3ad58acc3920fbdd7f34111217038a73660f.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3135988
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/windows6.1-kb3135988-x64_0284da36d4f73fde631856be34202d17f5c6993a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/windows6.1-kb3135988-x86_513cbc7444b317f8f6f935d6241319c97f098c0f.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3137061
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/03/windows6.1-kb3137061-x64_a09a61d82b7ea2b137c4a84f563ea2f4fd9776e3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/03/windows6.1-kb3137061-x86_63e793080d225693b7ba988c2d6d5689ab79c7a0.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"

        ' 3138368, in slot 75 from a start of 0, is the last IE11-only entry on the .exe host. The
        ' later IE11-only entries here all use .msu files with the ie11- prefix.
        Direct_Link(AnzDirectLinks).Nr = 3138368
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix6330778/0000/free/489722_intl_x64_zip.exe"
        ' Here the leading number of the x86 file is one above the x64 one, the reverse of the
        ' 3110711 entry. Each link is stored as given, and neither number is derived from the
        ' other.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix6330778/0000/free/489723_intl_i386_zip.exe"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3138378 through 3138962 fill slots 76 to 80 from a start of 0 as plain .msu entries.
        Direct_Link(AnzDirectLinks).Nr = 3138378
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/04/windows6.1-kb3138378-x64_fbe541edb672677d46abf07d951f16d72a4eb668.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/04/windows6.1-kb3138378-x86_9827d775d1c20c04b8ded79ee00522c8a48a16fd.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3138612
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/02/windows6.1-kb3138612-x64_f7b1de8ea7cf8faf57b0138c4068d2e899e2b266.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/02/windows6.1-kb3138612-x86_6e90531daffc13bc4e92ecea890e501e807c621f.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3138901
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/03/windows6.1-kb3138901-x64_0862c8499395c8801368c08c91f2e1f69875aa78.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/03/windows6.1-kb3138901-x86_a95575422ef8ccf157d021d062429a5a63e978d9.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3138910
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/windows6.1-kb3138910-x64_accd87884dcd28f2214ad74a43e4b9639e34078b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/windows6.1-kb3138910-x86_e881714d67d8761a20df086510e57b29fee06058.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3138962
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/windows6.1-kb3138962-x64_e139cdc45b3c69a686bfd329179f7435842e17ed.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/windows6.1-kb3138962-x86_0ce1027b791fb7110d23739c2af8183413f64134.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3139398 takes slot 81 from a start of 0, and the next entry, 3139399, takes slot 82.
        Direct_Link(AnzDirectLinks).Nr = 3139398
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/windows6.1-kb3139398-x64_4a5707dfad03116b078bc99de404e89a9d93c801.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/windows6.1-kb3139398-x86_3413ef7a8fb60c9f7561838af5a505dd5fd9fcf1.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3139399
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/05/windows6.1-kb3139398-v2-x64_1cbfbc19531dc3621d629ebb70f020c876442cc8.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/05/windows6.1-kb3139398-v2-x86_ecf0b6cfdac4920fcb029cd97a4a043a924629ed.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3139852 and 3139914 fill slots 83 and 84 from a start of 0, and each splits its links
        ' between the c and d folders.
        Direct_Link(AnzDirectLinks).Nr = 3139852
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/02/windows6.1-kb3139852-x64_357208c86c8aa137f9ff26dc221aa06309070f36.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/windows6.1-kb3139852-x86_88338bcf98a63fe1c69cdfd5a561adfcafc31d86.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3139914
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/windows6.1-kb3139914-x64_ad8a18b8aada73f20225d233444a578902508596.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/02/windows6.1-kb3139914-x86_3df17382a74df45c63dff5c1ed5858866e108a40.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' The first 3139923 entry fills slot 85 from a start of 0, and the v2 entry fills slot 86.
        ' As with 3102429, a lookup needs ver to choose between them.
        Direct_Link(AnzDirectLinks).Nr = 3139923
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/03/windows6.1-kb3139923-x64_94DCAD85E5B58EEA968DCDCE2A6731BE8E1951E5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/03/windows6.1-kb3139923-x86_044781B7AE58D52470255E6E977853118FAC4ECD.msu"
        AnzDirectLinks += 1
        ' A ver of "2" marks the second revision of 3139923, as with 3102429. Its first entry,
        ' with empty ver and upper-case hex in the names, stays in the list alongside it.
        Direct_Link(AnzDirectLinks).ver = "2"

        Direct_Link(AnzDirectLinks).Nr = 3139923
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3139923-v2-x64_d9fe5636da3c4368f3f00f1142c10b2aff150279.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3139923-v2-x86_d7d2bf6cde41c004d024ffd0657f8fa2fe6780f4.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"

        ' 3139929 takes slot 87 from a start of 0. It is an IE11-only entry with .msu names that
        ' carry the ie11- prefix.
        Direct_Link(AnzDirectLinks).Nr = 3139929
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/ie11-windows6.1-kb3139929-x64_5b4f2d22357d07356268754673e294a8c38c810f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/02/ie11-windows6.1-kb3139929-x86_9169041a0907e5eb8f9a581f3e37cd2186c832f7.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3139940, 3140245, 3140410 and 3140735 fill slots 88 to 91 from a start of 0, all plain
        ' entries with both links.
        Direct_Link(AnzDirectLinks).Nr = 3139940
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/02/windows6.1-kb3139940-x64_38fc3fb8e8088281ec8004f262617b7ff9a4750d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/02/windows6.1-kb3139940-x86_b453a1e3a9e4e4666517b0686753c0aa261ef753.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3140245

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/04/windows6.1-kb3140245-x64_5b067ffb69a94a6e5f9da89ce88c658e52a0dec0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/04/windows6.1-kb3140245-x86_cdafb409afbe28db07e2254f40047774a0654f18.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3140410
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/windows6.1-kb3140410-x64_6a1c74354fcde8194eb62f1a5fa2cd315025559c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/windows6.1-kb3140410-x86_d9bfa0dc532975bda0e8806ed37a8fba5d22d227.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3140735
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/windows6.1-kb3140735-x64_2974644b035c4b0d2bbf45ab345d106d67fe677f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/02/windows6.1-kb3140735-x86_5da18309c2e05bf81c4c0d60778499fa2b60f16f.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"

        ' 3141092 takes slot 92 from a start of 0. It is another IE11-only .msu entry, with both
        ' links under d.
        Direct_Link(AnzDirectLinks).Nr = 3141092
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/02/ie11-windows6.1-kb3141092-x64_f9b525cf7c047e594c7dce3e46a4a5640dd82aad.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/02/ie11-windows6.1-kb3141092-x86_ff8e5f755b465968be32fe21a9238277b076b8fe.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3142024 and 3142042 fill slots 93 and 94 from a start of 0, with all four links under d.
        Direct_Link(AnzDirectLinks).Nr = 3142024
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/03/windows6.1-kb3142024-x64_1f039be67e608a5a2719137524a70a28db5f01cd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/03/windows6.1-kb3142024-x86_f71439763d753da6ef509a6d9968319933834984.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3142042
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/03/windows6.1-kb3142042-x64_d198cca1a25e31a5d1c48edbbe4fa251f925bc26.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/03/windows6.1-kb3142042-x86_82e85278b6710bd11f8c980aa55522f48a9f4052.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3145126 takes slot 95 from a start of 0. It is the last entry in this routine with a
        ' blank x86.
        Direct_Link(AnzDirectLinks).Nr = 3145126
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/04/windows6.1-kb3145126-x64_b571f419d0ab485a560531abd322001b89ac33c0.msu"
        ' 3145126 has a 64-bit link only.
        Direct_Link(AnzDirectLinks).x86 = ""
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3145739, 3146706, 3146963 and 3147071 fill slots 96 to 99 from a start of 0, plain
        ' entries with both links present.
        Direct_Link(AnzDirectLinks).Nr = 3145739
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/04/windows6.1-kb3145739-x64_b9ae7ee29555dce4d1a225fd1324176a2538178a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/04/windows6.1-kb3145739-x86_4f25a57341be0a4f2a2d8e98115f53cab2ff7ee4.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3146706
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/03/windows6.1-kb3146706-x64_ee0c2e133e693eb9031c7dfc7b8a85539d711c56.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/03/windows6.1-kb3146706-x86_febda4d5f154f9b12206e807a5a1c8320e657c62.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3146963
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/03/windows6.1-kb3146963-x64_bbbddfc808278542c8b4f101f2b8211b8065c62d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/03/windows6.1-kb3146963-x86_afe7be00f5312e8e5865e58de88363f21e053d1a.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        Direct_Link(AnzDirectLinks).Nr = 3147071
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/03/windows6.1-kb3147071-x64_ad245aff79345024c2fdf632bfb23a75d3d32b22.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/03/windows6.1-kb3147071-x86_686f6e44770a0c6b15578f25734d95f9b3b69b8b.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"

        ' 3148198 takes slot 100 from a start of 0 and is the last IE11 entry in this routine.
        Direct_Link(AnzDirectLinks).Nr = 3148198
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/04/ie11-windows6.1-kb3148198-x64_48547348ace320815ca2a51a3fe17705725f8a32.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/04/ie11-windows6.1-kb3148198-x86_aeb5071bbea8f9152ea0d2f7ec6ccf9bc6b464dc.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""

        ' 3148851 takes slot 101 from a start of 0.
        Direct_Link(AnzDirectLinks).Nr = 3148851
        ' This path uses a uprl folder instead of the secu, updt or htfx folders seen elsewhere.
        ' Each address is kept verbatim, and nothing here builds a link from parts.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2016/03/windows6.1-kb3148851-x64_fbff08c429fbf400cca576ce57663f4c18a5afc6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2016/03/windows6.1-kb3148851-x86_4021a8a31a4494fe962b27a826ace5a5e388fc93.msu"
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr is set right after ver in this last entry. As everywhere, only the increment above
        ' decides the slot, and AnzDirectLinks is left pointing at this entry when the routine
        ' returns.
        Direct_Link(AnzDirectLinks).Nr = 3149090

        ' From a start of 0 this last entry is slot 102, and the counter ends at 102. If the
        ' routine is called with the counter at 40, it leaves the counter at 142 with slots 41 to
        ' 142 filled. An entry appended after it that starts with the same increment would go to
        ' slot 143.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/03/windows6.1-kb3149090-x64_2c38ff3ebea484b9e0d08b6070596375194c6f8d.msu"
        ' A new update added after this entry needs its own increment first. Without it, the new
        ' fields would overwrite 3149090 in slot 102 and the count would stay at 102.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/03/windows6.1-kb3149090-x86_d01aedef64a334f6269eb6783b65aea0e94e4259.msu"
    End Sub
End Module
