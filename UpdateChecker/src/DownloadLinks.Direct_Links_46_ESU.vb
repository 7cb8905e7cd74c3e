' Registers fixed download addresses for several update packages by appending records to the
' shared Direct_Link array, each holding a version tag, a KB number and separate x64 and x86 URLs.
' Each record is claimed by first incrementing the shared counter AnzDirectLinks and then filling
' the slot at that new index, so the counter names the last filled slot and the array must already
' be large enough for the added entries. One record reuses the number of the record before it,
' which ties a companion download to the same update.
Partial Module DownloadLinks

    ''' <summary>
    ''' Appends four records in a fixed order; calling it twice appends duplicates, since nothing
    ''' checks whether a number is already present.
    ''' </summary>
    Public Sub Get_Direct_Links_46_ESU()

        'Nr. 114
        '4601275	KB4601275	Windows6.1-KB4601275-x64-V1.msu
        'http://download.windowsupdate.com/d/msdownload/update/software/uprl/2021/04/windows6.1-kb4601275-x64_00d4557308ead569110ca3455205375984afde76.msu
        '294.6KB
        '4601275	KB4601275	Windows6.1-KB4601275-x86-V1.msu
        'http://download.windowsupdate.com/d/msdownload/update/software/uprl/2021/04/windows6.1-kb4601275-x86_8f127a2ce3fa65c11f3824998e95da4d211f100c.msu
        '153.4KB

        AnzDirectLinks += 1
        ' ver stays empty for the plain package records; only the companion record further down
        ' carries a tag.
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr holds the KB number without its prefix, so KB4601275 is stored as 4601275.
        Direct_Link(AnzDirectLinks).Nr = 4601275
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2021/04/windows6.1-kb4601275-x64_00d4557308ead569110ca3455205375984afde76.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2021/04/windows6.1-kb4601275-x86_8f127a2ce3fa65c11f3824998e95da4d211f100c.msu"

        ' 2021-01 Update for Windows 7 SP1 for x86-based Systems (KB4601347)
        'Nr. 113
        '4601347	KB4601347	windows6.1-kb4601347-x64_12d4c2f351e395f5285b32060899ef4d087db463.msu
        'http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/01/windows6.1-kb4601347-x64_12d4c2f351e395f5285b32060899ef4d087db463.msu
        '42,925 KB
        '4601347	KB4601347	windows6.1-kb4601347-x86_53791324ad02cf747e8b8bce9d76d47a84de222f.msu
        'http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/01/windows6.1-kb4601347-x86_53791324ad02cf747e8b8bce9d76d47a84de222f.msu
        '20,356 KB

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4601347
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/01/windows6.1-kb4601347-x64_12d4c2f351e395f5285b32060899ef4d087db463.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/01/windows6.1-kb4601347-x86_53791324ad02cf747e8b8bce9d76d47a84de222f.msu"

        ' A second record for the same update, told apart by ver "PCI", which points to
        ' executables rather than .msu packages.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Copies Nr from the slot filled just before, giving 4601347 here; this only works while
        ' the KB4601347 block stays directly above, because moving it would attach the companion
        ' to a different update.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe" 'Vista_Win7_x64
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe" 'Vista_Win7_x86

        'Stand-alone package for Windows 7 for x86-based Systems as well as Internet Explorer 11 for Windows 7 for x86-based Systems
        '4601363	KB4601363	windows6.1-kb4601363-x64_f3a593ac8eff0b2a9927f039a2623c964e846857.msu
        'http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/01/windows6.1-kb4601363-x64_f3a593ac8eff0b2a9927f039a2623c964e846857.msu	100,618 KB
        '4601363	KB4601363	windows6.1-kb4601363-x86_c3d01c54b1fd1546eb2cd3916c4d627e88175e78.msu
        'http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/01/windows6.1-kb4601363-x86_c3d01c54b1fd1546eb2cd3916c4d627e88175e78.msu	65,224 KB
        AnzDirectLinks += 1
        ' Last record added; on return AnzDirectLinks is four higher than on entry.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4601363
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/01/windows6.1-kb4601363-x64_f3a593ac8eff0b2a9927f039a2623c964e846857.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/01/windows6.1-kb4601363-x86_c3d01c54b1fd1546eb2cd3916c4d627e88175e78.msu"

    End Sub

End Module
