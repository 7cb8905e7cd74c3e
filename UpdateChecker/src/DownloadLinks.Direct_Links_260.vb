Partial Module DownloadLinks
    ''' <summary>
    ''' Appends this block of catalogue entries to Direct_Link, one entry per update number and
    ''' revision, in ascending Nr order from 2600100 to 2649909. Each entry is written at the slot
    ''' just after the last one filled. This call therefore adds its entries after any earlier
    ''' block, and AnzDirectLinks finishes on the last slot it filled.
    ''' </summary>
    Public Sub Get_Direct_Links_260()

        ' The counter is raised before any field is written, so every assignment below goes to the
        ' new slot. Moving the increment after the field lines would overwrite the previous entry.
        ' Array slots are counted from one here: when AnzDirectLinks is 0 on entry, the first
        ' entry lands in slot 1.
        AnzDirectLinks += 1
        ' An empty ver marks the base release of an update. Later revisions of the same Nr follow
        ' as separate entries with ver "2", "3" and so on.
        Direct_Link(AnzDirectLinks).ver = ""
        ' The literal 2600100 is an Integer constant in Visual Basic, far below Integer.MaxValue
        ' of 2147483647, so every seven-digit Nr in this block fits without a type suffix. Nr and
        ' ver together form the key of a slot. For this slot the key is 2600100 with the empty
        ' string.
        Direct_Link(AnzDirectLinks).Nr = 2600100
        ' Hotfix packages come as one self-extracting file per architecture. The trailing size
        ' notes are for reading only and nothing here uses them.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv953290/50727.5692/free/437212_intl_x64_zip.exe" ' 100.0 MB
        ' The x86 link uses the same folder as the x64 link and differs only in the file part: the
        ' number before _intl and the tag i386 in place of x64. Here that number is one lower than
        ' the x64 one. Elsewhere it is higher or further apart, so neither link can be built from
        ' its partner, and both must be copied whole.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv953290/50727.5692/free/437211_intl_i386_zip.exe" '  83.5 MB

        ' Worked trace: if AnzDirectLinks was 0 when the method started, the first entry went to
        ' slot 1, and this increment moves the counter to 2. The fields below then fill slot 2 and
        ' leave slot 1 as it was. The increment does not grow Direct_Link, so a slot must already
        ' exist at each index this method reaches.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' No other slot in this block carries 2600333, so this base release with an empty ver is
        ' the only key for this number.
        Direct_Link(AnzDirectLinks).Nr = 2600333
        ' Only a 64-bit cabinet is listed for this number, so x86 stays empty and cab marks the
        ' x64 file as a .cab rather than an .msu or .exe.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/09/wssg-kb2600333-x64-enu_b7306de26c0ff3c4c3711d7bfb4459acf6f4e820.cab" '   4.2 MB
        ' x86 is set to the empty string on purpose instead of being skipped. Every entry in this
        ' method writes ver, Nr, x64 and x86, so these four fields never keep text from whatever
        ' the slot held before this call.
        Direct_Link(AnzDirectLinks).x86 = ""
        ' This method only ever sets cab to True and never to False. An entry that does not
        ' mention it keeps whatever value its slot already held.
        Direct_Link(AnzDirectLinks).cab = True

        ' From here on the typical hotfix entry has the same four assignments, with both
        ' architectures taken from one hotfix folder and no size notes or flag lines.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2600484
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix376467/7600/free/436333_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix376467/7600/free/436332_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' First of two slots for 2600907. The base release comes before revision "2", so the block
        ' stays in ascending Nr order even where one number takes several slots, and ver sets the
        ' order within one number.
        Direct_Link(AnzDirectLinks).Nr = 2600907
        ' Both links are empty, but the size notes still record the file sizes. For this entry the
        ' files are reached only through the tool's own mirror, as the flag below says.
        Direct_Link(AnzDirectLinks).x64 = "" '  59.0 MB
        Direct_Link(AnzDirectLinks).x86 = "" '  52.9 MB
        ' Like cab, this flag is only ever set to True here. Entries without the line rely on the
        ' slot's existing value.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True


        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' The same Nr as the entry above, now with ver "2". Nr on its own does not identify an
        ' entry, and a lookup has to match Nr and ver together. The base entry is mirror-only,
        ' while this revision has its own hotfix links.
        Direct_Link(AnzDirectLinks).Nr = 2600907
        ' The folder name of this .NET 3.0 package uses a plain hyphen between the framework name
        ' and the platform, where the .NET 2.0 folders above use an en dash. Each string is kept
        ' as written. Changing one form into the other would store a different address string.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.NET%20Framework%203.0%20-%20Win7,%20Windows%20Server%202008%20R2%20(CBS)/sp2/DevDiv953346/30729.5721/free/437003_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.NET%20Framework%203.0%20-%20Win7,%20Windows%20Server%202008%20R2%20(CBS)/sp2/DevDiv953346/30729.5721/free/437002_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Base release of 2601014, set up like the 2600907 base above. Both links are empty, the
        ' sizes are kept only in the notes, and the mirror flag is set after the link lines.
        Direct_Link(AnzDirectLinks).Nr = 2601014
        Direct_Link(AnzDirectLinks).x64 = "" '  99.3 MB
        Direct_Link(AnzDirectLinks).x86 = "" '  83.9 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True


        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' Revision "2" of the previous mirror-only entry. It has public links for both
        ' architectures, while the base release shares its Nr but has none.
        Direct_Link(AnzDirectLinks).Nr = 2601014
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix480136/7600/free/469969_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix480136/7600/free/469968_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2601207
        ' Only a 32-bit file is listed for this update, so x64 is empty while x86 carries the
        ' link.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix378533/7600/free/436833_intl_i386_zip.exe" ' 159.5 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 2601456 is a plain hotfix entry. Both files come from one hotfix folder, and the slot
        ' gets no flag line from this entry.
        Direct_Link(AnzDirectLinks).Nr = 2601456
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381261/7600/free/437296_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381261/7600/free/437295_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2601517
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381767/7600/free/437067_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381767/7600/free/437065_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2601626
        ' Security and regular updates come as .msu files whose names contain the KB number and
        ' architecture. The size notes give x64 first, then x86.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/10/windows6.1-kb2601626-x64_3f6ef9169cfb9fab0d107b61710a1dad1438b9d0.msu" '  15.2 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/10/windows6.1-kb2601626-x86_82de710143f00685529dbd70b377a9d640c6a0fe.msu" '  12.3 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Neighbouring entries switch hosts freely. The .msu entry above and the one below come
        ' from the update host, while this one comes from the hotfix host, so the host cannot be
        ' guessed from the position in the list.
        Direct_Link(AnzDirectLinks).Nr = 2603203
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381219/7600/free/437606_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381219/7600/free/437591_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2603229
        ' For 2603229 only an x64 .msu is listed. The size note sits on x64, and x86 is empty with
        ' no note, so this slot records no 32-bit size at all.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/10/windows6.1-kb2603229-x64_aea29b57253c8f271d99b76f09839dbf1c0a7f86.msu" '  12.2 MB
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2603262
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383885/7600/free/436991_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383885/7600/free/436989_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 2603469 has the same shape as 2603229: one x64 .msu from the updt folder of the update
        ' host and an empty x86 without a note.
        Direct_Link(AnzDirectLinks).Nr = 2603469
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/02/windows6.1-kb2603469-x64_6e58ebaec54895b2c4ce6c3f7614e2d19b7cef03.msu" '  12.2 MB
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        ' This revision has no base-release entry in this block. A ver above "" therefore does not
        ' promise that lower revisions are listed.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2604066
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380941/7600/free/437634_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380941/7600/free/437598_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2604115
        ' A security .msu pair from the secu folder. The file names run windows6.1-kb, then the
        ' Nr, then the architecture and a long hexadecimal suffix, so the Nr inside each name
        ' matches the Nr field of this slot.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/03/windows6.1-kb2604115-x64_f803cbb37f3ff118c75241f830755dd540e17cc5.msu" '  17.7 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/03/windows6.1-kb2604115-x86_ce7a451847e64a24f0d847374df553967fbc8bfd.msu" '  11.9 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2604141
        ' A second .NET 2.0 hotfix from the same product folder as the first entry of this method,
        ' in a different DevDiv subfolder. The Nr 2604141 does not appear anywhere in the path, so
        ' the number and the link cannot be derived from each other.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv953538/50727.5691/free/437220_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv953538/50727.5691/free/437219_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2604201
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381834/7600/free/437765_intl_x64_zip.exe"
        ' 2604201 lists only the x64 hotfix file. Unlike some later x64-only entries, x86 has no
        ' size note, so this slot gives no sign of a 32-bit package.
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' No slot in this block holds a base release for 2604521. It appears only as revision "2",
        ' with links for both architectures.
        Direct_Link(AnzDirectLinks).Nr = 2604521
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix377951/7600/free/436776_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix377951/7600/free/436774_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2605597
        ' .NET 2.0 hotfix again, with both architectures in one DevDiv folder. The x86 file number
        ' is one below the x64 one, as in the first entry.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv953864/50727.5697/free/438487_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv953864/50727.5697/free/438486_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2605692
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381023/7600/free/439958_intl_x64_zip.exe"
        ' x86 is empty, but the size note still records a 32-bit size. That file is listed nowhere
        ' in this entry, and neither flag is set.
        Direct_Link(AnzDirectLinks).x86 = "" ' 106.3 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2606025
        ' 2606025 is x64-only like 2604201, with an empty x86 and no note for it.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix377816/7600/free/437006_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2607047
        ' 2607047 has .msu links for both architectures but no size notes. Leaving the notes out
        ' gives exactly the same stored fields as an entry that has them.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/11/windows6.1-kb2607047-x64_c907c56873736be9882fc31912a9d7a554db61e7.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/11/windows6.1-kb2607047-x86_3e7cc66da554d0654af8fc9365f7140ac45fbbf9.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Of all entries in this method, 2607070 alone writes both flag lines. Every other flagged
        ' entry writes only one of them.
        Direct_Link(AnzDirectLinks).Nr = 2607070
        Direct_Link(AnzDirectLinks).x64 = "" ' 311.4 MB
        Direct_Link(AnzDirectLinks).x86 = "" ' 278.9 MB
        ' Both flags are set on this entry. The mirror-only files are cabinets, so once the mirror
        ' supplies them they take the same handling as other .cab entries.
        Direct_Link(AnzDirectLinks).cab = True
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        ' Revision "3" is the only slot for 2607496, and it has only an x64 link. This number
        ' therefore has neither a base release nor a 32-bit file in this block.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2607496
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385088/7600/free/437133_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2607560
        ' This link points to the download center over https, unlike the plain http update and
        ' hotfix hosts used elsewhere in this block.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/F/7/1/F71CED6C-91EE-43A4-A31A-5D011FA98D70/Windows6.1-KB2607560-x64.msu" ' 5.06 MB
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/F/7/1/F71CED6C-91EE-43A4-A31A-5D011FA98D70/Windows6.1-KB2607560-x86.msu" ' 3.83 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2607576
        ' A regular update from the updt folder, with .msu files and size notes for both
        ' architectures.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/10/windows6.1-kb2607576-x64_3166594c38861f78b5cbb24d5df06e79ba5eda66.msu" '   3.8 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/10/windows6.1-kb2607576-x86_3a4349f7ec2e919c4b3ea1323c2b5314ffe3a31d.msu" '   2.9 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2607712
        ' This pair comes from the crup folder of the update host rather than secu or updt. Only
        ' the folder differs. The file names keep the same kb and architecture pattern.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/09/windows6.1-kb2607712-x64_8fd8c94fd519ba5898d7a73926a8a6036e0bfdf3.msu" '   5.0 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/09/windows6.1-kb2607712-x86_8ed3261c9cf4dd454b8958a7b2e6bc491d216c40.msu" '  3.86 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2607863
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix402873/7600/free/449142_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix402873/7600/free/449127_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 2607930 appears only as revision "2", with public hotfix links for both architectures.
        Direct_Link(AnzDirectLinks).Nr = 2607930
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381042/7600/free/436985_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381042/7600/free/436988_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' x64-only hotfix for 2608408. x86 is written as the empty string with no note.
        Direct_Link(AnzDirectLinks).Nr = 2608408
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381096/7600/free/436983_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2608658
        ' 2608658 and the next Nr, 2608659, differ by one, yet they are separate updates with
        ' separate files. Nr has to match exactly. Merging neighbouring numbers into one slot
        ' would pair a key with the wrong package.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/02/windows6.1-kb2608658-x64_6e0eb4c0b9e64c21d483822aca104a4b4b455b30.msu" '  11.8 MB
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2608659
        ' Like 2608658 above, this is an x64-only .msu from the updt folder, with an empty x86 and
        ' no 32-bit note.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/08/windows6.1-kb2608659-x64_f603d267c1dc169b2423d040bde8055863e8e65c.msu" '   9.1 MB
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2608694
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381059/7600/free/437132_intl_x64_zip.exe"
        ' x86 is empty but has a 101.3 MB note, the same shape as 2605692. A 32-bit size is
        ' recorded, yet no link and no mirror flag are given for it.
        Direct_Link(AnzDirectLinks).x86 = "" ' 101.3 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2609442
        ' This hotfix sits under a different product path from the others. Only the 64-bit file is
        ' listed, and the size note gives the x64 size.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Win08%20R2%20Storage%20Essentials/nosp/2609442/6.1.7600.16390/free/438551_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "" ' 375.8 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Base release of 2610379, mirror-only, with 22.2 MB and 13.0 MB in the notes. Revision
        ' "2" directly after it has the public hotfix links for the same number.
        Direct_Link(AnzDirectLinks).Nr = 2610379
        Direct_Link(AnzDirectLinks).x64 = "" '  22.2 MB
        Direct_Link(AnzDirectLinks).x86 = "" '  13.0 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2610379
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix390895/7600/free/440861_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix390895/7600/free/440845_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' ver "4" is the only entry for this Nr. The "-v4-" in the file names matches the revision
        ' number.
        Direct_Link(AnzDirectLinks).ver = "4"
        Direct_Link(AnzDirectLinks).Nr = 2612905
        ' Both architectures share one download-center folder, so the two links differ only in the
        ' trailing x64 or x86 of the file name.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/B/7/9/B7919DBB-0D86-4270-B0D4-0483BED01E18/Windows6.1-KB2612905-v4-x64.msu" ' 2.78 MB
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/B/7/9/B7919DBB-0D86-4270-B0D4-0483BED01E18/Windows6.1-KB2612905-v4-x86.msu" ' 2.29 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2612966
        ' Start of nine entries in a row, 2612966 to 2614956, each a single base release with
        ' hotfix links for both architectures and no flags.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381635/7600/free/437619_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381635/7600/free/437594_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2613988
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix377485/7600/free/437754_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix377485/7600/free/437757_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2614022
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381649/7600/free/437560_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381649/7600/free/437557_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2614066
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix373903/7600/free/437471_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix373903/7600/free/437470_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2614122
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380786/7600/free/437166_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380786/7600/free/437163_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2614136
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380848/7600/free/440360_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380848/7600/free/440359_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2614451
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix374054/7600/free/440404_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix374054/7600/free/440403_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2614892
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384718/7600/free/437175_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384718/7600/free/437170_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2614956
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383776/7600/free/437174_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383776/7600/free/437168_intl_i386_zip.exe"


        ' The first of three entries for this Nr. The base release and revision "2" are both
        ' mirror-only with identical sizes, and only revision "3" has public links.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2615128
        Direct_Link(AnzDirectLinks).x64 = "" '  99.9 MB
        Direct_Link(AnzDirectLinks).x86 = "" '  84.5 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True


        AnzDirectLinks += 1
        ' A second mirror-only entry for the same Nr, with the same sizes as the base. It is a
        ' separate slot, so removing either one shifts every later slot index down by one.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2615128
        Direct_Link(AnzDirectLinks).x64 = "" '  99.9 MB
        Direct_Link(AnzDirectLinks).x86 = "" '  84.5 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        ' The newest revision of this Nr is the only one of the three with public links.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2615128
        ' Revision "3" holds the only public links for 2615128. Worked trace: if AnzDirectLinks
        ' was k before the base entry of this number, the base, revision "2" and this revision
        ' fill slots k+1, k+2 and k+3.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380792/7600/free/438138_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380792/7600/free/438135_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2615174
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383770/7600/free/437559_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383770/7600/free/437556_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2615327
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380944/7600/free/437176_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380944/7600/free/437173_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2615592
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384700/7600/free/437816_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384700/7600/free/437818_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2615701
        ' Base release of 2615701. Both links are empty, the small sizes are in the notes and the
        ' mirror flag is set below. Revision "2" right after it supplies the public hotfix links.
        Direct_Link(AnzDirectLinks).x64 = "" '   7.8 MB
        Direct_Link(AnzDirectLinks).x86 = "" '   3.5 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2615701
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix379793/7600/free/437977_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix379793/7600/free/437962_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' 2615763 appears only as revision "2".
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2615763
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix382137/7600/free/437481_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix382137/7600/free/437480_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2615847
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384703/7600/free/437554_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384703/7600/free/437563_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2616142
        ' This .NET 3.5 hotfix path has sp1 as its service-pack segment, where the .NET 2.0 and
        ' 3.0 paths above have sp2. Each path is one full literal, and no part of it is put
        ' together from shared pieces.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.5%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp1/DevDiv953887/30729.5449/free/451146_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.5%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp1/DevDiv953887/30729.5449/free/451145_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2616332
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381292/7600/free/437709_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381292/7600/free/437706_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2616386
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381055/7600/free/437533_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381055/7600/free/437529_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2616471
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381852/7600/free/437635_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381852/7600/free/437597_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2616514
        ' Base release of 2616514, mirror-only, with both sizes in the notes.
        Direct_Link(AnzDirectLinks).x64 = "" '  29.6 MB
        Direct_Link(AnzDirectLinks).x86 = "" '  22.2 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True


        AnzDirectLinks += 1
        ' Revision "3" follows the base directly, with no "2" entry in between. Revision numbers
        ' here are not consecutive.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2616514
        ' Revision "3" links only an x64 hotfix, and x86 stays empty. For this number the only
        ' 32-bit size in the block is the note on the mirror-only base above.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381529/7600/free/437866_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2616676
        ' A crup .msu pair, from the same folder as 2607712 above.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/09/windows6.1-kb2616676-x64_77f144df762f8abb871f5ec813706c83d8d372f7.msu" '   4.3 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/09/windows6.1-kb2616676-x86_04af56e07af42c3a39d9070e27ee68cb86e23615.msu" '   3.2 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2616776
        ' Three x64-only hotfix entries follow each other here: 2616776, 2616861 and 2616864. Each
        ' sets x86 to the empty string.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381340/7600/free/437340_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2616861
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix374018/7600/free/437474_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2616864
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381771/7600/free/437568_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2616879
        ' x86 is assigned before x64 here. The two fields are independent, so the order of these
        ' two lines has no effect.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383784/7600/free/437747_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383784/7600/free/437756_intl_x64_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2616886
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix378007/7600/free/438060_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix378007/7600/free/438044_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2617058
        ' Base release of 2617058, mirror-only. The next slot is revision "3" with links, and no
        ' revision "2" slot lies between them.
        Direct_Link(AnzDirectLinks).x64 = "" '  36.0 MB
        Direct_Link(AnzDirectLinks).x86 = "" '  25.9 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2617058
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix391425/7600/free/440743_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix391425/7600/free/440741_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 2617115 appears only as revision "2".
        Direct_Link(AnzDirectLinks).Nr = 2617115
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383423/7600/free/437753_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383423/7600/free/437746_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2617157
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix378934/7600/free/437707_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix378934/7600/free/437702_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' The lowest listed revision for this Nr is "2" and it is mirror-only. The public links
        ' sit on revision "5" below.
        Direct_Link(AnzDirectLinks).Nr = 2617202
        Direct_Link(AnzDirectLinks).x64 = "" ' 117.2 MB
        Direct_Link(AnzDirectLinks).x86 = "" '  85.2 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        ' Revision "5" carries the hotfix links for 2617202, so the revisions present for this
        ' number are "2" and "5" only. ver holds text, so comparing revisions as strings orders
        ' them by character. "5" comes after "4", but a two-digit revision such as "10" would sort
        ' before "2". Integer.Parse would throw a FormatException on "", "IE8" or "IE9".
        Direct_Link(AnzDirectLinks).ver = "5"
        Direct_Link(AnzDirectLinks).Nr = 2617202
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix373060/7600/free/437785_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix373060/7600/free/437806_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2617657
        ' A secu .msu pair with sizes noted for both architectures.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/10/windows6.1-kb2617657-x64_dbf6f337f6d6d7ed0e932c65207547ced3446ff3.msu" '   7.8 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/10/windows6.1-kb2617657-x86_7539a7c65746236be1517c9c737178eac2bd7f4e.msu" '   6.3 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2617687
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385978/7600/free/441209_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385978/7600/free/441052_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2617858
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384504/7600/free/437953_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384504/7600/free/437954_intl_x64_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2617878
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383842/7600/free/437760_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383842/7600/free/437759_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2618096
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369490/7600/free/437798_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369490/7600/free/437795_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2618115
        ' x64-only hotfix for 2618115. x86 is written as the empty string.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383811/7600/free/437562_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2618190
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380925/7600/free/437797_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380925/7600/free/437800_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2618301
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384708/7600/free/437567_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384708/7600/free/437553_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2618425
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381853/7600/free/437793_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381853/7600/free/437790_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' Nr is written before ver in this entry. Each field is assigned once, so the order does
        ' not matter.
        Direct_Link(AnzDirectLinks).Nr = 2618444
        ' ver can hold a browser variant such as "IE8" instead of a revision number. Code that
        ' reads ver must not assume it parses as a number.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        ' The hexadecimal suffix in these IE8 file names is in upper case, while most .msu names
        ' in this block use lower case. Nothing here changes case, so the text stays exactly as
        ' written.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/windows6.1-kb2618444-x64_928D62E6AC29803F36626269F772EDD52EA8A091.msu" ' 112.4 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/windows6.1-kb2618444-x86_27D615B2973AF44E3E1D59237A7D76F895141E07.msu" '  75.5 MB

        AnzDirectLinks += 1
        ' The same Nr again, separated from the entry above only by ver. Each browser variant has
        ' its own pair of files, and the IE9 package names start with an "ie9-" prefix.
        Direct_Link(AnzDirectLinks).Nr = 2618444
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/ie9-windows6.1-kb2618444-x64_5885BE7F43F96569D19700A287D2D6239743AE4F.msu" ' 12.8 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/ie9-windows6.1-kb2618444-x86_561D47AE0AEBE5CC7015C71C583AD5A97EBB95C8.msu" '  7.3 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2618451
        ' After the IE pair, ver returns to the empty string, so for 2618451 it marks a base
        ' release again rather than a browser variant.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/windows6.1-kb2618451-x64_578a8773c44d60c06f384af45784ecf57d75376b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/windows6.1-kb2618451-x86_aec9244411983423155bdb5ed05e2ec89b9ed7c0.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2618517
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380810/7600/free/437604_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380810/7600/free/437590_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2618535
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381769/7600/free/437809_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381769/7600/free/437811_intl_x64_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2618574
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381624/7600/free/439079_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381624/7600/free/439078_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2618640
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380930/7600/free/437751_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380930/7600/free/437744_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2618669
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381301/7600/free/438181_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381301/7600/free/438176_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2618752
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384686/7600/free/440228_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384686/7600/free/440230_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        ' Revision "3" is the only slot for 2618837.
        Direct_Link(AnzDirectLinks).Nr = 2618837
        ' Sizes are noted here on hotfix links too, which most hotfix entries leave out.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372767/7600/free/437749_intl_x64_zip.exe" '  25.7 MB
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372767/7600/free/437742_intl_i386_zip.exe" '  19.5 MB

        AnzDirectLinks += 1
        ' 2618914 appears only as revision "2".
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2618914
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix376666/7600/free/437882_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix376666/7600/free/437883_intl_x64_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2618982
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384780/7600/free/437976_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384780/7600/free/437970_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        ' Revision "3" is the only slot for 2619041, with links for both architectures.
        Direct_Link(AnzDirectLinks).Nr = 2619041
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385469/7600/free/440866_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385469/7600/free/440864_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2619082
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix378128/7600/free/437869_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix378128/7600/free/437868_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2619234
        ' Mirror-only base of 2619234, with small notes. Revision "2" below has the public links.
        Direct_Link(AnzDirectLinks).x64 = "" '   9.5 MB
        Direct_Link(AnzDirectLinks).x86 = "" '   7.4 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2619234
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381274/7600/free/437879_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381274/7600/free/437878_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2619256
        ' x64-only hotfix. 2619256 has no 32-bit file in this slot.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384549/7600/free/437761_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 2619260 appears only as revision "2", directly after the x64-only 2619256.
        Direct_Link(AnzDirectLinks).Nr = 2619260
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix378653/7600/free/437867_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix378653/7600/free/437858_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2619291
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380939/7600/free/437712_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380939/7600/free/437711_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 2619328 has revisions "2" and "3" and no base release. Both slots hold links for both
        ' architectures, so this number has two public pairs of files in the block.
        Direct_Link(AnzDirectLinks).Nr = 2619328
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385832/7600/free/437865_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385832/7600/free/437864_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2619328
        ' Revision "3" comes from a different hotfix path than revision "2" above, so the revision
        ' entries of one Nr do not have to share a source folder.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/WindowsServer%202008%20R2/sp1/Fix396791/7600/free/444825_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/WindowsServer%202008%20R2/sp1/Fix396791/7600/free/444823_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2619331
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381601/7600/free/438133_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381601/7600/free/438132_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2619339
        ' A small secu .msu pair, noted at 1.5 MB and 1.2 MB.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/windows6.1-kb2619339-x64_762eda2dfdc5f9cfaa1e303da41cc5980fb75372.msu" '   1.5 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/windows6.1-kb2619339-x86_496d5c753a48ff649fddda11946d0e895b3d6297.msu" '   1.2 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 2619497 appears only as revision "2".
        Direct_Link(AnzDirectLinks).Nr = 2619497
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385077/7600/free/437764_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385077/7600/free/437762_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2619572
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380961/7600/free/437799_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380961/7600/free/437794_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2619836
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix394857/7600/free/443026_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix394857/7600/free/443025_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2619880
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371691/7600/free/437787_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371691/7600/free/437810_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2619914
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381252/7600/free/437815_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381252/7600/free/437817_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2620264
        ' 2620264 links only the x64 hotfix. x86 is empty.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387962/7600/free/440884_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2620393
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384438/7600/free/437886_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384438/7600/free/437885_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 2620656 appears only as revision "2".
        Direct_Link(AnzDirectLinks).Nr = 2620656
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381177/7600/free/437948_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381177/7600/free/437947_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2620704
        ' Another secu pair from the update host. 2620712 directly below has the same layout.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/10/windows6.1-kb2620704-x64_56ee47ea2404eae31cea5c9664e5e3fa316c4f19.msu" '   1.6 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/10/windows6.1-kb2620704-x86_96ca77b9686a25ecc94acfdb4e2c34a164e2e9fd.msu" '   1.2 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2620712
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/windows6.1-kb2620712-x64_11765fd23f2cde7dc4291dc3796f8b26db0727ac.msu" '   3.1 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/windows6.1-kb2620712-x86_21311f1f9b1f93328f8344f62e9ea9e154f5cfdb.msu" '   2.4 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2621067
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384740/7600/free/438260_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384740/7600/free/438261_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2621146
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/windows6.1-kb2621146-x64_0a35bb4a192590e77cd64f062dfd8b7bab78a87c.msu" '   1.2 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/windows6.1-kb2621146-x86_3b43a45deb45a2eda6e88a393dab8710318fc466.msu" '   1.0 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2621440
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/02/windows6.1-kb2621440-x64_0f4492f612ea59c386a59e587d71ee3ae5d0f475.msu" '  11.3 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/02/windows6.1-kb2621440-x86_2e25bf396aaba95c314693104ef67aff8c143959.msu" '   8.6 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2621491
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385747/7600/free/440395_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385747/7600/free/440394_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2622136
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix376711/7600/free/438162_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix376711/7600/free/438189_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2622802
        ' Mirror-only base of 2622802. Revision "2" below has the hotfix links.
        Direct_Link(AnzDirectLinks).x64 = "" '   0.8 MB
        Direct_Link(AnzDirectLinks).x86 = "" '   0.6 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2622802
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388925/7600/free/440887_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388925/7600/free/440886_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 2624641 appears only as revision "2".
        Direct_Link(AnzDirectLinks).Nr = 2624641
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385479/7600/free/438043_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385479/7600/free/438042_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2624668
        ' The two architectures of 2624668 sit in different download-center folders. The folder in
        ' the x64 link therefore cannot be reused for x86, and each link has to be copied in full.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/4/E/7/4E726F7B-6867-4149-BBE0-DA4C0DD24561/Windows6.1-KB2624668-x64.msu" ' 587 KB
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/6/1/A/61ADA1D4-CD95-4683-ACFB-6326432F1D50/Windows6.1-KB2624668-x86.msu" ' 461 KB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2624677
        ' 2624677 has two slots with public links: this base release and revision "2" below, each
        ' from its own hotfix folder. Both slots stay in the table, each with its own pair of
        ' files.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387409/7600/free/441462_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387409/7600/free/441458_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2624677
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix398345/7600/free/445406_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix398345/7600/free/445405_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2624868
        ' .NET 3.5 hotfix with sp1 in its path, like 2616142 above.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.5%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp1/DevDiv955628/30729.5760/free/441560_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.5%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp1/DevDiv955628/30729.5760/free/441559_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' An IE9-only entry with no IE8 counterpart, and it is mirror-only. Matching on ver "IE9"
        ' finds no public link for this number.
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2624899
        Direct_Link(AnzDirectLinks).x64 = "" '  11.8 MB
        Direct_Link(AnzDirectLinks).x86 = "" '   8.1 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True


        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Three plain hotfix entries with links for both architectures follow, up to 2625737.
        Direct_Link(AnzDirectLinks).Nr = 2625430
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384105/7600/free/438161_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384105/7600/free/438160_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2625434
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385836/7600/free/440882_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385836/7600/free/440878_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2625737
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385319/7600/free/438141_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385319/7600/free/438137_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2626067
        ' The literal text "no download link" fills both fields in place of a link. It is not
        ' empty, so a test for an empty string alone would treat it as an address.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        ' This is one of four entries in this method that put the sentinel text in both fields.
        ' String.IsNullOrEmpty returns False for it, so only an exact comparison with this text
        ' tells such a slot apart from a real link.
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2626968
        ' x64-only hotfix for 2626968.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385820/7600/free/439002_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2627007
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386337/7600/free/439334_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386337/7600/free/439271_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2627052
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385682/7600/free/440193_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385682/7600/free/440191_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2627272
        ' 2627272 links only an x64 file. The next Nr, 2627273, is a different update with three
        ' slots of its own.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367569/7600/free/440499_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' First of three slots for 2627273: this base release, then revision "3", then revision
        ' "4".
        Direct_Link(AnzDirectLinks).Nr = 2627273
        Direct_Link(AnzDirectLinks).x64 = "" '   2.9 MB
        Direct_Link(AnzDirectLinks).x86 = "" '   2.3 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        ' Revision "3" follows the base with no "2" entry. Both of these first two entries are
        ' mirror-only with the same sizes, and only revision "4" below has links.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2627273
        Direct_Link(AnzDirectLinks).x64 = "" '   2.9 MB
        Direct_Link(AnzDirectLinks).x86 = "" '   2.3 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        ' Revision "4" is the only slot of 2627273 with public links, for both architectures.
        Direct_Link(AnzDirectLinks).ver = "4"
        Direct_Link(AnzDirectLinks).Nr = 2627273
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387587/7600/free/440420_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387587/7600/free/440419_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2627484
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384617/7600/free/439274_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384617/7600/free/439273_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' Revision "3" is the only slot for 2627489.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2627489
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385802/7600/free/440647_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385802/7600/free/440646_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2628582
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387762/7600/free/440869_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387762/7600/free/440865_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2630429
        ' Only the 64-bit cabinet is linked, from the au. update host. The note on x86 records a
        ' 32-bit size with no link, and the cab flag covers whichever file is used.
        Direct_Link(AnzDirectLinks).x64 = "http://au.download.windowsupdate.com/msdownload/update/software/uprl/2012/02/windows6.1-kb2630429-x64_D35EF969C275445049D173D227486FC869A07554.cab" ' 590 KB
        Direct_Link(AnzDirectLinks).x86 = "" ' 392 KB
        Direct_Link(AnzDirectLinks).cab = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2630434
        ' Second cabinet from the au. host. Like the one above, it is x64-only, with a 32-bit size
        ' noted on the empty x86.
        Direct_Link(AnzDirectLinks).x64 = "http://au.download.windowsupdate.com/msdownload/update/software/uprl/2012/02/windows6.1-kb2630434-x64_95F43A946327A799BB029D44DD58C5BCE065B0E6.cab" ' 1.34 MB
        Direct_Link(AnzDirectLinks).x86 = "" ' 890 KB
        ' cab is written on each of these three neighbouring cabinet entries. The flag belongs to
        ' its slot, so every new cabinet entry needs its own line.
        Direct_Link(AnzDirectLinks).cab = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2630436
        ' The third cabinet of this group comes from the plain download host rather than the au.
        ' host used by the two before it. Its folder and file pattern match theirs.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/uprl/2012/02/windows6.1-kb2630436-x64_4D6084B3A77D627B13A451CD323DA16FAE58765B.cab" ' 546 KB
        Direct_Link(AnzDirectLinks).x86 = "" ' 374 KB
        Direct_Link(AnzDirectLinks).cab = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2630445
        ' Another entry with the sentinel text in both fields, in place of empty strings or a
        ' mirror flag.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2631813
        ' A secu .msu pair with sizes for both architectures.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/windows6.1-kb2631813-x64_acb32a06811d1e0460b8b942b50422a140d193aa.msu" '  14.7 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/windows6.1-kb2631813-x86_4df2ef6c53351932b30aeb2d34f1b8c1f2c35220.msu" '   9.9 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2632149
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386120/7600/free/440236_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386120/7600/free/440234_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2632472
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385932/7600/free/439865_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385932/7600/free/439862_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2632503
        ' This Nr is listed only for IE8. No IE9 entry follows, so a lookup for IE9 on this number
        ' finds nothing.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/01/windows6.1-kb2632503-x64_e7020540bcc973377febeb9675ae453f5137725d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/01/windows6.1-kb2632503-x86_7d1354c9ea7bb9a77b4839a011b5f338d0363d04.msu"


        AnzDirectLinks += 1
        ' 2632816 appears only as revision "2", and only with an x64 link.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2632816
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385983/7600/free/438973_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 2633127 appears only as revision "2", with both links.
        Direct_Link(AnzDirectLinks).Nr = 2633127
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383364/7600/free/440117_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383364/7600/free/440114_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2633171
        Direct_Link(AnzDirectLinks).x64 = ""
        ' Only a 32-bit package is listed for this security update. The size note is in whole
        ' megabytes.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/windows6.1-kb2633171-x86_da9697e842af72a95cf3e1a775a995fd689e5fdb.msu" ' 83 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2633200
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385897/7600/free/443106_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385897/7600/free/443102_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2633205
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386344/7600/free/441394_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386344/7600/free/441393_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2633667
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388554/7600/free/441056_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388554/7600/free/441055_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2633873
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/01/windows6.1-kb2633873-x64_f3e8a6e1452ce8439ad44f648819baa35dacb72d.msu" '   7.1 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/01/windows6.1-kb2633873-x86_3b1a12d25c74538295281dce834b717d2662fac8.msu" '   4.8 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2633952
        ' These .msu files sit in the uprl folder, the same folder name as the cabinet entries
        ' above. The folder does not decide the file type. cab is written per entry, and this
        ' entry does not write it.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/uprl/2011/12/windows6.1-kb2633952-x64_50315929b571b71493434df5286e6c45addf1ade.msu" '  15.1 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/uprl/2011/12/windows6.1-kb2633952-x86_d5429412cd5815292e691778cae0f7fa5bdfe8c9.msu" '  11.1 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2634328
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388731/7600/free/441060_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388731/7600/free/441059_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 2634907 appears only as revision "2".
        Direct_Link(AnzDirectLinks).Nr = 2634907
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix406534/7600/free/451712_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix406534/7600/free/451707_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2635038
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387543/7600/free/440197_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387543/7600/free/440196_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2635217
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384274/7600/free/439849_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384274/7600/free/439848_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2635500
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385513/7600/free/440350_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385513/7600/free/440349_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2635732
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386277/7600/free/439971_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386277/7600/free/439969_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2635972
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385370/7600/free/439920_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385370/7600/free/439918_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 2636056 appears only as revision "2".
        Direct_Link(AnzDirectLinks).Nr = 2636056
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383510/7600/free/440482_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix383510/7600/free/440478_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2636573
        ' x64-only .msu for 2636573. x86 is the empty string with no size note.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/12/windows6.1-kb2636573-x64_4f17d09659e96f112aace551b8bffd444d352f15.msu" '   2.7 MB
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2636585
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix395662/7600/free/444461_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix395662/7600/free/444460_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2636591
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380922/7600/free/439923_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix380922/7600/free/439921_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2636613
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388071/7600/free/440883_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388071/7600/free/440874_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 2636963 appears only as revision "2".
        Direct_Link(AnzDirectLinks).Nr = 2636963
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386154/7600/free/440139_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386154/7600/free/440157_intl_x64_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2637070
        ' Two x64-only hotfix entries in a row: 2637070 here and 2637197 next.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384975/7600/free/440461_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2637197
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix389744/7600/free/443000_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2637230
        ' The size notes switch to kilobytes for small files. These are notes only and are never
        ' compared or parsed.
        Direct_Link(AnzDirectLinks).x64 = "" '    601 KB
        Direct_Link(AnzDirectLinks).x86 = "" '    449 KB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        ' Revision "4" follows the mirror-only base of 2637230 directly, with no slots for "2" or
        ' "3".
        Direct_Link(AnzDirectLinks).ver = "4"
        Direct_Link(AnzDirectLinks).Nr = 2637230
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386444/7600/free/440346_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386444/7600/free/440370_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 2637518 appears only as revision "2". This .NET 3.0 path has an en dash, while the .NET
        ' 3.0 path of 2600907 revision "2" has a plain hyphen. Each string is kept as written.
        Direct_Link(AnzDirectLinks).Nr = 2637518
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv955246/30729.5754/free/441435_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv955246/30729.5754/free/441434_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2637530
        ' Both architectures of 2637530 share one download-center folder.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/4/D/B/4DBAA674-8436-48AD-81B2-8CF50F741100/Windows6.1-KB2637530-x64.msu" ' 317 KB
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/4/D/B/4DBAA674-8436-48AD-81B2-8CF50F741100/Windows6.1-KB2637530-x86.msu" ' 272 KB


        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2637692
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388763/7600/free/439916_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388763/7600/free/439915_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2637924
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385335/7600/free/441063_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385335/7600/free/441062_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2638018
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384276/7600/free/440192_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384276/7600/free/440194_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2638243
        ' The only .msi file in this method. It is also the one download-center link in this block
        ' that uses http rather than https.
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/0/E/B/0EB52B68-8ECD-45DD-8C3B-29952692F2C2/MicrosoftFixit50877.msi" ' 1.11 MB
        ' A single installer serves both architectures, so x86 takes the same string as x64.
        ' Assigning a new value to x64 later would not change x86, because the string reference
        ' was copied at this point.
        Direct_Link(AnzDirectLinks).x86 = Direct_Link(AnzDirectLinks).x64 ' 1.11 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2639032
        ' x64-only hotfix for 2639032.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387469/7600/free/444227_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        ' The lowest listed revision here is "3" and mirror-only. The public links are on revision
        ' "5".
        Direct_Link(AnzDirectLinks).Nr = 2639043
        Direct_Link(AnzDirectLinks).x64 = "" '   2.2 MB
        Direct_Link(AnzDirectLinks).x86 = "" '   1.9 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        ' Revision "5" is the linked slot for 2639043 and directly follows the mirror-only
        ' revision "3".
        Direct_Link(AnzDirectLinks).ver = "5"
        Direct_Link(AnzDirectLinks).Nr = 2639043
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix378677/7600/free/440405_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix378677/7600/free/440402_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2639077
        ' A large mirror-only pair. The note gives 178.1 MB for x64 and 142.2 MB for x86, the
        ' biggest in this block after the cabinet entry above.
        Direct_Link(AnzDirectLinks).x64 = "" ' 178.1 MB
        Direct_Link(AnzDirectLinks).x86 = "" ' 142.2 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True


        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2639077
        ' Revision "2" of 2639077 has public links for both architectures, after the mirror-only
        ' base above.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix484587/7600/free/470912_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix484587/7600/free/470909_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2639164
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix389897/7600/free/440641_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix389897/7600/free/440639_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2639308
        ' An updt .msu pair with both sizes noted.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/03/windows6.1-kb2639308-x64_67eedaf061e02d503028d970515d88d8fe95579d.msu" '   2.0 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/03/windows6.1-kb2639308-x86_96e09ef9caf3907a32315839086b9f576bb46459.msu" '   1.6 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2639320
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385583/7600/free/440391_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385583/7600/free/440390_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2639417
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/windows6.1-kb2639417-x64_4b28a4274242e403b923662bfdcd6286697f26eb.msu" '   9.8 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/11/windows6.1-kb2639417-x86_798a5bce0646992267ef72ec0ca1a93895189241.msu" '   6.8 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2639505
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix389984/7600/free/440983_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix389984/7600/free/440982_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2639793
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix391896/7600/free/442269_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix391896/7600/free/442267_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2639824
        ' Mirror-only base of 2639824, with 2.2 MB and 1.9 MB noted. These are the same two sizes
        ' as on the mirror-only revision "3" of 2639043.
        Direct_Link(AnzDirectLinks).x64 = "" '   2.2 MB
        Direct_Link(AnzDirectLinks).x86 = "" '   1.9 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2639824
        ' The hotfix folder number here is much lower than its neighbours. The links do not follow
        ' Nr order inside their paths.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix335984/7600/free/440167_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix335984/7600/free/440164_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2640130
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix389969/7600/free/440694_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix389969/7600/free/440692_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2640148
        ' The base .msu pair of 2640148 has upper-case hexadecimal suffixes. Revision "2" below
        ' uses lower case, and neither is changed here.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/11/windows6.1-kb2640148-x64_0CAD721D1A256971857E4454FB6BE170B41F3257.msu" '   2.2 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/11/windows6.1-kb2640148-x86_EF0F16E8BEF0D0482F241C5B0B436B42DA0B733C.msu" '   1.6 MB

        AnzDirectLinks += 1
        ' The base entry and revision "2" both have public .msu links. The "-v2-" in the file
        ' names matches ver, and the base entry is kept alongside it rather than replaced.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2640148
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/02/windows6.1-kb2640148-v2-x64_32f195699b401df56e4c0562757308e9b1909a3a.msu" '   2.2 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/02/windows6.1-kb2640148-v2-x86_fbd67bb52c3c78a6acdf20fff7c50cdd3809c7ed.msu" '   1.6 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2640309
        ' Third of the four entries in this method that hold the sentinel text in both fields.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2640459
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385686/7600/free/440154_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385686/7600/free/440121_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2640472
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385892/7600/free/440505_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385892/7600/free/440510_intl_x64_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' Revision "2" is mirror-only and there is no base entry. Revision "3" below holds the
        ' public links.
        Direct_Link(AnzDirectLinks).Nr = 2640696
        Direct_Link(AnzDirectLinks).x64 = "" ' 126.1 MB
        Direct_Link(AnzDirectLinks).x86 = "" ' 102.0 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        ' Revision "3" holds the hotfix links for 2640696, after the mirror-only revision "2"
        ' above.
        Direct_Link(AnzDirectLinks).Nr = 2640696
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix390080/7600/free/440368_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix390080/7600/free/440367_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2641192
        ' Four plain hotfix entries with links for both architectures follow, from 2641192 to
        ' 2641634.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386021/7600/free/440363_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386021/7600/free/440362_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2641222
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381759/7600/free/440365_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381759/7600/free/440372_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2641618
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385497/7600/free/440344_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385497/7600/free/440342_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2641634
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387688/7600/free/440354_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387688/7600/free/440371_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2641653
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/02/windows6.1-kb2641653-x64_0dae5e8882549213cbab6c5f345aa4853b64b49e.msu" '   6.4 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/02/windows6.1-kb2641653-x86_bb373f1452e305d77d155450eaaa7007a495b2b9.msu" '   4.5 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2641690
        ' A crup .msu pair, like 2607712 and 2616676.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/11/windows6.1-kb2641690-x64_a2370c79bc178c70ea51aafa8b9eb7824e515763.msu" '   1.9 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/11/windows6.1-kb2641690-x86_6d32c8c91e957720ae4d6dbc27d0e8020d8b1a74.msu" '   1.5 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2641739
        ' Sentinel text again. No link exists for either architecture, and neither flag is set.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2641962
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix378503/7600/free/440375_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix378503/7600/free/440374_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2642357
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385439/7600/free/441224_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385439/7600/free/441240_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 2642658 appears only as revision "2".
        Direct_Link(AnzDirectLinks).Nr = 2642658
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385704/7600/free/443181_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385704/7600/free/443180_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2642947
        ' 2642947 has a base release and a revision "3", both with public links and with no
        ' revision "2" between them.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388593/7600/free/440870_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388593/7600/free/440868_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2642947
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix395846/7600/free/444296_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix395846/7600/free/444267_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2643185
        ' 2643185 appears only as revision "2", from a .NET 2.0 folder that has an en dash in its
        ' path.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv955470/50727.5705/free/441396_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv955470/50727.5705/free/441395_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2643719
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/01/windows6.1-kb2643719-x64_b2cfd9092395fb5ffed60ed907c652e798384388.msu" '   4.6 MB
        ' x64-only secu .msu. x86 is empty and has no note.
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2643882
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385444/7600/free/440888_intl_x64_zip.exe"
        ' As with 2608694, x86 is empty yet noted at 200.9 MB, and no flag is set for it.
        Direct_Link(AnzDirectLinks).x86 = "" ' 200.9 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2644042
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386495/7600/free/440877_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386495/7600/free/440876_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2644491
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix391121/7600/free/443398_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix391121/7600/free/443399_intl_x64_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2644615
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/12/windows6.1-kb2644615-x64_a741770f749ad7659597af7ee0b127bd68063c02.msu" '   1.6 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/12/windows6.1-kb2644615-x86_4d3204fbd011c6e929178f7788b0d6b1ed839bb7.msu" '   1.2 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2645594
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387870/7600/free/441064_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387870/7600/free/441065_intl_x64_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 2645609, 2645610 and 2645611 are three consecutive numbers with separate slots: a base
        ' release, then revision "2", then revision "2" again. Each pair of Nr and ver is
        ' distinct, although the numbers differ by one.
        Direct_Link(AnzDirectLinks).Nr = 2645609
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387476/7600/free/440987_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387476/7600/free/440977_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2645610
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386429/7600/free/440902_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386429/7600/free/440901_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2645611
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388092/7600/free/441303_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388092/7600/free/441302_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2645640
        ' x64-only secu .msu for 2645640.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/01/windows6.1-kb2645640-x64_fc4f8687346e8cd4406af766b4b75494bb621437.msu" '   1.3 MB
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2645895
        ' Both files of 2645895 share one download-center folder, and their sizes are noted in KB.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/4/5/4/454A438D-E464-415B-AF3D-4850A65B9890/Windows6.1-KB2645895-x64.msu" ' 820 KB
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/4/5/4/454A438D-E464-415B-AF3D-4850A65B9890/Windows6.1-KB2645895-x86.msu" ' 644 KB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        ' Revision "3" is the only slot for 2646060.
        Direct_Link(AnzDirectLinks).Nr = 2646060
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix391262/7600/free/441280_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix391262/7600/free/441279_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2646168
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387487/7600/free/442909_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387487/7600/free/442904_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "4"
        ' Revision "4" is the only slot for 2646535, with links for both architectures.
        Direct_Link(AnzDirectLinks).Nr = 2646535
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix398564/7600/free/445434_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix398564/7600/free/445432_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2646563
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388128/7600/free/441049_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388128/7600/free/441048_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2646735
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369790/7600/free/441400_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369790/7600/free/441398_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2646761
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix390016/7600/free/441342_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix390016/7600/free/441340_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2646886
        ' Mirror-only base of 2646886.
        Direct_Link(AnzDirectLinks).x64 = "" '  11.7 MB
        Direct_Link(AnzDirectLinks).x86 = "" '   5.4 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' The base release above is mirror-only, while revision "2" comes from the download center
        ' with a separate folder for each architecture.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2646886
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/C/8/C/C8C05E43-83B8-4B44-A3D4-D8C2C5A31E7B/Windows6.1-KB2646886-v2-x64.msu" ' 2.33 MB
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/6/6/A/66AB6AAE-EAAD-44FC-820B-C20D047F4F7F/Windows6.1-KB2646886-v2-x86.msu" ' 1.81 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2647169
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388898/7600/free/441143_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388898/7600/free/441144_intl_x64_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2647170
        ' x64-only secu .msu for 2647170. It is a different update from 2647169 directly above.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/02/windows6.1-kb2647170-x64_9a38e2d1793bc41e551159abd32b530975408899.msu" '  12.8 MB
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2647401
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387689/7600/free/440974_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387689/7600/free/440973_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2647409
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387628/7600/free/441046_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387628/7600/free/441045_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2647452
        ' This package sits under the htfx folder of the update host rather than secu, updt, crup
        ' or uprl. Its file name follows the same KB and architecture pattern.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2012/12/windows6.1-kb2647452-x64_b24582ea39fe87008a68d74db2d81b3913c0415f.msu" '   3.5 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2012/12/windows6.1-kb2647452-x86_37d008000c05bb25b1b62fc30f6adb94095f0a3f.msu" '   2.8 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2647516
        ' IE8 and IE9 variants of this Nr follow each other with Nr set before ver, the same
        ' layout as the earlier browser pair.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/01/windows6.1-kb2647516-x64_800D4019B8A453A37D709A46168B6F1B36B7C813.msu" ' 1.47 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/01/windows6.1-kb2647516-x86_7A265ECA79D5A67F560AD0E501B54B356457092F.msu" ' 1.21 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2647516
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/01/ie9-windows6.1-kb2647516-x64_498A2E5C4F4F1EDAB7AC1790594CA7A83CFD19E1.msu" ' 1.24 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/01/ie9-windows6.1-kb2647516-x86_EA53740F9FC32DFBDAA53F122667BB5E13E86A77.msu" ' 1.04 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2647518
        ' 2647518 keeps its two architectures in separate download-center folders, like 2624668.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/5/0/9/50913308-0101-4AEA-AAB0-E3AABCF8CDD0/Windows6.1-KB2647518-x64.msu" ' 4.86 MB
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/E/8/4/E84C67FB-6A89-4111-B2B9-A9B76749C6C6/Windows6.1-KB2647518-x86.msu" ' 3.62 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2647582
        ' x64-only hotfix for 2647582.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388653/7600/free/441212_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 2647644 appears only as revision "2".
        Direct_Link(AnzDirectLinks).Nr = 2647644
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386410/7600/free/440988_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386410/7600/free/440990_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' Three revisions of this Nr follow in rising order, each with full links and no
        ' base-release entry. Revision "2" uses the download center, while "3" and "4" use the
        ' update host.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2647753
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/E/4/5/E457BCAA-02A4-41D6-8224-FBC40EE1E3B0/Windows6.1-KB2647753-v2-x64.msu" ' 4.49 MB
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/3/C/2/3C25B19B-1818-41E6-BF07-6D00C244C583/Windows6.1-KB2647753-v2-x86.msu" ' 3.70 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2647753
        ' Revision "3" from the update host. The -v3- in the file names matches ver, as -v2- does
        ' for revision "2" above.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/08/windows6.1-kb2647753-v3-x64_8969FE3688A74251949FA12DFDC7B36DFA045B78.msu" '   4.0 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/08/windows6.1-kb2647753-v3-x86_55567E7D98DB2D8E15A34762CA63D30D255C4C32.msu" '   3.3 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "4"
        Direct_Link(AnzDirectLinks).Nr = 2647753
        ' Revision "4" is the last of the three slots for 2647753. Worked trace: if revision "2"
        ' sits in slot k, this one is in slot k+2.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/10/windows6.1-kb2647753-v4-x64_ca4e3f204c16f2ca28523d855f06fb4fa0d61ec7.msu" '   4.1 MB
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/10/windows6.1-kb2647753-v4-x86_165012a593fa109fc0b502ab2ed70d9e6a1d84dc.msu" '   3.4 MB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2647841
        ' The size notes are under one megabyte here and are written with one decimal place in MB.
        Direct_Link(AnzDirectLinks).x64 = "" '   0.5 MB
        Direct_Link(AnzDirectLinks).x86 = "" '   0.4 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True


        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2647878
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386401/7600/free/441208_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386401/7600/free/441211_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 2647954 appears only as revision "2".
        Direct_Link(AnzDirectLinks).Nr = 2647954
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387753/7600/free/443105_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387753/7600/free/443100_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2648039
        ' Mirror-only base release at 231.8 MB for x64. Revision "2" below carries the public
        ' hotfix links.
        Direct_Link(AnzDirectLinks).x64 = "" ' 231.8 MB
        Direct_Link(AnzDirectLinks).x86 = "" ' 183.3 MB
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True


        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2648039
        ' Revision "2" of 2648039, with hotfix links for both architectures.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384398/7600/free/441151_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix384398/7600/free/441148_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2648326
        ' Two x64-only hotfix entries follow: 2648326 and 2648385.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix389762/7600/free/441165_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2648385
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387680/7600/free/441207_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 2648397 and 2648402 both appear only as revision "2". This first one has links for both
        ' architectures.
        Direct_Link(AnzDirectLinks).Nr = 2648397
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix392013/7600/free/441322_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix392013/7600/free/441320_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2648402
        ' Only a 64-bit file is listed for this revision, so x86 is empty and no flag marks the
        ' gap.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix366912/7600/free/441278_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2648662
        ' x64-only hotfix for 2648662.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix389765/7600/free/441050_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2649107
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387705/7600/free/441315_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix387705/7600/free/441312_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2649422
        ' x64-only hotfix for 2649422.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix391305/7600/free/441306_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2649672
        ' Both files of 2649672 share one download-center folder, with sizes in KB.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/2/A/5/2A5F43A8-6F0B-4855-BA42-622FFADC7661/Windows6.1-KB2649672-x64.msu" ' 213 KB
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/2/A/5/2A5F43A8-6F0B-4855-BA42-622FFADC7661/Windows6.1-KB2649672-x86.msu" ' 160 KB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2649868
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix389822/7600/free/441309_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix389822/7600/free/441308_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2649904
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388098/7600/free/441304_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388098/7600/free/441305_intl_x64_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2649905
        ' 2649904 above and 2649905 here are consecutive numbers with separate slots and separate
        ' hotfix folders.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385949/7600/free/442258_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385949/7600/free/442219_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' The highest Nr of the block appears only as revision "2".
        Direct_Link(AnzDirectLinks).Nr = 2649909
        ' Only an x64 link is given for this final entry.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix389690/7600/free/442645_intl_x64_zip.exe"
        ' This is the last entry in this block. AnzDirectLinks now points to it, so any block
        ' added after this one begins at the next slot.
        Direct_Link(AnzDirectLinks).x86 = ""

    End Sub
End Module
