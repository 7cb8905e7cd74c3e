' Fills the shared Direct_Link array with a fixed catalogue of direct download records, using
' AnzDirectLinks both as the running count and as the index of the last filled slot. Each block
' raises the counter first and then writes that slot, so new records land at consecutive indices
' after whatever earlier routines already stored. Callers must run this after AnzDirectLinks has
' been initialised and with Direct_Link sized to hold every added record, because nothing here
' grows the array or checks its bounds. Nr values ascend through the list, and a few numbers recur
' as separate records.
Partial Module DownloadLinks
    ''' <summary>
    ''' Appends exactly 32 records, one per block. If AnzDirectLinks is 100 on entry, the records
    ''' occupy slots 101 to 132 and the counter ends at 132, ready for the next routine to continue
    ''' at 133.
    ''' </summary>
    Sub Get_Direct_Links_20_23()

        ' The increment comes before any field write, so the slot at the old count is never
        ' touched. If the counter starts at 0, slot 0 stays untouched.
        AnzDirectLinks += 1
        ' An empty ver means no revision qualifier. Records that share an Nr are told apart only
        ' by this string, as with 2263829 further down, which has one record with "2" and one with
        ' "3".
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2023591
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix349369/7600/free/427162_intl_x64_zip.exe"
        ' Both architecture links for a record live in one slot. The hotfix server URLs here
        ' follow the pattern of folder, fix number and a numbered zip.exe package per
        ' architecture, and each string is stored verbatim.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix349369/7600/free/427161_intl_i386_zip.exe"

        ' cab is assigned only in this first block. Every other block leaves cab unassigned, so
        ' those slots keep whatever value the array element already held, since this code writes
        ' only the fields it names.
        Direct_Link(AnzDirectLinks).cab = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2029058
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix391123/7600/free/443001_intl_x64_zip.exe"
        ' An empty x86 string marks a record with a 64-bit link only. Seven blocks in this routine
        ' do this, while every other block fills x86 with a URL or with the placeholder text
        ' further down.
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2065362
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix354840/7600/free/426633_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix354840/7600/free/426639_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2121690
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix335231/7600/free/426544_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        ' ver is a String, so revisions are stored as text such as "4" rather than as numbers. The
        ' one value that is neither empty nor a bare digit is "IE8 v2", further down.
        Direct_Link(AnzDirectLinks).ver = "4"
        Direct_Link(AnzDirectLinks).Nr = 2159360
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/WindowsServer%202008%20R2/sp1/Fix321872/7600/free/414902_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/WindowsServer%202008%20R2/sp1/Fix321872/7600/free/414969_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2189014
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix407368/7600/free/451621_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix407368/7600/free/451615_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2205122
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363211/7600/free/429901_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363211/7600/free/429888_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2231728
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix405364/7600/free/449740_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix405364/7600/free/449738_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2254637
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix347470/7600/free/425391_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix347470/7600/free/425382_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2260913
        ' This record and the two 2280390 records use a different folder layout on the same host
        ' from the Windows 7 entries. Each path is kept exactly as written, so any change to a
        ' link must be made in this string.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv945555/50727.5654/free/429081_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv945555/50727.5654/free/429080_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' This is the first of two 2263829 records. Both have an empty x86 link, and they differ
        ' in ver and in URL.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2263829
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369127/7600/free/429987_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2263829
        ' This second 2263829 record (ver "3") points at a Windows Update .msu file instead of a
        ' hotfix server package.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/07/windows6.1-kb2263829-v3-x64_d995e97c31495e7b3b7aa46bc363dc4567a85238.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2276594
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix354908/7600/free/427003_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix354908/7600/free/426999_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2277122
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388733/7600/free/440675_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388733/7600/free/440670_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2277904
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix320962/7600/free/426967_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix320962/7600/free/426944_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2280390
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.NET%20Framework%202.0%20-%20Win7,%20Windows%20Server%202008%20R2%20(CBS)/sp2/DevDiv926868/50727.5025/free/419680_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.NET%20Framework%202.0%20-%20Win7,%20Windows%20Server%202008%20R2%20(CBS)/sp2/DevDiv926868/50727.5025/free/419679_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' This second 2280390 record follows the ver "2" one directly, so both stay in the array
        ' in that order, with adjacent indices.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2280390
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv968857/50727.5728/free/447064_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv968857/50727.5728/free/447063_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2301288
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix348598/7600/free/425401_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix348598/7600/free/425397_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2310253
        ' Nr is assigned before ver here, unlike the other blocks. The order does not matter,
        ' because both lines write separate fields of the same slot.
        Direct_Link(AnzDirectLinks).ver = "IE8 v2"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367429/7600/free/428064_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367429/7600/free/428059_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2319435
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix349258/7600/free/426997_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix349258/7600/free/426991_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2328240
        ' The single .msi URL is written once and then reused for x86 on the next line.
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/C/1/0/C1076A96-E59D-4884-8114-FC7A5AAF8AEB/MicrosoftFixit50531.msi"
        ' This reads x64 back from the slot that was just written, so both architectures get the
        ' same URL. It must stay after the x64 assignment, or x86 would copy whatever the slot
        ' held before.
        Direct_Link(AnzDirectLinks).x86 = Direct_Link(AnzDirectLinks).x64

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2360829
        ' This record and the next one both carry Nr 2360829 with an empty ver, so these two
        ' fields do not tell them apart. The routine keeps both, with this one first.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/6/2/1/6214608E-1A46-43DA-BEF4-B1A575F7CD26/Utilities%20and%20SDK%20for%20Subsystem%20for%20UNIX-based%20Applications_AMD64.exe"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/6/2/1/6214608E-1A46-43DA-BEF4-B1A575F7CD26/Utilities%20and%20SDK%20for%20Subsystem%20for%20UNIX-based%20Applications_X86.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2360829
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2010/10/windows6.1-kb2385596-x64_35cc55f08d4ef8163e4f9eea775b7fc29d671c9e.msu"
        ' Unlike the record above, this second 2360829 record supplies only a 64-bit link.
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2385838
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/WindowsServer%202008%20R2/sp1/Fix334023/7600/free/419177_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/WindowsServer%202008%20R2/sp1/Fix334023/7600/free/419176_intl_i386_zip.exe"
        ' There is no blank line before this block, but it is still a separate record. The
        ' increment opens a new slot, giving 2385838 a second record with ver "2".
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2385838
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix389777/7600/free/442869_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix389777/7600/free/442870_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2386667
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2010/11/windows6.1-kb2386667-x64_99e8e717c23045d22c5490a2727c5594620e0554.msu"
        Direct_Link(AnzDirectLinks).x86 = ""


        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2390772
        ' Instead of an empty string, both links hold the literal text "no download link". A test
        ' that looks only for an empty x64 or x86 value would therefore treat this record as
        ' having links.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"
        ' This is the only block here that assigns only_on_BRITENIX_server. Like cab, the other
        ' slots keep whatever value they already held for this field.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True
        ' allways_use_this_link is likewise set to True only in this block and is left unassigned
        ' in all the others.
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2391591
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix346738/7600/free/427325_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix346738/7600/free/427324_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' ver "2" here is the record's only revision, since 2394535 appears just once in this
        ' routine.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2394535
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix355621/7600/free/425408_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix355621/7600/free/425403_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2394849
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix356642/7600/free/426827_intl_x64_zip.exe"
        ' Another record with a 64-bit link only. Its x86 is the empty string rather than the
        ' placeholder text used for 2390772.
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2394911
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix334041/7600/free/426754_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix334041/7600/free/426753_intl_i386_zip.exe"

        ' This is the last block, so after it AnzDirectLinks points at this 2397190 record.
        ' Anything appended later goes into the next slot, following the same increment-then-fill
        ' pattern.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2397190
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix341541/7600/free/426911_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix341541/7600/free/426908_intl_i386_zip.exe"

    End Sub


End Module
