' Appends update entries to a shared download-link table that is declared elsewhere in this
' partial module. The table is the Direct_Link array, and the AnzDirectLinks counter marks its
' last used slot. Each block raises the counter first and then fills Nr, ver, x64 and x86 at that
' new index. Entries therefore stack after whatever earlier calls stored, and the table must
' already have room for them. Nothing checks for duplicate numbers, so calling a sub twice appends
' its entries again.
Partial Module DownloadLinks
    Sub Get_Direct_Links_320()
        ' Incrementing before writing makes the counter point at the entry being filled. For
        ' example, if AnzDirectLinks is 5 on entry, this record goes to slot 6, and the nine
        ' records in this sub leave the counter at 14.
        AnzDirectLinks += 1 : Direct_Link(AnzDirectLinks).Nr = 3200006 : Direct_Link(AnzDirectLinks).ver = ""
        ' The x64 and x86 fields hold separate package URLs for the same Nr, so each record covers
        ' both architectures.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/10/windows6.1-kb3200006-x64_e461d58f48d14fa2e562e48468650cfa87b8b09f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/10/windows6.1-kb3200006-x86_6e9c5555386e298b67233e62230fd9c399f85069.msu"

        AnzDirectLinks += 1 : Direct_Link(AnzDirectLinks).Nr = 3203884 : Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2016/11/windows6.1-kb3203884-x64_31f4e689886a099fef1cbd88523d7e7b24cd0ae5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2016/11/windows6.1-kb3203884-x86_37aa5f31d3f3d970790600dd56552d5fd32b3bbc.msu"

        ' The order of the ver and Nr assignments differs from the blocks above but has no effect,
        ' because each field is set on its own within the same slot.
        AnzDirectLinks += 1 : Direct_Link(AnzDirectLinks).ver = "" : Direct_Link(AnzDirectLinks).Nr = 3205394
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/12/windows6.1-kb3205394-x64_71d0c657d24bc852f074996c32987fb936c07774.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/12/windows6.1-kb3205394-x86_e477192f301b1fbafc98deb94af80c6e94231e54.msu"

        AnzDirectLinks += 1 : Direct_Link(AnzDirectLinks).ver = "" : Direct_Link(AnzDirectLinks).Nr = 3207752
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/12/windows6.1-kb3207752-x64_ae76c47886acadcbe337b7b565f63f0991afc7be.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/12/windows6.1-kb3207752-x86_61cbdbe807575fe8b088f80082cb14a9b71162ae.msu"

        AnzDirectLinks += 1 : Direct_Link(AnzDirectLinks).ver = "" : Direct_Link(AnzDirectLinks).Nr = 3210131
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2016/12/windows6.1-kb3210131-x64_b61f7c48461c725b8b6fc642d482fc496747c160.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2016/12/windows6.1-kb3210131-x86_18b483b0a534bc1ab4dd7994460439a10d340587.msu"

        ' This is the only record in this sub whose ver is not empty text; it carries "IE11"
        ' alongside its Nr.
        AnzDirectLinks += 1 : Direct_Link(AnzDirectLinks).ver = "IE11" : Direct_Link(AnzDirectLinks).Nr = 3210694
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/01/ie11-windows6.1-kb3210694-x64_d8fba65e835bf0311245bd485f1491dfedb91c8c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/01/ie11-windows6.1-kb3210694-x86_011084fe1cded3493c5d31a491204f6e413f3ab2.msu"

        AnzDirectLinks += 1 : Direct_Link(AnzDirectLinks).ver = "" : Direct_Link(AnzDirectLinks).Nr = 3212642
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/01/windows6.1-kb3212642-x64_f3633176091129fc428d899c93545bdc7821e689.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/01/windows6.1-kb3212642-x86_d5906af5f1f0dc07a5239311b169619ce255ab12.msu"

        AnzDirectLinks += 1 : Direct_Link(AnzDirectLinks).ver = "" : Direct_Link(AnzDirectLinks).Nr = 3212646
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/01/windows6.1-kb3212646-x64_a94cf69326099fb121cdd7daf9dfc558f740afb8.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/01/windows6.1-kb3212646-x86_1852348a302cd587278400e936e2daf0321dc05d.msu"


        ' This is the last record here, so after it AnzDirectLinks equals its starting value plus
        ' nine, and later writers continue from that slot.
        AnzDirectLinks += 1 : Direct_Link(AnzDirectLinks).ver = "" : Direct_Link(AnzDirectLinks).Nr = 3217125
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/03/windows6.1-kb3217125-x64_a83b25223cc43a2193e801f6910ffba63cc10ed4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/03/windows6.1-kb3217125-x86_f3e324402e389bf28b46af09672cf7faa6772237.msu"
	End Sub 'Get_Direct_Links_320

	Sub Get_Direct_Links_325()
	End Sub

End Module
