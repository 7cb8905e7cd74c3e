Partial Module DownloadLinks


    ''' <summary>
    ''' Appends the catalogue entries for update numbers 2950080 to 2999802 to the shared
    ''' Direct_Link store, in rising number order. Every entry first raises AnzDirectLinks and then
    ''' fills the slot it now names. The counter therefore always names the last filled slot, and
    ''' the slot it named on entry is never overwritten. The method adds 208 entries: a counter of
    ''' 500 on entry becomes 708 on return. The store must already have room for every index up to
    ''' that value, because nothing here resizes it or checks a bound. The counter is never reset
    ''' here, so running the method twice without clearing it elsewhere adds all 208 entries a
    ''' second time.
    ''' </summary>
    Public Sub Get_Direct_Links_295()


        'KB2950080

        AnzDirectLinks += 1

        ' Every entry sets ver, Nr, x64 and x86. VersionText and only_on_BRITENIX_server are set on
        ' only some entries. On every other entry they keep whatever the slot already held,
        ' because this method never clears them. Each entry must begin with its own increment. If
        ' one is left out, that entry's fields overwrite the entry before it and the count ends
        ' one short.
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr stores the update number as a bare integer. The KB text in the comment above is never
        ' stored, so the comment and Nr have to be kept equal by hand. With a counter of 500 on
        ' entry, the increment above makes this the first entry, in slot 501. Slot 500 keeps
        ' whatever an earlier filler wrote there.
        Direct_Link(AnzDirectLinks).Nr = 2950080
        ' The 64-bit and 32-bit files here carry different numbers, 474602 and 474603, in the same
        ' Fix498723 folder. Neither link can be built from the other by swapping the architecture
        ' text, so both must be entered by hand.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix498723/7600/free/474602_intl_x64_zip.exe"
        ' On hotfix links the field named x86 holds a file whose name ends in i386, not x86. Code
        ' that looked for the text x86 inside these links would not find it. Apart from x64
        ' against i386, the number before _intl_ is the only part of the name that differs between
        ' the two files.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix498723/7600/free/474603_intl_i386_zip.exe"

        'KB2950358
        AnzDirectLinks += 1

        ' Unlike the entry above, the 64-bit file number here, 474018, is one higher than the
        ' 32-bit one, 474017. No fixed offset between the two file numbers holds from one entry to
        ' the next.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2950358
        ' Hotfix links share one fixed prefix up to the Fix folder. From that folder on,
        ' everything changes per entry, but within one entry both architectures always sit in the
        ' same Fix folder.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix497064/7600/free/474018_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix497064/7600/free/474017_intl_i386_zip.exe"

        'KB2951611
        AnzDirectLinks += 1

        ' The two file numbers, 475067 and 475003, differ by 64, so they are not even neighbours.
        ' Each link has to be copied whole rather than derived from its partner.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2951611
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502261/7600/free/475067_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502261/7600/free/475003_intl_i386_zip.exe"

        'KB2952507
        AnzDirectLinks += 1

        ' With a counter of 500 on entry this is slot 504, the last single entry before the
        ' 2952664 block takes slots 505 to 536.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2952507
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix497053/7600/free/474057_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix497053/7600/free/474056_intl_i386_zip.exe"


        'KB2952664
        AnzDirectLinks += 1

        ' This empty-ver entry opens a run of 32 entries for the same Nr, slots 505 to 536 when
        ' the counter was 500 on entry. The run is ordered by revision, then by the fourth part of
        ' VersionText. Keeping that order means a new revision goes after the ver 25 entry rather
        ' than at the end of the method. Of the 32 entries, 14 set VersionText and 18 leave it as
        ' it was.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2952664
        ' The text after the architecture in these file names differs between the two links. The
        ' 32-bit link cannot be made from the 64-bit one by replacing x64 with x86.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/04/windows6.1-kb2952664-x64_64FA470C9532BB78DFAE728F0C0122DD65EFF933.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/04/windows6.1-kb2952664-x86_0D194075316E8E2A5C70C2FFEDA1DEF37EDDD5E1.msu"
        ' The same Nr follows in many entries, one per revision held in ver. The block runs from
        ' the empty ver through revision 25, so a lookup that stops at the first match on Nr alone
        ' finds only the entry with the empty ver.
        AnzDirectLinks += 1

        ' From here each numeric ver also appears in the file name as -v followed by the same
        ' number, just before the architecture, for example -v2-x64. Nothing in this method
        ' compares ver with that tag, so keeping the two equal is left to whoever edits an entry.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/05/windows6.1-kb2952664-v2-x64_1A4BD520A566649501BCF8789FCBF79BAE9B90F6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/05/windows6.1-kb2952664-v2-x86_CC83638172CBCB1263F9F4A1BCF89C51DB563BB2.msu"
        AnzDirectLinks += 1

        ' Revision 3 keeps its own slot but has no file. The link fields hold the literal text "no
        ' download link", not an empty string, so a check for an empty link does not match this
        ' entry.
        Direct_Link(AnzDirectLinks).ver = "3"
        ' With 500 on entry this placeholder is slot 507. It still counts toward the 32 entries of
        ' this block and the 208 of the method, so a count of entries is not a count of files.
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "4"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/08/windows6.1-kb2952664-v4-x64_D3349BCE4C7BABDC4677151E2848CCB20D23C81B.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/08/windows6.1-kb2952664-v4-x86_6B65F42B17296A46E10EA4B60A42B72F143C1B25.msu"
        AnzDirectLinks += 1

        ' The text after the underscore switches to lower case with ver 5. Ver 2 and 4 use upper
        ' case, and the two ver 9 entries use one of each. A case-sensitive comparison with a
        ' stored link only matches the text exactly as written here.
        Direct_Link(AnzDirectLinks).ver = "5"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/10/windows6.1-kb2952664-v5-x64_d6543ba1b3a166b078bf674c281fe1e21484a19c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/10/windows6.1-kb2952664-v5-x86_8ee655c8cc7d014689455af58eb1576660fa8cd2.msu"
        AnzDirectLinks += 1

        ' With 500 on entry ver 6 sits in slot 510. The base entry is 505, and ver 2 to 5 take 506
        ' to 509, with the ver 3 placeholder at 507.
        Direct_Link(AnzDirectLinks).ver = "6"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/11/windows6.1-kb2952664-v6-x64_c85e0a2684757f11491e37cbc678eb87b7921aa1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/11/windows6.1-kb2952664-v6-x86_22bb3bcb17e6d19b49105e40dacfd8374179c889.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "7"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/12/windows6.1-kb2952664-v7-x64_5d8d18476ac78be4f910db993dde8295f6dcfb76.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/12/windows6.1-kb2952664-v7-x86_22149dda2c00e18fd6bdcef35804a5afb2327359.msu"
        AnzDirectLinks += 1

        ' Ver 8 is the last entry before the first pair that sets VersionText. Slots 505 to 512,
        ' counting from 500 on entry, all carry whatever VersionText they held before.
        Direct_Link(AnzDirectLinks).ver = "8"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/02/windows6.1-kb2952664-v8-x64_88cdf9d5b51ac2c6ae6c377511fb92389091a47d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/02/windows6.1-kb2952664-v8-x86_e1e872129192cffdaeb97616f2fa42828211c9f7.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "9"
        Direct_Link(AnzDirectLinks).VersionText = "6.1.9.6"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/03/windows6.1-kb2952664-v9-x64_027517BB47D75FD0CE7F630BADE15F23F61158CB.msu"
        ' The path letter after the host is c for the 64-bit file and d for the 32-bit file in
        ' this entry. The two links of one entry do not always share even that first segment.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/03/windows6.1-kb2952664-v9-x86_0A5134F4B925A2FB4FDDF9F5C2382AEB93DC13EF.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "9"
        Direct_Link(AnzDirectLinks).VersionText = "6.1.9.8"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/04/windows6.1-kb2952664-v9-x64_2c14383c75da788d535684e84a60288677c9fd38.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/04/windows6.1-kb2952664-v9-x86_51e9deec39725f30cc43ef1e03d45ffc324f6a4d.msu"
        AnzDirectLinks += 1

        ' Ver is a string, so "10" sorts before "2" and "9" when compared as text. The slots here
        ' are in numeric order, and ordering these entries by ver keeps that order only if ver is
        ' converted to a number first.
        Direct_Link(AnzDirectLinks).ver = "10"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/05/windows6.1-kb2952664-v10-x64_6cb844c61ff4a77098ee895e0f2904d494ff5d24.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/05/windows6.1-kb2952664-v10-x86_57787952e4f934ba3ff690d94463a63b1df4a72f.msu"
        AnzDirectLinks += 1

        ' Ver 10, 11 and 12 set no VersionText. With 500 on entry, the three slots 515 to 517
        ' between the ver 9 pair and the ver 13 pair keep an earlier VersionText.
        Direct_Link(AnzDirectLinks).ver = "11"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/07/windows6.1-kb2952664-v11-x64_cb84d62dac27f72335e9b8c4748df75efcecba9e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/07/windows6.1-kb2952664-v11-x86_3d2eae39b8de1fa9e86f84542849014988a3f381.msu"
        AnzDirectLinks += 1

        ' In ver 12 the 64-bit link uses path letter d and the 32-bit link uses c, the reverse of
        ' the first ver 9 entry. The letter cannot be inferred from the architecture.
        Direct_Link(AnzDirectLinks).ver = "12"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/07/windows6.1-kb2952664-v12-x64_e326a7b535c8f62b160b59ab59ffb071bacd891b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/07/windows6.1-kb2952664-v12-x86_404fb99870f205015e4718461257b19d907cf197.msu"
        AnzDirectLinks += 1

        ' With 500 on entry the ver 13 pair takes slots 518 and 519. Both file names carry the
        ' same -v13- tag.
        Direct_Link(AnzDirectLinks).ver = "13"
        Direct_Link(AnzDirectLinks).VersionText = "6.1.13.2"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/07/windows6.1-kb2952664-v13-x64_e9daf4b5a068edc70fa7bd7ec1e538d6e8f2f907.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/07/windows6.1-kb2952664-v13-x86_7192afce4e044e6d131b2a88e54ce7591b21c120.msu"
        AnzDirectLinks += 1

        ' This is the same Nr and ver as the entry above. The fourth part of VersionText, 3
        ' against 2, is the only difference.
        Direct_Link(AnzDirectLinks).ver = "13"
        Direct_Link(AnzDirectLinks).VersionText = "6.1.13.3"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/08/windows6.1-kb2952664-v13-x64_4f897d221c6dc6e17f7a9918fc8fb77d31cc2a55.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/08/windows6.1-kb2952664-v13-x86_6bd41d4a04a77d7e3164bcb880555c25a80c13b0.msu"
        AnzDirectLinks += 1

        ' Ver 14 and 15 again leave VersionText alone. With 500 on entry they are slots 520 and
        ' 521.
        Direct_Link(AnzDirectLinks).ver = "14"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/10/windows6.1-kb2952664-v14-x64_1715579acd2cb3a19d14b7145c688c198708f895.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/10/windows6.1-kb2952664-v14-x86_16c916abc979063c3bd73c4c7109ad612fd09d91.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "15"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/11/windows6.1-kb2952664-v15-x64_abf1c9ef75cf579378fc27a83f349bc7ef3496cd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/11/windows6.1-kb2952664-v15-x86_c6ccb3b247cb946faca3c6367cacfc7534d5ad5e.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "16"
        Direct_Link(AnzDirectLinks).VersionText = "6.1.16.0"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/01/windows6.1-kb2952664-v16-x64_0c6c748b542ad91cf96f07fa3e41167203e6c155.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/01/windows6.1-kb2952664-v16-x86_4ea2de3111caef9110d01aa624a62cdae43f069c.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "16"
        Direct_Link(AnzDirectLinks).VersionText = "6.1.16.5"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/03/windows6.1-kb2952664-v16-x64_5b33892c347ed0f504300afce3debd28d181264a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/03/windows6.1-kb2952664-v16-x86_d0905647f9f8fc0fe9e3ef694075f229ad037e4e.msu"
        AnzDirectLinks += 1

        ' The ver 17 fourth parts are 4 and 5, adjacent values, unlike the 0 and 5 of ver 16.
        ' Nothing here makes the fourth parts consecutive or starts them at a fixed value.
        Direct_Link(AnzDirectLinks).ver = "17"
        Direct_Link(AnzDirectLinks).VersionText = "6.1.17.4"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/03/windows6.1-kb2952664-v17-x64_dd97e8ab6959ee3d8e9c7e4b59a4a1804516d1a3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/03/windows6.1-kb2952664-v17-x86_15515a739eec5fa54bf0ff9a53da73850384e8e4.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "17"
        Direct_Link(AnzDirectLinks).VersionText = "6.1.17.5"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/04/windows6.1-kb2952664-v17-x64_90afeb09228ca785427d6a5ccf491acec5104767.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/04/windows6.1-kb2952664-v17-x86_f5e352cd5ace57e85d0baa3747a78385be396fb6.msu"
        AnzDirectLinks += 1

        ' Revisions 18 to 22 set no VersionText. Those slots keep whatever VersionText they held
        ' before this method ran.
        Direct_Link(AnzDirectLinks).ver = "18"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/06/windows6.1-kb2952664-v18-x64_02e1da92320c8693629ec5c8bc6349b426ec94b3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/06/windows6.1-kb2952664-v18-x86_6eff89447dad11cd06251300fe96399d760b9f27.msu"
        AnzDirectLinks += 1

        ' With 500 on entry, ver 18 to 22 take slots 526 to 530, none of which sets VersionText.
        Direct_Link(AnzDirectLinks).ver = "19"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/07/windows6.1-kb2952664-v19-x64_2e5ee1abe464bab8d3b335a556edebdb4fdb3582.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/07/windows6.1-kb2952664-v19-x86_e14e75512228d2cfc1c67d63f3fa7fee71b72279.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "20"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/09/windows6.1-kb2952664-v20-x64_4cffa82658159f45e9ad7904bd930d22805bc2fa.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/09/windows6.1-kb2952664-v20-x86_4264ec7393e59d402b18c4f20ae20d449f51dfed.msu"
        AnzDirectLinks += 1

        ' Ver 21 and ver 22 share one folder. Their file names differ only in the -v21- and -v22-
        ' tag and in the text after the underscore.
        Direct_Link(AnzDirectLinks).ver = "21"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/02/windows6.1-kb2952664-v21-x64_715d60359fbeb0958e1438e7ed524c79668e0c69.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/02/windows6.1-kb2952664-v21-x86_db4d04cc0fef72b22f6ba9bdc80e4820227e4627.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "22"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/02/windows6.1-kb2952664-v22-x64_4111c0b7d038ab0dca4439edd7d74a47d6586cfc.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/02/windows6.1-kb2952664-v22-x86_2d894906719949c41742ab49809fd9804e0f84f6.msu"
        AnzDirectLinks += 1

        ' This is the first of two entries with ver "23". The fourth parts of VersionText are 2
        ' and 11, so comparing them as text rather than as numbers would put 11 before 2.
        Direct_Link(AnzDirectLinks).ver = "23"
        Direct_Link(AnzDirectLinks).VersionText = "6.1.23.2"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/06/windows6.1-kb2952664-v23-x64_a7f762a22bf3f7f659dc78d63e9dc8f3529a286d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/06/windows6.1-kb2952664-v23-x86_95096c891aef37190e37f56fcbdc69c370b47aa5.msu"
        AnzDirectLinks += 1

        ' The second ver 23 entry is slot 532 with 500 on entry. As a number its fourth part, 11,
        ' is larger than the 2 of the entry above, which matches the slot order.
        Direct_Link(AnzDirectLinks).ver = "23"
        Direct_Link(AnzDirectLinks).VersionText = "6.1.23.11"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/10/windows6.1-kb2952664-v23-x64_3d7183f85e23d0173ac8cc5d12d66521e61d238f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/10/windows6.1-kb2952664-v23-x86_4794a936ddd1dfd6f1a3a4d5cd2ffbf3e04f8737.msu"
        AnzDirectLinks += 1


        ' Three entries follow with ver "24". Only the fourth part of VersionText separates them:
        ' 2, 3 and 5.
        Direct_Link(AnzDirectLinks).ver = "24"
        Direct_Link(AnzDirectLinks).VersionText = "6.1.24.2"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/01/windows6.1-kb2952664-v24-x64_8e62212ff6bf2c4e47162f6afcee525a71e85445.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/01/windows6.1-kb2952664-v24-x86_b68236d03a5e781f1aa7662465fe790ec5c8327f.msu"
        AnzDirectLinks += 1

        ' With 500 on entry the three ver 24 entries are slots 533, 534 and 535.
        Direct_Link(AnzDirectLinks).ver = "24"
        Direct_Link(AnzDirectLinks).VersionText = "6.1.24.3"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/02/windows6.1-kb2952664-v24-x64_d5c5ddff818eff5b5739b40713e850fa5a147c5f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/02/windows6.1-kb2952664-v24-x86_d8b5fdecaaf4bfdbf9a62a902abbb51a191c6f3d.msu"
        AnzDirectLinks += 1

        ' The fourth part 4 is skipped between 3 and 5. As with ver 16, an exact match on a value
        ' that is not listed finds no slot.
        Direct_Link(AnzDirectLinks).ver = "24"
        Direct_Link(AnzDirectLinks).VersionText = "6.1.24.5"
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/03/windows6.1-kb2952664-v24-x64_cd95eff6a0b4dc190709f9a0e7a00f782a74ee5c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/03/windows6.1-kb2952664-v24-x86_866679ab62073b923bdc953e261cc34068e6b11a.msu"
        AnzDirectLinks += 1

        ' This is the last revision listed for this Nr. Its files sit under a crup path instead of
        ' the updt path used by the earlier revisions of the same update.
        Direct_Link(AnzDirectLinks).ver = "25"
        Direct_Link(AnzDirectLinks).VersionText = "6.1.25.1"
        ' Ver 25 ends the block at slot 536 for a counter of 500 on entry. The next entry, for
        ' another Nr, is slot 537.
        Direct_Link(AnzDirectLinks).Nr = 2952664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2018/07/windows6.1-kb2952664-v25-x64_9c592f060c857166bb548b021223ed4b4cfe4d37.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2018/07/windows6.1-kb2952664-v25-x86_1c8e593191e7fbd8d25a4db07ca3ec822304ffcf.msu"

        'KB2953522 IE-Cumulative Security Update for Internet Explorer
        AnzDirectLinks += 1

        ' For Internet Explorer updates, ver holds the browser version instead of a revision
        ' number. One Nr gets four entries, IE8 to IE11, and a lookup must match on both Nr and
        ' ver to pick the right file.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        ' With 500 on entry the four entries of this Nr are slots 537 to 540, in the order IE8,
        ' IE9, IE10, IE11. Here ver is text such as "IE8", so it never equals a numeric revision
        ' such as "2" used under other Nr values.
        Direct_Link(AnzDirectLinks).Nr = 2953522
        ' The IE8 file name has the same form as a plain update: windows6.1-kb, then the digits of
        ' Nr, then the architecture. Only ver marks it as one of the four.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/05/windows6.1-kb2953522-x64_FF724ACC7C171C4AA43B257D21411E8E9A4CDDE3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/05/windows6.1-kb2953522-x86_D8396007C054E8C70DB6F933C95498BBB283FFAF.msu"
        AnzDirectLinks += 1

        ' The IE9, IE10 and IE11 file names start with the browser prefix, while the IE8 file
        ' above has none. The prefix cannot be derived from ver by a single rule that also covers
        ' IE8.
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2953522
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/05/ie9-windows6.1-kb2953522-x64_7AC1C8C4476834A6122501BDDC44CC8E6AA7042A.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/05/ie9-windows6.1-kb2953522-x86_3D3688E7CD873C9C7361E3780C812979981B56C0.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE10"
        ' As text, "IE10" and "IE11" sort before "IE8" and "IE9". Slot order here therefore
        ' differs from text order of ver.
        Direct_Link(AnzDirectLinks).Nr = 2953522
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/05/ie10-windows6.1-kb2953522-x64_59D417C0E5679ED02BA5A5B189807F2FE2646388.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/05/ie10-windows6.1-kb2953522-x86_8D67BC3E7EABAD097052D3742406CB117356ADFF.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 2953522
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/05/ie11-windows6.1-kb2953522-x64_4058B1DCF1156F1ED59BDC06108316862D618BAC.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/05/ie11-windows6.1-kb2953522-x86_F4D23BF52AABE3C4B077C7237EC2090438EBB094.msu"

        'KB2953722
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        ' This single hotfix entry is slot 541 with 500 on entry. Hotfix links like this one carry
        ' no update number in the path or file name, so a wrong Nr here could not be spotted from
        ' the link text.
        Direct_Link(AnzDirectLinks).Nr = 2953722
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix483697/7600/free/474406_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix483697/7600/free/474405_intl_i386_zip.exe"

        'KB2954978

        AnzDirectLinks += 1

        ' Only revision 2 is listed for this Nr, with no entry for an empty ver. A lookup for the
        ' empty ver finds nothing for this update.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2954978
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix498854/7600/free/474426_intl_x64_zip.exe"
        ' The x86 link is an empty string while x64 holds a link, so this entry records no 32-bit
        ' file. The entry does not carry the "no download link" text.
        Direct_Link(AnzDirectLinks).x86 = ""

        'KB2955074
        AnzDirectLinks += 1

        ' As with KB2954978, only revision 2 is listed. Here both architectures have links, so two
        ' Nr values can share the same ver and still differ in how many files they record.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2955074
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix492557/7600/free/474102_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix492557/7600/free/474101_intl_i386_zip.exe"

        'KB2956014
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2956014
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501319/7600/free/474340_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501319/7600/free/474326_intl_i386_zip.exe"

        'KB2956283
        AnzDirectLinks += 1

        ' Only the IE11 entry is listed for this Nr, so there are no IE8 to IE10 slots for it.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 2956283
        ' The two links sit in different folders on the same host. Neither can be built from the
        ' other by changing only the architecture part of the name.
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/E/0/2/E02E32F6-977C-44A0-8F96-92A9978ECECE/IE11-Windows6.1-KB2956283-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/2/3/4/234FA790-5193-40D4-84E2-8DEB3AA9A9F6/IE11-Windows6.1-KB2956283-x86.msu"


        'KB2956344
        AnzDirectLinks += 1

        ' The entries from here to KB2956990 follow the common hotfix form. Each has an empty ver
        ' and both links in one Fix folder, and only the file number and x64 against i386 differ
        ' between its two links.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2956344
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix500165/7600/free/475039_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix500165/7600/free/475038_intl_i386_zip.exe"

        'KB2956671
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2956671
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix500533/7600/free/474346_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix500533/7600/free/474345_intl_i386_zip.exe"

        'KB2956701
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2956701
        ' Here the 32-bit file number, 474427, is two above the 64-bit one, 474425. This is
        ' another pairing that no fixed rule covers.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix499568/7600/free/474425_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix499568/7600/free/474427_intl_i386_zip.exe"

        'KB2956703
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2956703
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix500940/7600/free/474396_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix500940/7600/free/474397_intl_i386_zip.exe"

        'KB2956990
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2956990
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix504314/7600/free/475435_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix504314/7600/free/475436_intl_i386_zip.exe"

        'KB2957189
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        ' Windowsupdate file names such as this one contain kb followed by the same digits as Nr.
        ' For these entries a mismatch between Nr and the link can be seen by reading the link,
        ' unlike the hotfix entries.
        Direct_Link(AnzDirectLinks).Nr = 2957189
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/05/windows6.1-kb2957189-x64_3e67a47dcb3edafc78aafa5c0229a42d6fbdee16.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/05/windows6.1-kb2957189-x86_369be0b24c5fa49ff9c048863bd6ce9c28115cde.msu"

        'KB2957486
        AnzDirectLinks += 1

        ' This entry holds no URL in either field. The flag set below is the only thing in it that
        ' marks where the file can be found.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2957486
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' The flag is set only on the entries that have empty links. The revision 2 entry that
        ' follows leaves it unset and so keeps whatever value its slot held.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1

        ' Revision 2 of the same Nr has public links, while the entry above with the empty ver is
        ' flagged. The two are told apart only by ver.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2957486
        ' Revision 2's links sit in their own Fix516233 folder. With 500 on entry the flagged
        ' empty-ver entry above is slot 552, and this one is slot 553.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix516233/7600/free/477880_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix516233/7600/free/477879_intl_i386_zip.exe"

        'KB2957503

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2957503
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/05/windows6.1-kb2957503-x64_d612460916430863be7536dff448fb5dc44e7bff.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/05/windows6.1-kb2957503-x86_b7546487bb0206091b84a8a6f6512e48bdfa124f.msu"

        'KB2957509
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2957509
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/05/windows6.1-kb2957509-x64_d70846e3f63f92df8e6de5385f72f6d825e08cc1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/05/windows6.1-kb2957509-x86_2e721aa08f2abc853045a7ce22ea8bd5e55a500d.msu"

        'KB2957560
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2957560
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix496042/7600/free/474342_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix496042/7600/free/474343_intl_i386_zip.exe"

        'KB2957689  Cumulative Security Update for Internet Explorer
        AnzDirectLinks += 1

        ' These four entries follow the same IE8 to IE11 pattern as the earlier Internet Explorer
        ' block, all under one Nr.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        ' With 500 on entry these four entries are slots 557 to 560.
        Direct_Link(AnzDirectLinks).Nr = 2957689
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/06/windows6.1-kb2957689-x64_41562939743723CBA3F00FFC721354C7EB16DFAA.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/06/windows6.1-kb2957689-x86_892522AF8C68B405503A3694DF3D179302BC7A6F.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2957689
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/06/ie9-windows6.1-kb2957689-x64_8FAD9348DB30270675B3B6EC01A2DE4B9AF4D780.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/06/ie9-windows6.1-kb2957689-x86_BA1EA4975A0CA247E1CF4B5C0957A92B03A726F5.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).Nr = 2957689
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/06/ie10-windows6.1-kb2957689-x64_6B4CA5D3103D618C50AE96CCE94034CA1126725A.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/06/ie10-windows6.1-kb2957689-x86_E1B4610A182AA863AAE65A8062065A83F0651560.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 2957689
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/06/ie11-windows6.1-kb2957689-x64_4238E2B6193238ADCCB1C2A6BAA00EC1CD1E9889.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/06/ie11-windows6.1-kb2957689-x86_BBFC7FA281F2686A81B28AE46273D0A050071432.msu"

        'KB2957775

        AnzDirectLinks += 1

        ' KB2957775 is slot 561 with 500 on entry. Its file numbers, 474379 and 474377, differ by
        ' two.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2957775
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix498607/7600/free/474379_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix498607/7600/free/474377_intl_i386_zip.exe"

        'KB2958122
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2958122
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix496325/7600/free/474373_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix496325/7600/free/474372_intl_i386_zip.exe"

        'KB2958399
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2958399
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix499765/7600/free/474557_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix499765/7600/free/474558_intl_i386_zip.exe"

        'KB2958997
        AnzDirectLinks += 1

        ' Only revision 4 is listed for this Nr. The earlier revisions have no entries here, so a
        ' lookup for them finds nothing.
        Direct_Link(AnzDirectLinks).ver = "4"
        Direct_Link(AnzDirectLinks).Nr = 2958997
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix495710/7600/free/474528_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix495710/7600/free/474526_intl_i386_zip.exe"

        'KB2959803
        AnzDirectLinks += 1

        ' Both links are empty and the flag below marks the file as held only on the tool's own
        ' server. Unlike the revision 3 entry above, no "no download link" text is stored.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2959803
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' This is the second of six entries in the method that set only_on_BRITENIX_server. The
        ' others are the empty-ver entry of KB2957486 and the four linkless KB2999226 entries.
        ' Each of the six has empty strings in both link fields.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        'KB2959936
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        ' KB2959936 is a plain update under the updt path, with both links and an empty ver. It is
        ' slot 566 with 500 on entry.
        Direct_Link(AnzDirectLinks).Nr = 2959936
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/07/windows6.1-kb2959936-x64_6af5d13bb033d9fd7e93cfb6fba677d3228685e5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/07/windows6.1-kb2959936-x86_a6f35ff6d63c6218d0ac089af2aef4aae67833ab.msu"

        'KB2960124
        AnzDirectLinks += 1

        ' Only revision 3 is listed for this Nr.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2960124
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix487215/7600/free/474642_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix487215/7600/free/474641_intl_i386_zip.exe"

        'KB2961042
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        ' KB2961042 sits in folder Fix526268, a higher folder number than many entries further
        ' down. Folder numbers do not follow the rising order of Nr, so they cannot be used to
        ' place or check an entry.
        Direct_Link(AnzDirectLinks).Nr = 2961042
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526268/7600/free/479702_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526268/7600/free/479701_intl_i386_zip.exe"

        'KB2961072
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2961072
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/06/windows6.1-kb2961072-x64_a035148a1aab69a8dfbadec6794c60d6966379a0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/06/windows6.1-kb2961072-x86_e71f5bcdf45de8db5791c82208b00681a6a0b969.msu"

        'KB2961132
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2961132
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix509126/7600/free/475731_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix509126/7600/free/475709_intl_i386_zip.exe"

        'KB2961851   Cumulative Security Update for Internet Explorer
        AnzDirectLinks += 1

        ' Only the IE11 entry is listed for this Nr.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 2961851
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/05/ie11-windows6.1-kb2961851-x64_B28D77DF1405DDB258A59090BD2A4FF9726298F4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/05/ie11-windows6.1-kb2961851-x86_B6B27AEDC96496293676DA5C54AD195C596027C1.msu"

        'KB2961980
        AnzDirectLinks += 1

        ' As with KB2960124, only revision 3 is listed for this Nr. There is no entry for the
        ' empty ver or for revision 2.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2961980
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix499962/7600/free/475237_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix499962/7600/free/475236_intl_i386_zip.exe"

        'KB2962059
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2962059
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501123/7600/free/474916_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501123/7600/free/474914_intl_i386_zip.exe"

        'KB2962872   Cumulative Security Update for Internet Explorer 
        AnzDirectLinks += 1

        ' This is another IE8 to IE11 block under one Nr, in slots 574 to 577 with 500 on entry.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 2962872
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/06/windows6.1-kb2962872-x64_A0D7D271DDA9B9B4EEBA2B0E44462C5AB336A753.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/06/windows6.1-kb2962872-x86_C2D0179C7CA59CB3F7574362ABAC7A14F0FB9440.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2962872
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/06/ie9-windows6.1-kb2962872-x64_43B7491F3645BF26F9EA425D692D2D2709164F9E.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/06/ie9-windows6.1-kb2962872-x86_5AA2F1AC197235DF2CDE124CD997179E03664CD1.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).Nr = 2962872
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/06/ie10-windows6.1-kb2962872-x64_D802BB196F98C898D3DC332259FBF4A2902F665F.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/06/ie10-windows6.1-kb2962872-x86_7D0C06DB533E61AB0B724A7B2B0780856D93F800.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 2962872
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/06/ie11-windows6.1-kb2962872-x64_F3E1BABA1AC9CF3C53AE5E12620285A27B61DD99.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/06/ie11-windows6.1-kb2962872-x86_C1C3837E3F940ADC2465CDE816E1C7A7DC88208B.msu"

        'KB2962984

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2962984
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502341/7600/free/474855_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502341/7600/free/474854_intl_i386_zip.exe"

        'KB2963649
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        ' This link points into a .NET Framework 2.0 path instead of the Windows 7 hotfix path
        ' used by most hotfix entries. Besides the %20 spaces, it holds a comma, parentheses and a
        ' non-ASCII dash. Passing it through an ASCII-only editor or encoder would change the text
        ' of the link.
        Direct_Link(AnzDirectLinks).Nr = 2963649
        ' This .NET link carries latest after the framework folder, while the two other .NET
        ' entries below carry sp2 there. The file numbers 475312 and 475268 differ by 44, so again
        ' neither link follows from the other.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/latest/DevDiv1034120/50727.7065/free/475312_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/latest/DevDiv1034120/50727.7065/free/475268_intl_i386_zip.exe"

        'KB2964048
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2964048
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501492/7600/free/474939_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501492/7600/free/474937_intl_i386_zip.exe"

        'KB2964073
        AnzDirectLinks += 1

        ' Only revision 2 is listed for KB2964073, and both links are filled.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2964073
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502275/7600/free/475153_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502275/7600/free/475149_intl_i386_zip.exe"


        'KB2964358  Cumulative Security Update for Internet Explorer
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE8"
        ' With 500 on entry, slots 582 to 585 hold this IE8 to IE11 block.
        Direct_Link(AnzDirectLinks).Nr = 2964358
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/05/windows6.1-kb2964358-x64_D65ADB1D86BAC51F496C30DAFF253298152ACD7C.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/05/windows6.1-kb2964358-x86_7B98FB2644FE3BB90B137A7160B029300972F51A.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2964358
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/05/ie9-windows6.1-kb2964358-x64_15C1DEAC7400F1531F01427D7318732902F75B0C.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/05/ie9-windows6.1-kb2964358-x86_3712C58497793EC85CABE7605F385AB4DF141513.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).Nr = 2964358
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/05/ie10-windows6.1-kb2964358-x64_2858E90E354D75811EC303AFC0BBC7B31CB690C2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/05/ie10-windows6.1-kb2964358-x86_8C3F2BCA79333BE3D3587D8BEB5283FD544039AA.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 2964358
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/05/ie11-windows6.1-kb2964358-x64_1672A10E410829DFEF10E371E8DF675FB21C1F74.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/05/ie11-windows6.1-kb2964358-x86_0F629F6A4220D52CEDCCC0A5C7064EAD9FE2D813.msu"

        'KB2964441 
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2964441
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502649/7600/free/475418_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502649/7600/free/475419_intl_i386_zip.exe"

        'KB2964444  Cumulative Security Update for Internet Explorer 
        AnzDirectLinks += 1

        ' Only the IE11 entry is listed for this Nr.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 2964444
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2014/05/ie11-windows6.1-kb2964444-x64_A7861EF0E32B97DC45D7B4BC6FAB15A1CAB8C06B.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/05/ie11-windows6.1-kb2964444-x86_89ECF9CD37EDF961E0F28E74CC6F714767414617.msu"

        'KB2964487
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2964487
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix499291/7600/free/475108_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix499291/7600/free/475103_intl_i386_zip.exe"

        'KB2964511
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "2"
        ' Like KB2964073, KB2964511 lists only revision 2.
        Direct_Link(AnzDirectLinks).Nr = 2964511
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix504602/7600/free/475177_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix504602/7600/free/475178_intl_i386_zip.exe"

        'KB2964548
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2964548
        ' This is the second of ten entries in the method whose x86 field is empty while x64 holds
        ' a link. The others are KB2954978, KB2970215, KB2971670, KB2972254, KB2975070, KB2984371,
        ' KB2987849, KB2989956 and KB2995635.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix497905/7600/free/475004_intl_x64_zip.exe"
        ' The x86 field is empty here, as for the other single-architecture entries. Only a 64-bit
        ' link is recorded.
        Direct_Link(AnzDirectLinks).x86 = ""

        'KB2964643
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2964643
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix503490/7600/free/475181_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix503490/7600/free/475180_intl_i386_zip.exe"

        'KB2964832
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2964832
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502255/7600/free/475146_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502255/7600/free/475145_intl_i386_zip.exe"

        'KB2964833
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2964833
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix511499/7600/free/475920_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix511499/7600/free/475919_intl_i386_zip.exe"

        'KB2965351
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2965351
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix504285/7600/free/475044_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix504285/7600/free/475043_intl_i386_zip.exe"

        'KB2965705
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2965705
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix503322/7600/free/475112_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix503322/7600/free/475110_intl_i386_zip.exe"

        'KB2965768
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2965768
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix495655/7600/free/475143_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix495655/7600/free/475142_intl_i386_zip.exe"

        'KB2965788
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        ' KB2965788 uses the secu path on the windowsupdate host. It is slot 597 with 500 on
        ' entry.
        Direct_Link(AnzDirectLinks).Nr = 2965788
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/05/windows6.1-kb2965788-x64_3722d5d7c79796524529ab66c4b759aec067a147.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/05/windows6.1-kb2965788-x86_a808c37bd5e19914f602fbc1f7ac3c7c5bbd5ea4.msu"

        'KB2965904
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2965904
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix507966/7600/free/475165_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix507966/7600/free/475166_intl_i386_zip.exe"

        'KB2965917
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        ' With 500 on entry this empty-ver entry is slot 599, and the revision 2 entry below is
        ' slot 600. Both are kept, so one update can have an empty-ver entry and a numbered
        ' revision side by side.
        Direct_Link(AnzDirectLinks).Nr = 2965917
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix499928/7600/free/475773_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix499928/7600/free/475772_intl_i386_zip.exe"
        ' The second entry for this Nr holds revision 2 in its own Fix525599 folder. The first
        ' entry, with the empty ver, sits in Fix499928.
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2965917
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix525599/7600/free/479303_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix525599/7600/free/479302_intl_i386_zip.exe"


        'KB2966148
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2966148
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502079/7600/free/475231_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502079/7600/free/475230_intl_i386_zip.exe"

        'KB2966583
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2966583
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/07/windows6.1-kb2966583-x64_c9d3315b35f55a10237994c77ceb86842881761c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/07/windows6.1-kb2966583-x86_96a855f7ec1bbc6884b185f56578f4a2f0836cfe.msu"

        'KB2966779
        AnzDirectLinks += 1

        ' Like the .NET entry above, this path holds a comma, parentheses and a non-ASCII dash
        ' besides the %20 spaces. Only revision 2 is listed for this Nr.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2966779
        ' This .NET 3.0 link uses sp2 where the .NET 2.0 entry above used latest. The DevDiv
        ' folder and the build folder differ too, so each .NET link has to be copied whole.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1034976/50727.7067/free/476074_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1034976/50727.7067/free/476073_intl_i386_zip.exe"

        'KB2966897
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2966897
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501520/7600/free/475283_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501520/7600/free/475285_intl_i386_zip.exe"

        'KB2966921
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2966921
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501764/7600/free/475280_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501764/7600/free/475284_intl_i386_zip.exe"

        'KB2967567
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2967567
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix503587/7600/free/475637_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix503587/7600/free/475636_intl_i386_zip.exe"

        'KB2968294
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2968294
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/09/windows6.1-kb2968294-x64_cff0bafac3c677448c233dc0b596c8a14b9ff58c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/09/windows6.1-kb2968294-x86_5d007341c62969877271e7aa20607281bc8c338b.msu"

        'KB2968363
        AnzDirectLinks += 1

        ' Only revision 3 is listed for KB2968363.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2968363
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix511910/7600/free/475559_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix511910/7600/free/475539_intl_i386_zip.exe"

        'KB2970215
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2970215
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix516110/7600/free/477343_intl_x64_zip.exe"
        ' Only a 64-bit link is recorded. The empty x86 field is an empty string, not the "no
        ' download link" text.
        Direct_Link(AnzDirectLinks).x86 = ""

        'KB2970228
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2970228
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/08/windows6.1-kb2970228-x64_929e88aa259841f7936be32c82da56bf2ba22f73.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/08/windows6.1-kb2970228-x86_6b082dc03faaff8a22c6f0146e2779f61be5ec57.msu"


        'KB2971670
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2971670
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix505934/7600/free/475905_intl_x64_zip.exe"
        ' KB2971670 is the fourth of the ten 64-bit-only entries. The empty x86 string is assigned
        ' explicitly, which overwrites any 32-bit link the slot held before.
        Direct_Link(AnzDirectLinks).x86 = ""

        'KB2971850
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2971850
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/06/windows6.1-kb2971850-x64_975617724438863529a5d05a14625e85002dd8cf.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/06/windows6.1-kb2971850-x86_8d918ef097d625977b0b713e316b431998c28e49.msu"

        'KB2972100

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2972100
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/09/windows6.1-kb2972100-x64_ba7fb9e64bca3e59ac2310652357065817b3355b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/09/windows6.1-kb2972100-x86_2ed06d2b5d61481a10c30622ee9b3065f23aecc7.msu"

        'KB2972211

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2972211
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/08/windows6.1-kb2972211-x64_f02fd113422cf07062028a211ae87adce10dc4cf.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/08/windows6.1-kb2972211-x86_2dc8f44a2bea3611634544b52282718b1e0e88d1.msu"

        'KB2972254
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2972254
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526678/7600/free/480162_intl_x64_zip.exe"
        ' KB2972254 is the fifth of the ten 64-bit-only entries. It is slot 615 with 500 on entry.
        Direct_Link(AnzDirectLinks).x86 = ""

        'KB2972280

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2972280
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/06/windows6.1-kb2972280-x64_27c97249be15ed3af131b517a0473ebf3148f96e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/06/windows6.1-kb2972280-x86_9fe4c6f00ea7225f410ba8a7ab00e1d44fd76f88.msu"

        'KB2972875
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2972875
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502548/7600/free/475994_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502548/7600/free/475993_intl_i386_zip.exe"

        'KB2973112
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2973112
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/08/windows6.1-kb2973112-x64_fac43e09ccfbe279ccb5137d6ab36c31c7fbb22f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/08/windows6.1-kb2973112-x86_6558bd81fac864730735f35dd4323cdab2e872af.msu"

        'KB2973201
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2973201
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/06/windows6.1-kb2973201-x64_15cd6f4d6651b3afefa3c000263b8f4b8532f79f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/06/windows6.1-kb2973201-x86_f9bcd5ca097ad978ed5ca19e3cf3556e0b381882.msu"

        'KB2973337
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2973337
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/07/windows6.1-kb2973337-x64_92c26377bd474b8a82a9e87288d11a67c54ed9de.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/07/windows6.1-kb2973337-x86_f1d2cdcbbb79d7eecb2b51261e3dedcd6971499b.msu"

        'KB2973351
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2973351
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/06/windows6.1-kb2973351-x64_10a94002d0e7068042088d7b807e9123b4793915.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/06/windows6.1-kb2973351-x86_42a732c63f999e52b5be0cb5320e151df872ff74.msu"

        'KB2973474
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2973474
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix505794/7600/free/476290_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix505794/7600/free/476289_intl_i386_zip.exe"

        'KB2974005
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2974005
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix511665/7600/free/479749_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix511665/7600/free/479748_intl_i386_zip.exe"

        'KB2974313
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2974313
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix511561/7600/free/475997_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix511561/7600/free/475995_intl_i386_zip.exe"

        'KB2974617
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2974617
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502310/7600/free/477877_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502310/7600/free/477876_intl_i386_zip.exe"

        'KB2975070
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2975070
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix510776/7600/free/476133_intl_x64_zip.exe"
        ' KB2975070 is the sixth 64-bit-only entry. It is slot 626 with 500 on entry.
        Direct_Link(AnzDirectLinks).x86 = ""

        'Cumulative Security Update for Internet Explorer
        AnzDirectLinks += 1

        ' The comment above names no update number, so only Nr identifies this block of four
        ' Internet Explorer entries.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        ' With 500 on entry these four entries are slots 627 to 630.
        Direct_Link(AnzDirectLinks).Nr = 2976627
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/08/windows6.1-kb2976627-x64_FF9DEF713914971FF935BD4F9E708096F08A49FD.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/08/windows6.1-kb2976627-x86_B7D8CFAA02B375FC34047B209BC5C525D31EF92B.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2976627
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/08/ie9-windows6.1-kb2976627-x64_8F8E5FAC774F72D21CA42BB38F3A7DA9740C1008.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/08/ie9-windows6.1-kb2976627-x86_F4E720084228A63CDF853088C0471BAD194882D3.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).Nr = 2976627
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/08/ie10-windows6.1-kb2976627-x64_A8B214C91E230ED7625B44F52703632A3915BE42.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/08/ie10-windows6.1-kb2976627-x86_2D496860684EAB2EF1CE7EEB0428D60BC90447D8.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 2976627
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/08/ie11-windows6.1-kb2976627-x64_29A4A269B3E32E962D9850EBBD6AD3461CE26B9C.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/08/ie11-windows6.1-kb2976627-x86_B6C8D096A661951FC1EFA3050ADE7DA529078B6F.msu"

        'KB2976897

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2976897
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/07/windows6.1-kb2976897-x64_e73561cff97025c928b17b03aec67c2563e96c1b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/07/windows6.1-kb2976897-x86_37eeb8238999cc31e715a0c9f46db3ca14136cbc.msu"

        'KB2977292

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2977292
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/09/windows6.1-kb2977292-x64_4214853d16c5420c290376668634e4346f64fdb4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/09/windows6.1-kb2977292-x86_04cf6aa80a03e28472a0f2ac036f4976a1b535b8.msu"

        'KB2977295
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2977295
        ' This is the .NET 2.0 path again, this time with sp2 instead of latest and with a
        ' different DevDiv and build folder. The segment after the framework folder cannot be
        ' assumed from the framework version.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1037387/50727.7069/free/477115_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1037387/50727.7069/free/477114_intl_i386_zip.exe"

        'Cumulative Security Update for Internet Explorer KB2977629
        AnzDirectLinks += 1

        ' This is another four-entry Internet Explorer block, IE8 to IE11 under one Nr.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 2977629
        ' With 500 on entry this block fills slots 634 to 637.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/08/windows6.1-kb2977629-x64_595F60FA66F5252BE632D7CD0E046D6DC027CE48.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/08/windows6.1-kb2977629-x86_01F1FFFB04FCA6E294D285A14543E42D4E45FF78.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2977629
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/08/ie9-windows6.1-kb2977629-x64_288D5C76D390617064F60A57F20A38A81C640298.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/08/ie9-windows6.1-kb2977629-x86_2D7907B63FEE24E2DD2F51BD53967B931FFD1D25.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).Nr = 2977629
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/08/ie10-windows6.1-kb2977629-x64_7C8B525431BD73713B5454EB48C218998F133470.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/08/ie10-windows6.1-kb2977629-x86_AF56F78FE72F6321238F406BFD2FC287C584F9F6.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 2977629
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/08/ie11-windows6.1-kb2977629-x64_F16652C8CF6FA80162CD44D48ED99114DFDA04D5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/08/ie11-windows6.1-kb2977629-x86_A6F2023E6374BA80B77F983B4382738CD740B02A.msu"

        'KB2977728
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2977728
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/09/windows6.1-kb2977728-x64_f3007869bf6d406a35ed892803d696bfcf97d96c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/09/windows6.1-kb2977728-x86_e5cffaf027640f3a692d62abd952275ca1e2ec5a.msu"

        'KB2978092
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2978092
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/09/windows6.1-kb2978092-x64_dd830519aa3d6716949e45856851d87c1edef522.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/09/windows6.1-kb2978092-x86_f3251baeb96a2c93c1677df23f0c827661c33c0c.msu"

        'KB2978120
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2978120
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/10/windows6.1-kb2978120-x64_58bd67b83022d9ba81879342f2ca787dc164b08e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/10/windows6.1-kb2978120-x86_744127d7ea4019309b863c6781cff128aa9b963f.msu"

        'KB2978442
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2978442
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix509237/7600/free/476266_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix509237/7600/free/476265_intl_i386_zip.exe"

        'KB2978668
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2978668
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/07/windows6.1-kb2978668-x64_2018ca655d4e8930a1b73b7d2bfd492228c58170.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/07/windows6.1-kb2978668-x86_48ea83e2df8ae6a25d75703a1f76db75c0617444.msu"

        'KB2978742

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2978742
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/07/windows6.1-kb2978742-x64_724fd42c0778964738f29c064cfd6f8763a0023c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/07/windows6.1-kb2978742-x86_ad7b31025c839af6b6cc2da26cca3478e069bfc2.msu"

        'KB2978795
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2978795
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix511428/7600/free/477110_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix511428/7600/free/477108_intl_i386_zip.exe"

        'KB2979570
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2979570
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/09/windows6.1-kb2979570-x64_646d2e4c8d3649bab3a7d19ad436ecf22f4021e4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/09/windows6.1-kb2979570-x86_f1763ac37fb72d8da11c6162ee7ea71c0f92da96.msu"

        'KB2979583
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2979583
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501506/7600/free/477435_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501506/7600/free/477434_intl_i386_zip.exe"


        'KB2979933
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2979933
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix504230/7600/free/476407_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix504230/7600/free/476406_intl_i386_zip.exe"

        'KB2980245
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2980245
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/08/windows6.1-kb2980245-x64_b8d35ced92be00fda2b83fae80ceb1aa9fc29370.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/08/windows6.1-kb2980245-x86_9498401cc44ab94532ce33f056f6da979de22304.msu"

        'KB2980344
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2980344
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix505973/7600/free/476528_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix505973/7600/free/476529_intl_i386_zip.exe"

        'KB2981580
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2981580
        ' This file sits under a uprl path. The other links in this method use secu, updt, crup or
        ' htfx for the same host, so the path segment varies from entry to entry.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2014/08/windows6.1-kb2981580-x64_7cd9876c653ea6dd0cf9e462c4763481c9901c90.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2014/08/windows6.1-kb2981580-x86_b539dcaa66b874f0b3fa7a0a2170018745dc8fc3.msu"

        'KB2981841
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2981841
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix510743/7600/free/476920_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix510743/7600/free/476919_intl_i386_zip.exe"

        'KB2982378
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2982378
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/08/windows6.1-kb2982378-x64_6b2801ee76f07502e3db1d01127c186f4109c912.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/08/windows6.1-kb2982378-x86_cb7524a88f2149cf97c33fa21f18646ef74195b5.msu"

        'KB2982706
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2982706
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix509127/7600/free/476841_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix509127/7600/free/476835_intl_i386_zip.exe"


        'KB2982791

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2982791
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/07/windows6.1-kb2982791-x64_8A55F542A8329455F91958C0F5A999E4D03B23A4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/07/windows6.1-kb2982791-x86_C9E97709127F363C0FC186FF8488112B274EC475.msu"

        'KB2982792 kein Downloadlink
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2982792
        ' The literal "no download link" text differs from the empty strings used on flagged
        ' entries. This entry sets no only_on_BRITENIX_server flag, so it keeps whatever flag its
        ' slot held.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        ' With 500 on entry this is slot 655. It is one of two slots in the method holding the
        ' literal text; the other is ver 3 of KB2952664 at 507.
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        'KB2983488
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2983488
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix510421/7600/free/477407_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix510421/7600/free/477406_intl_i386_zip.exe"

        'KB2983975
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2983975
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix498620/7600/free/476799_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix498620/7600/free/476800_intl_i386_zip.exe"


        'KB2984371
        AnzDirectLinks += 1

        ' Only revision 2 is listed, and only a 64-bit link is recorded.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2984371
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix509695/7600/free/476854_intl_x64_zip.exe"
        ' This is the seventh of the ten 64-bit-only entries, slot 658 with 500 on entry.
        Direct_Link(AnzDirectLinks).x86 = ""


        'KB2984640
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2984640
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix512976/7600/free/477190_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix512976/7600/free/477189_intl_i386_zip.exe"

        'KB2984930

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2984930
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix516741/7600/free/476964_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix516741/7600/free/476965_intl_i386_zip.exe"

        'KB2984972
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2984972
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/windows6.1-kb2984972-x64_2545620eadc06a0a3fd426b5853b2e0b48187599.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/windows6.1-kb2984972-x86_0447ea81b8cfafde3f7454721070c6d6599c58d7.msu"

        'KB2984976
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2984976
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/09/windows6.1-kb2984976-x64_49d7d9a3b065d6495efd3c2250fff2f2ea6d0f44.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/09/windows6.1-kb2984976-x86_2ce2cdd8caf08e1bc94f41e1b98f8f7096ae5356.msu"

        'KB2984981

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2984981
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/09/windows6.1-kb2984981-x64_25b8287fe5b5df3bdd8b7ec8435a52be7d3b2ec2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/09/windows6.1-kb2984981-x86_7373be7bd8f3fdf246d5e125892686b5e37fcab4.msu"


        'KB2985461
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2985461
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/09/windows6.1-kb2985461-x64_377946b607f38477479b8e16517f3cf63243d97e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/09/windows6.1-kb2985461-x86_7b3254ce03c0c9128f983c5c4cd0499a5963e2ef.msu"


        'Cumulative Security Update for Internet Explorer
        AnzDirectLinks += 1

        ' This is a four-entry Internet Explorer block. The IE8 and IE11 files sit under a
        ' different month folder than the IE9 and IE10 files, so the folder cannot be assumed to
        ' match across one Nr.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 2987107
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/windows6.1-kb2987107-x64_52c0a21f0ff405bdcd4cb7475d50df0cef013363.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/windows6.1-kb2987107-x86_38ea492c5783347d371d421b3252b3eb211187de.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2987107
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/09/ie9-windows6.1-kb2987107-x64_ebcf7c115dee3087cba3049f06e7bc4357f2f0d2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/09/ie9-windows6.1-kb2987107-x86_3faebbd9903bf73f8dae1ed386d463fcbb7e3e12.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).Nr = 2987107
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/09/ie10-windows6.1-kb2987107-x64_41d9f47ced964bb108542f18826b2b6305b7bf25.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/09/ie10-windows6.1-kb2987107-x86_0901bfd65e9e7f82853d9a7b951c4c8fd73cc961.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 2987107
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/ie11-windows6.1-kb2987107-x64_0ff6f363c93e1af615c450d7f1bf01453a6e5d5a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/10/ie11-windows6.1-kb2987107-x86_6dd48755c7fdd0d0febe6f96e554c666e5acc4e7.msu"

        'KB2987452
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2987452
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix515857/7600/free/477153_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix515857/7600/free/477152_intl_i386_zip.exe"

        'KB2987849
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2987849
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix513286/7600/free/477227_intl_x64_zip.exe"
        ' KB2987849 is the eighth of the ten 64-bit-only entries, slot 670 with 500 on entry.
        Direct_Link(AnzDirectLinks).x86 = ""


        'KB2989007
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2989007
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix509647/7600/free/477332_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix509647/7600/free/477329_intl_i386_zip.exe"

        'KB2989671
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2989671
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix511730/7600/free/477342_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix511730/7600/free/477341_intl_i386_zip.exe"

        'KB2989956
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2989956
        ' This is the ninth of the ten 64-bit-only entries and the only one on the windowsupdate
        ' host. The other nine are hotfix links.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/09/windows6.1-kb2989956-x64_41920cf2a16843ac83615667025219acbcf8310b.msu"
        ' Only a 64-bit link is recorded for this windowsupdate file.
        Direct_Link(AnzDirectLinks).x86 = ""


        'KB2990170
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2990170
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix517618/7600/free/477467_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix517618/7600/free/477463_intl_i386_zip.exe"

        'KB2990184
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2990184
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix498634/7600/free/483151_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix498634/7600/free/483150_intl_i386_zip.exe"

        'KB2990214

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2990214
        ' The crup path also appears here, for an entry with an empty ver. The path segment is not
        ' tied to a revision number.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2015/03/windows6.1-kb2990214-x64_94ec8c6c1522636652b463d4dd3fe8b2b8108f60.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2015/03/windows6.1-kb2990214-x86_cbab97c25a598c160e154b284dfe6a242701f411.msu"

        'KB2990372
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2990372
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix510991/7600/free/477482_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix510991/7600/free/477481_intl_i386_zip.exe"

        'KB2990941
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2990941
        ' Only revision 3 is listed for KB2990941.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix487764/7600/free/477475_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix487764/7600/free/477474_intl_i386_zip.exe"

        'KB2990999
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2990999
        ' These file names start with Windows7- rather than the Windows6.1- used by the other
        ' links on this host. Both files share one folder here, unlike KB2956283 and KB2991509 on
        ' the same host.
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/3/B/F/3BFE7A91-9E89-4508-A3E8-D55E92391E02/Windows7-KB2990999-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/3/B/F/3BFE7A91-9E89-4508-A3E8-D55E92391E02/Windows7-KB2990999-x86.msu"

        'KB2991509   Cumulative Security Update for Internet Explorer
        AnzDirectLinks += 1

        ' Here Nr is assigned before ver. The order of the field assignments within one entry does
        ' not matter, because all of them target the same slot before the next increment.
        Direct_Link(AnzDirectLinks).Nr = 2991509
        Direct_Link(AnzDirectLinks).ver = "IE8"
        ' Each of these four Internet Explorer entries has its 64-bit and 32-bit files in
        ' different folders. No link can be built from another one.
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/F/3/C/F3C7F536-D7CF-4194-B8FB-9257AE9B6B4F/Windows6.1-KB2991509-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/4/1/C/41C0F694-9BC1-46D2-9EF5-D9B8CD4ECD89/Windows6.1-KB2991509-x86.msu"
        AnzDirectLinks += 1

        ' With 500 on entry the four entries of this Nr are slots 680 to 683.
        Direct_Link(AnzDirectLinks).Nr = 2991509
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/5/0/3/503C4419-725D-4FFA-83C9-2DF3576DBD38/IE9-Windows6.1-KB2991509-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/3/F/1/3F1F6F77-B4C2-4909-AE04-A6E574D789D5/IE9-Windows6.1-KB2991509-x86.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).Nr = 2991509
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/A/9/F/A9F142A3-EC70-4C81-AB36-95AD0DA70571/IE10-Windows6.1-KB2991509-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/9/0/C/90CFBBEC-F5A1-465B-AD85-2C195C329E06/IE10-Windows6.1-KB2991509-x86.msu"
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).Nr = 2991509
        ' With this block the method holds 35 entries whose ver starts with IE. They are eight
        ' full IE8 to IE11 blocks and three single IE11 entries, for KB2956283, KB2961851 and
        ' KB2964444.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/3/D/2/3D2C2BB9-A285-4A95-9683-4BE3A77D4197/IE11-Windows6.1-KB2991509-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/C/7/0/C70910EF-7067-4877-B44F-FBE1E10060EE/IE11-Windows6.1-KB2991509-x86.msu"

        'KB2991963
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2991963
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/09/windows6.1-kb2991963-x64_22b59d6febd0ca105cd058b81bbb8b3d83cee151.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/09/windows6.1-kb2991963-x86_5432a41364f2de05edcac6ebefb07cd3dd1b1c80.msu"
        'KB2992611
        AnzDirectLinks += 1

        ' KB2992611 is slot 685 with 500 on entry, just before the two KB2993651 entries.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2992611
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/windows6.1-kb2992611-x64_786356207570e1f5c422795f3c15961af3cb2d0a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/windows6.1-kb2992611-x86_814892fe3b23030fa2c44891fdb5f24574b0aa17.msu"


        'KB2993651
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        ' VersionText is set here although ver is empty. Its third part is 1, not a copy of ver as
        ' in the 2952664 block.
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.2"
        Direct_Link(AnzDirectLinks).Nr = 2993651
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/08/windows6.1-kb2993651-x64_B8CC488D246523274AAAE67030D882639C2A02BE.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/08/windows6.1-kb2993651-x86_A6DAA02CDEFAD71DDF738E6ACC22F79A68804495.msu"
        ' With 500 on entry the two KB2993651 entries are slots 686 and 687.
        AnzDirectLinks += 1

        ' This entry has the same Nr and the same empty ver as the entry above. The fourth part of
        ' VersionText is the only difference.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.3"
        Direct_Link(AnzDirectLinks).Nr = 2993651
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/08/windows6.1-kb2993651-x64_90920bd453d94aeccc958e709474c4d8c8d3b788.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/08/windows6.1-kb2993651-x86_a3d4402e414cd9ee28244c8ffbed52bf8d10f40d.msu"
        'KB2993958

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2993958
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/09/windows6.1-kb2993958-x64_f529544b40fbcf9a9630b8b1b4be41fee1cbe8eb.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/09/windows6.1-kb2993958-x86_6e50a9bf662b2e3876e5dd55adab69165a0125e7.msu"

        'KB2994023

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2994023
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/09/windows6.1-kb2994023-x64_057fda786b10afeca96a9685400bf469ade62cf9.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/09/windows6.1-kb2994023-x86_0f2724fa239c62650c04ced3ed5ed401b5c9d1a5.msu"
        'KB2995054
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2995054
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix517883/7600/free/477929_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix517883/7600/free/477928_intl_i386_zip.exe"
        'KB2995635
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2995635
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix512845/7600/free/478173_intl_x64_zip.exe"
        ' KB2995635 is the tenth and last entry in the method with only a 64-bit link.
        Direct_Link(AnzDirectLinks).x86 = ""
        'KB2996207
        AnzDirectLinks += 1

        ' Only revision 3 is listed, and the revision also appears as v3 in both file names under
        ' the htfx path.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2996207
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/htfx/2014/11/windows6.1-kb2996207-v3-x64_0d366b191cdab97f0846a7a9d31e4cb1c9ef1cc9.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/htfx/2014/11/windows6.1-kb2996207-v3-x86_d1918efdb65e6a03b2455ea7ae252b830b33153e.msu"
        'KB2996534
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2996534
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix509076/7600/free/478046_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix509076/7600/free/478042_intl_i386_zip.exe"
        'KB2996911
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2996911
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix520198/7600/free/478095_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix520198/7600/free/478094_intl_i386_zip.exe"
        'KB2996928
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "2"
        ' Only revision 2 is listed for KB2996928. Its 32-bit file number, 478702, is one above
        ' the 64-bit one, 478701.
        Direct_Link(AnzDirectLinks).Nr = 2996928
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523263/7600/free/478701_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523263/7600/free/478702_intl_i386_zip.exe"
        'KB2997200
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2997200
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix511623/7600/free/478107_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix511623/7600/free/478106_intl_i386_zip.exe"
        'KB2997842
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2997842
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix515138/7600/free/478154_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix515138/7600/free/478153_intl_i386_zip.exe"
        'KB2998097
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2998097
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix521908/7600/free/478393_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix521908/7600/free/478391_intl_i386_zip.exe"
        'KB2998527

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2998527
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/09/windows6.1-kb2998527-x64_42dd91242f781d4b8c79899822841915b33ee131.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/09/windows6.1-kb2998527-x86_8fa764d5f8f8ddb748d65e9f4e793487e862156f.msu"
        'KB2998530
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = "2"
        ' KB2998530 also lists only revision 2.
        Direct_Link(AnzDirectLinks).Nr = 2998530
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523299/7600/free/478605_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523299/7600/free/478604_intl_i386_zip.exe"
        'KB2998965
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2998965
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix509029/7600/free/478202_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix509029/7600/free/478201_intl_i386_zip.exe"
        'KB2998984
        AnzDirectLinks += 1

        ' KB2998984 is slot 702 with 500 on entry, the last entry before the KB2999226 run.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2998984
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix521651/7600/free/478212_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix521651/7600/free/478211_intl_i386_zip.exe"
        'KB2999226
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.3"
        Direct_Link(AnzDirectLinks).Nr = 2999226
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' The flag is set on each of the four linkless entries separately. One that is left out
        ' would keep whatever flag its slot held.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        ' With 500 on entry, four of the method's six flagged slots fall together in 703 to 706,
        ' and this one is 704.
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.4"
        Direct_Link(AnzDirectLinks).Nr = 2999226
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.5"
        Direct_Link(AnzDirectLinks).Nr = 2999226
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.6"
        Direct_Link(AnzDirectLinks).Nr = 2999226
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.7"
        Direct_Link(AnzDirectLinks).Nr = 2999226
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/09/windows6.1-kb2999226-x64_54050a5f8ae7f0c56e553f0090146c17a1d2bf8d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/09/windows6.1-kb2999226-x86_564f02e6419b9858949b0cd5a65e2c8c0944dd88.msu"

        'KB2999802
        AnzDirectLinks += 1

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2999802
        ' This is the last entry the method adds. After it AnzDirectLinks names this slot, and the
        ' next filler must increment before writing to avoid overwriting it.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526424/7600/free/480001_intl_x64_zip.exe"
        ' Across the 208 entries, 200 carry a real 64-bit link: six have empty links with the flag
        ' set, and two hold the literal no download link text. Ten of those 200 have no 32-bit
        ' link, so 190 entries record files for both architectures.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526424/7600/free/479996_intl_i386_zip.exe"




    End Sub


End Module
