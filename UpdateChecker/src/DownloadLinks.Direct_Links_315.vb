Partial Module DownloadLinks

    ''' <summary>
    ''' Appends this range of updates to Direct_Link. AnzDirectLinks is used as both the running
    ''' count and the index of the last filled slot. Nothing here resizes Direct_Link, so the array
    ''' must already have room for every entry this method adds. Fields an entry does not set, such
    ''' as VersionText, cab and only_on_BRITENIX_server, keep whatever that slot already held.
    ''' </summary>
    Public Sub Get_Direct_Links_315()
        ' Increment first, then fill. Each entry lands one slot past the previous count, and if
        ' AnzDirectLinks starts at 0, slot 0 is never written by this method. Moving the increment
        ' after the field writes would make each entry overwrite the previous one.
        AnzDirectLinks += 1
        ' Every entry in this method writes ver, Nr, x64 and x86, using an empty string where
        ' there is no value. Those four fields therefore never carry over from whatever the slot
        ' held before. A new entry should write all four the same way, even when only one of them
        ' matters to it.
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr equals the digits after "kb" in both file names of this entry, and the same holds for
        ' every entry in this method that has links. When editing, change the Nr and the links
        ' together, or the entry's number and its files no longer agree.
        Direct_Link(AnzDirectLinks).Nr = 3150220
        ' x64 and x86 hold the 64-bit and 32-bit package links for one update. Either may be an
        ' empty string where no link is given.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/04/windows6.1-kb3150220-x64_4b29121b751476ed6b81ab570e2f607278d45824.msu"
        ' The two file names differ in more than the architecture tag, because the segment after
        ' the underscore is different for x64 and x86. One link therefore cannot be produced from
        ' the other by swapping "x64" for "x86".
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/04/windows6.1-kb3150220-x86_f3529b8f2f21ea56c6e997ff654d59e4f65d2d6e.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.3"
        Direct_Link(AnzDirectLinks).Nr = 3150513
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3150513-x64_EFD760CFB20E0BBAA8B28BB51D87DAE84DD02C3B.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3150513-x86_D1A018958E97ADDA7D50ED27C86B378A9693D5C4.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Each revision of 3150513 gets its own slot rather than replacing the one before. Adding
        ' a later revision means appending another entry with the next VersionText and its own
        ' pair of links.
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.4"
        Direct_Link(AnzDirectLinks).Nr = 3150513
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3150513-x64_6A3D846764AA71361865E98BAB9EDAF0A9976879.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3150513-x86_3B3E0DDF1464AB486D9305669C27DBAD88BD0CA3.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.5"
        Direct_Link(AnzDirectLinks).Nr = 3150513
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3150513-x64_e342c7c23665b6e4f6482bbb77eba63e0e4e4be5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3150513-x86_ea4055e316b81a43d8770a08ce6e8b32f0d9ba26.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.6"
        Direct_Link(AnzDirectLinks).Nr = 3150513
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3150513-x64_6cbb71abc859a82acd6842b5765ab43f981c08e5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3150513-x86_5f61401f039dd9792899ef0e1ddc3e2f51563b49.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3153171
        ' Both links of 3153171 sit under the /c/ segment of the host path, while the neighbouring
        ' entries use /d/. That segment varies from file to file and belongs to each address.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/04/windows6.1-kb3153171-x64_56b98edd7f72542d7b5e0a6d6307268de9c97617.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/04/windows6.1-kb3153171-x86_4eeb2f63c5443fd7e84290e994af64143f7b6c89.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3153199
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/04/windows6.1-kb3153199-x64_4331d503c2bda3e2f75139f60feac9f4f331b85c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/04/windows6.1-kb3153199-x86_e5f88d65bda82ba0ae794ea796ca160cfbf44790.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3153731
        ' These files sit in an uprl folder, where most entries use secu or updt. Nr and ver give
        ' no hint which folder a link uses, so the folder can only come from the link itself.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2016/04/windows6.1-kb3153731-x64_cb2bea6ff4a334c4e748ef9636efc1cd01180433.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2016/04/windows6.1-kb3153731-x86_5923bff1d8940eb349da66a89867cbb7ce6f6f54.msu"

        AnzDirectLinks += 1
        ' Some entries set Nr before ver. The order of field writes within one entry does not
        ' matter, because all of them target the same slot once the increment has run.
        Direct_Link(AnzDirectLinks).Nr = 3154070
        ' Nr 3154070 appears twice, once with ver IE10 and once with ver IE11. The ver value is
        ' the only field that picks between them.
        Direct_Link(AnzDirectLinks).ver = "IE10"
        ' Unlike the IE11 entry for the same Nr, this link uses https, a different host and a
        ' folder path. Its file name starts with IE10- and ends in -custom, so the link for one
        ' ver cannot be built from the link for the other.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/4/2/C/42CDDC25-73E1-46DB-9C46-479550E2488A/IE10-Windows6.1-KB3154070-x64-custom.msu"
        ' An empty x86 means this entry offers only a 64-bit package.
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 3154070
        ' File names of the IE11 entries in this method begin with ie11-. The IE8 entries and
        ' those with an empty ver begin with windows6.1- instead.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/04/ie11-windows6.1-kb3154070-x64_546a71daa50810f8e93341684b5c1554f3a11fe5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/04/ie11-windows6.1-kb3154070-x86_50b62f097f66d4b043d4fab69c33e35c425d4b69.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3154518
        ' Both links share one folder on this host and differ only in the -x64 or -x86 ending.
        ' Here, unlike the links that carry a hash segment, the x86 name follows from the x64
        ' name.
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/6/8/0/680EE424-358C-4FDF-A0DE-B45DEE07B711/Windows6.1-KB3154518-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/6/8/0/680EE424-358C-4FDF-A0DE-B45DEE07B711/Windows6.1-KB3154518-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3155178
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/04/windows6.1-kb3155178-x64_5db0e41e4bb12253f5c9f9bc5c1431b1b6073bf8.msu"
        ' In this entry x64 is under /c/ and x86 is under /d/. The two links of one entry do not
        ' always share a host segment.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/04/windows6.1-kb3155178-x86_9a1f15d917191a010d323e7e9dc7e6b211524ed6.msu"

        AnzDirectLinks += 1
        ' Every IE8 entry in this method sets only x64 and leaves x86 empty.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 3155413
        ' This IE8 file name has no ie8- prefix. The ver field, not the link text, is what marks
        ' this entry as the IE8 variant.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/05/windows6.1-kb3155413-x64_62e2ac38494c7b30840f55b03e383207b41af20c.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3156013
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/04/windows6.1-kb3156013-x64_ff3e23fe222b35468c5d6a39ad131a62a7f856f3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/04/windows6.1-kb3156013-x86_55f91dbc66d57401f18af3ea0d1c1876d0c9541e.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3156016
        ' The entries 3156013, 3156016, 3156017 and 3156019 follow one another with rising Nr. The
        ' explicit entries in this method are listed in non-decreasing Nr order, although nothing
        ' here sorts the table or checks that order.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/04/windows6.1-kb3156016-x64_97fa9ecb5f3a03a0739c6baeea3d9371c1474a6a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/04/windows6.1-kb3156016-x86_ea2cf88a256d4138109847ddc5cec66f3f660efa.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3156017
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/04/windows6.1-kb3156017-x64_9174b9489ad6393886d08859aecdaedb1b4f4f7d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/04/windows6.1-kb3156017-x86_957e7615bd3a39bdc66d5765f2be9429ec3f0083.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3156019
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/04/windows6.1-kb3156019-x64_0b5a11f41322e7a835887b5fe5715bc4d1334333.msu"
        ' This entry reverses the split seen for 3155178: x64 is under /d/ and x86 is under /c/.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/04/windows6.1-kb3156019-x86_842ffb1d49c4540558396cae3b599d1bef9dd485.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3156417
        ' These links use the updt folder, while the entries just before use secu. Each link has
        ' to be taken whole, folder included.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3156417-x64_152fc1ba98b111d2124ab766a0b15ce3ef8fc42b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3156417-x86_1ca2ad15c00eb72ee4552c4dc3d2b21ad12f54b8.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Both links are empty. The flag set below marks the file as obtainable only from the
        ' program's own server.
        Direct_Link(AnzDirectLinks).Nr = 3156424
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' No cab value is written for 3156424. The later server-only entries 3158626 and 3158627
        ' set both cab and the server-only flag.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        ' This is the second IE8 entry. Like 3155413, it has only an x64 link, and its Nr is used
        ' by no other entry in this method.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 3158363
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/05/windows6.1-kb3158363-x64_a8a80ffe233421c7f6d032ce78d18127ea902524.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3158626
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True
        ' Here cab is set together with the server-only flag. Entries 3158626 and 3158627 are both
        ' built this way.
        Direct_Link(AnzDirectLinks).cab = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3158627
        ' With both links empty and cab True, 3158626 and 3158627 match the pattern of the 48 loop
        ' entries further down. Those also set cab and the server-only flag and carry no public
        ' link, apart from two marker strings.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True
        Direct_Link(AnzDirectLinks).cab = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3159398
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/05/windows6.1-kb3159398-x64_dc2b2c11af4b38b0b632bd7f6d683d57a93b711c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/05/windows6.1-kb3159398-x86_c4fa9c67178bef5dbcbd72cde2fe94f5126337e5.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        ' 3160005 has only an IE11 entry. Unlike 3154070, no IE10 or IE8 slot shares this Nr.
        Direct_Link(AnzDirectLinks).Nr = 3160005
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/05/ie11-windows6.1-kb3160005-x64_bbf479a874758fd4e921c3f07dc16bb9674831d3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/05/ie11-windows6.1-kb3160005-x86_37cbe187f0887e2d6eab9d84b576931d2b38f1c3.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3160352
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/05/windows6.1-kb3160352-x64_a1c3224988596a2a75ea83384ba46798cabe3990.msu"
        ' This entry has an empty ver and still only a 64-bit link.
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' The two 3161102 slots hold the same Nr, one with ver "" and one with ver "2". The pair
        ' of Nr and ver is still unique for this number, even though Nr alone is not.
        Direct_Link(AnzDirectLinks).Nr = 3161102
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/07/windows6.1-kb3161102-x64_3ade1fbc413cae1afc0d3f1e1d10379ef4b44aad.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/07/windows6.1-kb3161102-x86_68e520bf57bf2f0e82af9b8577b7e0b056717ab4.msu"

        AnzDirectLinks += 1
        ' ver "2" marks the second revision of 3161102, and its file names contain "-v2-". The
        ' unversioned entry above is kept as well, so the table holds both revisions under one Nr.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 3161102
        ' The v2 links differ from the first revision in more than the added -v2- tag. The folder
        ' and the segment after the underscore change too, so these links cannot be made by
        ' editing the older ones.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/08/windows6.1-kb3161102-v2-x64_5608a28abe55f59aed12ec690eb8033efecfcc4e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/08/windows6.1-kb3161102-v2-x86_1b9aa58ac134de3edb13e197e4e512f5c192db95.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3161561
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/05/windows6.1-kb3161561-x64_021dd7b8ebb496279f371862659a380b640beb91.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/05/windows6.1-kb3161561-x86_2d7746df3ae6b4ba0de91b86349b94138c157859.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3161608
        ' The hash part of these file names is upper case. Copy each link exactly as listed, since
        ' the value is used as written.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/06/windows6.1-kb3161608-x64_A3CC8777D3E322AA981A650068B9BE749C852BA4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/06/windows6.1-kb3161608-x86_928ECF46AEFCF41B4A8B159F3552B1D2201605F0.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3161664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/05/windows6.1-kb3161664-x64_abccde2a5b3db03dbece4e248d882b6be78aaf77.msu"
        ' Here x64 is under /d/ and x86 is under /c/. The host segment has to be copied per link,
        ' not per entry.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/05/windows6.1-kb3161664-x86_b0b7f784ad22c76c631f200eba78c44211f7820b.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3161949
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/05/windows6.1-kb3161949-x64_e2372fb5746e9474cec6ef1710f8d58ec5c6c000.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/05/windows6.1-kb3161949-x86_0055d0d1e103d374e042f31ebdd26931853b882b.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3161958
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/05/windows6.1-kb3161958-x64_eb3a21d1d8175679bb60ed8a1df47320f9df0c59.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/05/windows6.1-kb3161958-x86_68c2ffd3c03fa0450040c1dc6bcf3cff38f76fe1.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3162835
        ' 3162835 is another uprl entry, with both links under /c/. Folder and segment together
        ' differ from the secu entries on either side.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2016/06/windows6.1-kb3162835-x64_1e0420671b66c6f2525a5c00232d1df8713390c2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2016/06/windows6.1-kb3162835-x86_7c56926cf68e5d24799851727c9e20f636053d9b.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3163245
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/06/windows6.1-kb3163245-x64_94d598d808c4ca8e1b265e282024b91abd131c2f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/06/windows6.1-kb3163245-x86_e56a8d9b2e733636ece15bfd2071514fc13063b1.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 3164033 and 3164035 are neighbouring numbers with separate entries. Each has its own
        ' pair of links, and no file is shared between them.
        Direct_Link(AnzDirectLinks).Nr = 3164033
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/05/windows6.1-kb3164033-x64_88ef597e01e7698390e5b805514f32b2e447012f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/05/windows6.1-kb3164033-x86_ac583a1db08cf407fd0985c38fb3db18b2acad25.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3164035
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/05/windows6.1-kb3164035-x64_7e8598109d90f7f3f5fcfde75aab988f9814d708.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/05/windows6.1-kb3164035-x86_e077e38a269d028dc1a03141713a1dd17c245cb8.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3167679
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/07/windows6.1-kb3167679-x64_95c9a8900eec192f3b4656fd57a9b3c8c27a9fb1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/07/windows6.1-kb3167679-x86_302d02fa98eee549ac00e51c8203eb3c0fb601e9.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3168658
        ' These are https links on the same kind of folder-path host as 3154518. Both
        ' architectures share one folder, and the names differ only in the -x64 or -x86 ending.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/A/E/E/AEECF727-EF51-4C75-A162-D8C60F9A65EB/Windows6.1-KB3168658-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/A/E/E/AEECF727-EF51-4C75-A162-D8C60F9A65EB/Windows6.1-KB3168658-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3168965
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/06/windows6.1-kb3168965-x64_936c2cdb1a9d11deb25a2b28d98cd300eff933fb.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/06/windows6.1-kb3168965-x86_a083cd38f90820350a2bfff0c1a609a841515d02.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 3169658
        ' This is the third IE8 entry, again with an x64 link and an empty x86. All three IE8
        ' entries in this method follow that shape.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/06/windows6.1-kb3169658-x64_f7222bbf70112d6cf3319c8dc43ee9a198ea69d3.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 3170106
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/06/ie11-windows6.1-kb3170106-x64_8f4710d11f1ea87fca8ce7c5ff9d2b43d1a8465a.msu"
        ' In this IE11 entry the x64 hash segment is lower case and the x86 one is upper case.
        ' Case can differ even between the two links of a single entry.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/06/ie11-windows6.1-kb3170106-x86_554155D9C4354DEA381F12B5BFC363BE500FE93B.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3170455
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/06/windows6.1-kb3170455-x64_99dc1d99451e7f2d23d088b78a424c14300a5d5b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/06/windows6.1-kb3170455-x86_34e8e3608186935f5d527d03488295409ff39008.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3170735
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/07/windows6.1-kb3170735-x64_f3acca0567bdc906ba7ef05d3d75550bb34db0cd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/07/windows6.1-kb3170735-x86_644678aa18e829011eab68ad2529e717b8dcfead.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.2"
        Direct_Link(AnzDirectLinks).Nr = 3172605
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/07/windows6.1-kb3172605-x64_26F4CC7831A0D76393445B7B0A1A3ED5CD5B4047.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/07/windows6.1-kb3172605-x86_4A9464688E111C4C1F63F94B543495F15CE6558D.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' This entry has the same Nr and ver as the one above, and only VersionText and the links
        ' differ. Picking one of the two needs VersionText as well.
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.4"
        Direct_Link(AnzDirectLinks).Nr = 3172605
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/09/windows6.1-kb3172605-x64_2bb9bc55f347eee34b1454b50c436eb6fd9301fc.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/09/windows6.1-kb3172605-x86_ae03ccbd299e434ea2239f1ad86f164e5f4deeda.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3173040
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/06/windows6.1-kb3173040-x64_4a0d97ef5b2a7cad0b82b1b0af26435c6f7bab93.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/06/windows6.1-kb3173040-x86_5b2771eba63deb183404a6c13c8e7ee52447cdc4.msu"

        AnzDirectLinks += 1
        ' Second revision of 3173040, kept alongside the unversioned entry above with the same Nr.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 3173040
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/07/windows6.1-kb3173040-v2-x64_b0283d98c2ccb70dcee6abce08689f3623e61565.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/07/windows6.1-kb3173040-v2-x86_276811a15b1fa104b9b5377ce1461614daea269d.msu"

        AnzDirectLinks += 1
        ' For 3175024 this method adds only the ver "2" entry, with no unversioned entry for the
        ' same Nr.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 3175024
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/09/windows6.1-kb3175024-v2-x64_74277e2b1ef0f5b365309463a2146dc4633766d8.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/09/windows6.1-kb3175024-v2-x86_abdb9f00370a6a70e647de83a4430c9b30e99d1d.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 3175443
        ' This IE11 entry for 3175443 has links for both architectures, as every IE11 entry in
        ' this method does. Only the IE10 and IE8 entries leave x86 empty.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/08/ie11-windows6.1-kb3175443-x64_5b4a1e1493307e95a22eb05fc52a2228ebca1b7e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/08/ie11-windows6.1-kb3175443-x86_0724162fcb846ff1de33f78b6b3392b20ba3ae2d.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3177186
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/08/windows6.1-kb3177186-x64_90e086893df2af9fbe85831705c3fd4dc5141390.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/08/windows6.1-kb3177186-x86_960de3a99af2325bc43eeba8437049672c77b69c.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3177467
        ' crup is a fourth folder name, next to secu, updt and uprl. It holds both links of the
        ' first 3177467 revision.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2016/08/windows6.1-kb3177467-x64_42467e48b4cfeb44112d819f50b0557d4f9bbb2f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2016/08/windows6.1-kb3177467-x86_7fa40e58f6a8e56eb78b09502e5c8c6c1acf0158.msu"

        AnzDirectLinks += 1
        ' Second revision of 3177467, kept next to the first one with the same Nr.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 3177467
        ' The v2 links keep the crup folder of the first revision but sit in a different
        ' subfolder. Their hash segments differ as well.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2018/09/windows6.1-kb3177467-v2-x64_b9df2405e7e034e3ffda160fff99a36ab96ba187.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2018/09/windows6.1-kb3177467-v2-x86_abd69a188878d93212486213990c8caab4d6ae57.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3177723
        ' 3177723 uses uprl with both links under /c/. The next entry, 3177725, keeps /c/ but
        ' moves to secu, so neighbouring numbers do not share a folder.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2016/07/windows6.1-kb3177723-x64_dd598d6ae548527908f6824fc14854b77393eb9f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2016/07/windows6.1-kb3177723-x86_9bd7b9166f6da8c7d61ad90a67bda56e8b149c18.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3177725
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/07/windows6.1-kb3177725-x64_75ac8f73407faf6de6b4a89fbbfe81e804b5ba51.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/07/windows6.1-kb3177725-x86_a481f107d897b7ec87bc24ed2b651c4fab19c6ef.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3178034
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/08/windows6.1-kb3178034-x64_3b1fbfd4b03deca407de34bfa622742f5e83ca71.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/08/windows6.1-kb3178034-x86_4a3e0b0ca89b2c7c573d26c81beb2f7b88f691e7.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3179573
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/07/windows6.1-kb3179573-x64_0ec541490b3f7b02e41f26cb2c444cbd9e13df4d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/07/windows6.1-kb3179573-x86_e972000ff6074d1b0530d1912d5f3c7d1b057c4a.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3181988
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/08/windows6.1-kb3181988-x64_e6021f1254cf96f45d10d100e07079780cb24686.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/08/windows6.1-kb3181988-x86_e9540354b146d4c2760ac384510a7804f7e99175.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3182203
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2016/08/windows6.1-kb3182203-x64_50999812b4f1b06310a655458ad474276e148e1a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2016/08/windows6.1-kb3182203-x86_34004c3069e8d38d4f1dadd3f8cda32645138c9c.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3184122
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/08/windows6.1-kb3184122-x64_900d8481499f63aca354ca127584cc231188c15e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/08/windows6.1-kb3184122-x86_b089e5636a040c884e659d466eeacd66668b5cdf.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 3184143 is an updt entry with both links under /d/. It sits between two secu entries,
        ' 3184122 and 3184471.
        Direct_Link(AnzDirectLinks).Nr = 3184143
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/09/windows6.1-kb3184143-x64_6db4ed132eacefab0f780ef5ce4611ffe4f577a4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/09/windows6.1-kb3184143-x86_a941721202ca75fed32e625a2fb577ba1e34418c.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3184471
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/08/windows6.1-kb3184471-x64_1477068b153ad1e5e75f8278d13dbbc2cb8ca330.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/08/windows6.1-kb3184471-x86_ae47624231cdcfb996bae7ad1c8931be010f5b49.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3185278
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/09/windows6.1-kb3185278-x64_8134ec9d31dc04f4f47f832016a0a3f4b17e610b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/09/windows6.1-kb3185278-x86_fc7486c27ed70826dccefeb2196fc8bb19fc8df5.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3185319
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/09/ie11-windows6.1-kb3185319-x64_fc0fd52e6ce28c212c2ce5b3dd13cf5fbcb95ca5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/09/ie11-windows6.1-kb3185319-x86_cd4081249bd098b0244fef6e9dfb8ee5674f1fcd.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3185330
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/10/windows6.1-kb3185330-x64_8738d0ef3718b8b05659454cff898e8c4f0433d7.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/10/windows6.1-kb3185330-x86_6322ad8e65ec12be291edeafae79453e51d13a10.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3185911
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/08/windows6.1-kb3185911-x64_0622382f0525ffd278d83779c249be2b03edb67a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/08/windows6.1-kb3185911-x86_109e932e002387591546d3aa1e5283f3d82a25b2.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3187022
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/08/windows6.1-kb3187022-x64_33e7f4abd22ccec69c13d2e06e01a9d49e95022c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/08/windows6.1-kb3187022-x86_128081ef99bbf69e09574d0295459e9863ecf29d.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3188730
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/09/windows6.1-kb3188730-x64_f96bbab6cd32fd4845e32f1bed9a8e3776e851b2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/09/windows6.1-kb3188730-x86_7125ecf696d3d06bd250064b63c7d216a8e3758a.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 3188740 is the last explicit entry before the loop. If S is AnzDirectLinks on entry to
        ' the method, this entry lands in slot S + 68, so the loop's first entry goes to S + 69.
        Direct_Link(AnzDirectLinks).Nr = 3188740
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/09/windows6.1-kb3188740-x64_edf58c81207fba51ee8bf576092da161ea7bf7e6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/09/windows6.1-kb3188740-x86_4e2d6efac43778e3dd488a73c8ef67c2d157032f.msu"

        ' Each pass adds two entries that share one Nr, so the loop adds 48 entries in all. Every
        ' one is a cab package flagged as kept only on the program's server. Except for the two
        ' marker strings set below, no entry gets a link.
        For k = 1 To 24
            'cab
            AnzDirectLinks += 1
            ' ver is set to an empty string on every loop entry, so these entries carry no browser
            ' or revision variant.
            Direct_Link(AnzDirectLinks).ver = ""
            ' VersionText is what separates this entry from the one added later in the same pass.
            ' Both have the same Nr and an empty ver, so a lookup that compares only Nr and ver
            ' finds two matches.
            Direct_Link(AnzDirectLinks).VersionText = "6.1.7600.16385"
            ' Nr runs from 3189682001 to 3189682024 here, above Integer.MaxValue (2147483647). The
            ' Nr field needs a type wider than Integer, or these assignments overflow.
            Direct_Link(AnzDirectLinks).Nr = 3189682000 + k

            ' Only k = 8 gets a non-empty x86 value. Code that checks for an empty link sees text
            ' in this slot, even though it holds no URL.
            If k = 8 Then
                ' For k = 8 the first entry gets this marker in x86 and an empty x64. For k = 24
                ' it is the other way round, and no pass puts the marker in both fields.
                Direct_Link(AnzDirectLinks).x86 = "no download link"
            Else
                ' The explicit empty string keeps any text the slot held earlier from surviving.
                ' This branch runs on the 23 passes other than k = 8.
                Direct_Link(AnzDirectLinks).x86 = ""
            End If

            ' Only k = 24 gets the marker in x64. The second entry of that pass, with VersionText
            ' 6.1.7601.17514, keeps both links empty.
            If k = 24 Then
                ' k = 24 is the last pass, so this marker lands in slot S + 115, the
                ' second-to-last slot the loop fills.
                Direct_Link(AnzDirectLinks).x64 = "no download link"
            Else
                ' As with x86, writing an empty string on the 23 passes other than k = 24 clears
                ' whatever the slot held before.
                Direct_Link(AnzDirectLinks).x64 = ""
            End If

            ' cab and the server-only flag are set on every loop entry, so none of them depends on
            ' a link.
            Direct_Link(AnzDirectLinks).cab = True
            Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True


            ' The second entry of the pass is built the same way and has no marker strings for any
            ' k.
            AnzDirectLinks += 1
            ' For pass k, the two entries land in slots S + 68 + 2k - 1 and S + 68 + 2k, where S
            ' is AnzDirectLinks on entry to the method. For example, k = 1 fills S + 69 and S +
            ' 70, and k = 24 fills S + 115 and S + 116.
            Direct_Link(AnzDirectLinks).ver = ""
            ' This value, 6.1.7601.17514, against 6.1.7600.16385 in the first entry is the only
            ' difference within each pair. The k = 8 and k = 24 markers are the one exception.
            Direct_Link(AnzDirectLinks).VersionText = "6.1.7601.17514"
            ' This uses the same expression as the first entry, so both slots of a pass get the
            ' same Nr. For k = 5 that is 3189682005 twice.
            Direct_Link(AnzDirectLinks).Nr = 3189682000 + k

            Direct_Link(AnzDirectLinks).x86 = ""

            Direct_Link(AnzDirectLinks).x64 = ""

            ' Same flags as the first entry of the pass, so both builds for one k behave alike
            ' except for VersionText.
            Direct_Link(AnzDirectLinks).cab = True
            Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True
        Next k

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' After the loop, Nr returns to seven digits. Read as numbers, the loop's values from
        ' 3189682001 up are larger than 3191566, so the table is not in numeric Nr order across
        ' the loop. Their leading digits 3189682 do fall between 3188740 and 3191566.
        Direct_Link(AnzDirectLinks).Nr = 3191566
        ' These links point to .zip archives, not .msu packages, and x86 uses a different file
        ' name pattern from x64.
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/6/F/5/6F5FF66C-6775-42B0-86C4-47D41F2DA187/Win7AndW2K8R2-KB3191566-x64.zip"
        Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/6/F/5/6F5FF66C-6775-42B0-86C4-47D41F2DA187/Win7-KB3191566-x86.zip"
        ' Both public links and the server-only flag are set here. The other server-only entries
        ' in this method leave their links empty, except for the two loop markers.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 3192321 uses the uprl folder for both links, with both under /d/.
        Direct_Link(AnzDirectLinks).Nr = 3192321
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2016/09/windows6.1-kb3192321-x64_4877c5a885185282545169ebf679870cff99a50d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2016/09/windows6.1-kb3192321-x86_f99c1f8fde544758cf7ff2a912e8078abd098c0c.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3192391
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/10/windows6.1-kb3192391-x64_8acd94d8d268a6507c2852b0d9917f4ae1349b6c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/10/windows6.1-kb3192391-x86_a9d1e3f0dea012e3a331930bc1cd975005827cb6.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3192403
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/10/windows6.1-kb3192403-x64_8bc01c4497c289e6108b7547a793d2460df2718c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/10/windows6.1-kb3192403-x86_f5286cb9fe452427dde4f4a235106e117275447d.msu"


        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3192665
        ' This IE11 entry's files sit under updt, while the IE11 entries before it used secu. The
        ' folder does not follow from ver.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/09/ie11-windows6.1-kb3192665-x64_20512efccd52105c32fb33100434c32a7a846de3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/09/ie11-windows6.1-kb3192665-x86_1172f3d755a98486732cfc00a1e93d7cef13ce5e.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3195789
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/11/windows6.1-kb3195789-x64_bb667191ac0618e68c5b66b6ddf8fe1a8095ab6f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/11/windows6.1-kb3195789-x86_a348c40140e0666b2f53aa3ba9c01d084a733569.msu"

        AnzDirectLinks += 1
        ' 3197867, 3197868 and 3197869 are three consecutive numbers with one entry each. Their
        ' links mix secu and updt, and 3197868 splits x64 under /d/ and x86 under /c/.
        Direct_Link(AnzDirectLinks).Nr = 3197867
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/11/windows6.1-kb3197867-x64_6f8f45a5706eeee8ac05aa16fa91c984a9edb929.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/11/windows6.1-kb3197867-x86_2313232edda5cca08115455d91120ab3790896ba.msu"


        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3197868
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/11/windows6.1-kb3197868-x64_b07be176e165c11b9ccbcf03d014b2aef9a514b6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/11/windows6.1-kb3197868-x86_654e073e00c76a3a7dd01dee8fc2e4fb9a75c931.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3197869
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/11/windows6.1-kb3197869-x64_2ed61c7693b41a71c247b6dc651cc6889b594d18.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/11/windows6.1-kb3197869-x86_179db4ad840757eeaba21c1838938e5d61217c73.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3198591
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/10/windows6.1-kb3198591-x64_d5f6f29bb7e54f1b69864801128de725ee52dae8.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/10/windows6.1-kb3198591-x86_ba2028e057c24c625b0dc3131fa3359de3c715cb.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3199375
        Direct_Link(AnzDirectLinks).ver = "IE11"
        ' Like 3192665, this IE11 entry uses updt with both links under the same segment, here
        ' /d/.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/10/ie11-windows6.1-kb3199375-x64_f8c71deb3e3adc172b81704ac81ac926af79081f.msu"
        ' This is the last entry. In all, the method adds 127 entries: 68 before the loop, 48 in
        ' it and 11 after it. AnzDirectLinks therefore ends 127 above its start value, and
        ' Direct_Link needs an upper bound of at least that value. Calling the method again
        ' appends all 127 once more, since nothing here resets the counter or checks for an
        ' existing Nr.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/10/ie11-windows6.1-kb3199375-x86_7a8c9a581f58f10f6819f16b5c8366b657c11367.msu"

    End Sub
End Module
