Partial Module DownloadLinks
    ''' <summary>
    ''' Appends 226 download entries to the shared Direct_Link table. Each block first advances
    ''' AnzDirectLinks and then fills the slot the counter now names. Every block writes ver, Nr,
    ''' x64 and x86, while cab and only_on_BRITENIX_server are written only in the blocks that set
    ''' them to True: 6 blocks for cab and 13 for the other flag. With the counter at N on entry,
    ''' slots N+1 through N+226 are filled and the counter ends at N+226. Nothing here resets the
    ''' counter or enlarges the table, so the table needs room up to N+226 beforehand, and a second
    ''' call appends all 226 entries again.
    ''' </summary>
    Public Sub Get_Direct_Links_285()
        ' The increment runs before any field is set, so each block writes to the new counter
        ' value. Slot N, which the counter named on entry, is left untouched. Example: a counter
        ' of 0 on entry makes this block write slot 1, and a counter of 40 makes it write slot 41.
        ' If the increment were moved below the assignments, this block would write into slot N,
        ' the one already counted before this Sub ran.
        AnzDirectLinks += 1
        ' ver is assigned in every block, even when it is empty, so any text left in a reused slot
        ' is replaced rather than kept. The same String field holds the empty string here, digit
        ' strings such as "2", "3" or "4" in other blocks, and tags beginning with "IE" in others.
        ' Code reading ver therefore cannot treat it as a number in general.
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr values run in non-decreasing order through this Sub, from 2850851 in this block to
        ' 2899749 in the last one. Blocks that share an Nr sit next to each other. A new block
        ' placed at the matching position keeps both properties.
        Direct_Link(AnzDirectLinks).Nr = 2850851
        ' Both link fields are assigned in every block, including blocks that have no link for one
        ' architecture, so no earlier text in the slot survives. The strings are stored verbatim.
        ' Nothing in this Sub builds, checks or derives one link from the other, so each must be
        ' edited exactly as it should be used.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/06/windows6.1-kb2850851-x64_e1f6b4897bccacaf4ee61113766f09c26253f4fa.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/06/windows6.1-kb2850851-x86_731f2872a0f4f1d9651b1074bb9eb0fccd8e3996.msu"

        ' This second block writes slot N+2. From here on the pattern repeats: one increment, the
        ' four field assignments, then any flag assignments. Adding a block anywhere needs no
        ' other change to the counter logic, only enough room in the table for one more slot.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2851144
        ' In links of this _zip.exe form, the x64 and x86 strings share the whole path up to the
        ' final file-name segment, which differs in its number and in its x64 or i386 suffix.
        ' Editing only one link of such a pair leaves the two pointing into different folders.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix451780/7600/free/464232_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix451780/7600/free/464233_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' This non-empty ver is stored as text, not as a number. No other block in this Sub uses
        ' Nr 2851149, so a non-empty ver does not by itself mean that a sibling entry with an
        ' empty ver exists here.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2851149
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465315/7600/free/463934_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465315/7600/free/463933_intl_i386_zip.exe"

        ' This block lands in slot N+4. If the counter was 100 on entry, it becomes 104 here,
        ' which gives the position of Nr 2851323 in the table.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2851323
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix462057/7600/free/463792_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix462057/7600/free/463789_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2851868
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463274/7600/free/463826_intl_x64_zip.exe"
        ' x86 is given the empty string while x64 carries a link. The explicit assignment replaces
        ' whatever x86 text the slot held before. Several later blocks have the same shape: a link
        ' for x64 and an empty string for x86.
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is the first of two blocks for Nr 2852386. It has an empty ver and the next block
        ' has ver "2". Because Nr repeats, the pair of Nr and ver is what tells the two slots
        ' apart. A scan that compares Nr alone reaches this slot, N+6, before the sibling in N+7.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2852386
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2013/10/windows6.1-kb2852386-x64_3f924a0866401d6796413ad46ada8bb862e6c2c9.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2013/10/windows6.1-kb2852386-x86_f94486e3eb81ec987c923c76553611ea356de6ce.msu"

        ' The ver "2" entry for 2852386 lands in slot N+7, directly after its sibling with the
        ' empty ver. Keeping siblings adjacent, with ver ascending, matches how every shared Nr in
        ' this Sub is laid out.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2852386
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/05/windows6.1-kb2852386-v2-x64_5755ff2ce5ccaa980350d3a56fc489ce8838a1c5.msu"
        ' Here x86 holds the literal text "no download link" instead of a link or the empty
        ' string. Both of those non-link forms occur in this table and are different strings, so
        ' an equality test against one of them does not match the other.
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        ' Slot N+8. Both links in this block are .msu packages with a long hex segment in the file
        ' name. Such names are copied exactly, and even a change of letter case makes a different
        ' string.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2853587
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2853587-x64_28dddf4d362937e90eb4a8cefe493f4955c9689e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2853587-x86_fc754357bd74aaee2885aae98a0831c5425d7bbd.msu"

        ' Slot N+9. With a counter of 0 on entry the value reaches 9 here, and ten blocks are
        ' complete once the next block has run.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2853777
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463840/7600/free/464493_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463840/7600/free/464492_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2853952
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/08/windows6.1-kb2853952-x64_619538e685f0bc6bcde779a1a0b80ed5611f27e7.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/08/windows6.1-kb2853952-x86_8d00592d0e44d06497f81ebe501a9ef4993df0e6.msu"

        ' This block combines a non-empty ver with an x86 left empty. The fields vary
        ' independently across blocks, so no field can be inferred from another.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2854082
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473970/7600/free/468522_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' Slot N+12, the last slot filled before the first flagged block. Up to this point only
        ' ver, Nr, x64 and x86 have been written to any slot in this Sub.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2855028
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463202/7600/free/465941_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463202/7600/free/465939_intl_i386_zip.exe"

        ' Block 13, writing slot N+13, is the first to set only_on_BRITENIX_server. It stores the
        ' literal "no download link" text in both link fields. Its ver "2" has no sibling with the
        ' same Nr in this Sub.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2855269
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"
        ' The flag is assigned only in blocks that set it to True. Blocks that omit the assignment
        ' leave the slot's existing value in place, so for them the value comes from what the slot
        ' held before this Sub ran, not from anything written here.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2855844
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2855844-x64_a7382cb8571ac9b14401ae0e5be68091b14a1ae5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2855844-x86_ec0f8219150ebdddc1451f274c373c2b6e98c63a.msu"

        ' Slot N+15. This block is x64-only, like the one at N+5. Between them sit both the
        ' literal-text form and the flagged form, so the several shapes a block can take are
        ' interleaved rather than grouped.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2855919
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix448713/7600/free/464286_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2856310
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix454914/7600/free/464279_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix454914/7600/free/464278_intl_i386_zip.exe"

        ' Slot N+17. Both links here use a different host and path shape from the neighbouring
        ' blocks, with a mixed-case file name. They are stored as written, because nothing in this
        ' Sub normalises case or host.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2856676
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/0/0/9/0094043E-328E-48A6-B5FF-6D71BF7BB790/Windows6.1-KB2856676-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/0/0/9/0094043E-328E-48A6-B5FF-6D71BF7BB790/Windows6.1-KB2856676-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2856905
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463406/7600/free/464327_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463406/7600/free/464325_intl_i386_zip.exe"

        ' Slot N+19. If the counter was 200 on entry, this block writes slot 219 and leaves the
        ' counter at 219.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2857650
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/11/windows6.1-kb2857650-x64_83ff2b5ef551e039133437a12b2893eba3ba79b5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/11/windows6.1-kb2857650-x86_89364d061ba54833a8af181e5739a25029b00a38.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2857782
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix452000/7600/free/464575_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix452000/7600/free/464530_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2858684
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449740/7600/free/464461_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449740/7600/free/464460_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2859349
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix453548/7600/free/464526_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix453548/7600/free/464525_intl_i386_zip.exe"

        ' Slot N+23. This .msu pair shares everything except the architecture part and the hex
        ' segment of the file name, so neither link can be produced by editing the other's suffix.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2859537
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2859537-x64_33a54f1bcd39f88edaf2cad227480f361ea33c15.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2859537-x86_3941c159c9781f30315eee9857fff2c14615f29e.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2859756
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix469927/7600/free/465840_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' In this block Nr is assigned before ver, the reverse of the usual order. The order does
        ' not matter: all four assignments target the same slot, fixed by the increment just
        ' above, and none of them reads another field. This is slot N+25.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2859903
        ' ver here is a tag beginning with "IE" rather than a revision digit. No other block in
        ' this Sub uses Nr 2859903, so a tag does not imply a set of sibling entries for the same
        ' Nr.
        Direct_Link(AnzDirectLinks).ver = "IE10"
        ' The x64 and x86 links of a pair do not always share the same path prefix: here one sits
        ' under a different single-letter segment from the other. Each link has to be kept as its
        ' own string rather than derived from its partner.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2013/06/ie10-windows6.1-kb2859903-x64_0E3A347881F797C3C0792BF14FC3488CAA99D20E.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2013/06/ie10-windows6.1-kb2859903-x86_EDEF436D2EE7B71663607DF7FA13E2647E9B0D6A.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2860142
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463032/7600/free/465427_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' Slot N+27. This entry has ver "2" and both architecture links in the same folder, but no
        ' sibling with the same Nr, like the block for 2851149.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2860842
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465186/7600/free/465671_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465186/7600/free/465670_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2861090
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465105/7600/free/465019_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' Slot N+29. A counter of 0 on entry becomes 29 here, and every later slot number is this
        ' block's number plus the count of blocks in between.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2861191
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2861191-x64_3416fa119836baf1828bb7be6f3d96ee5c13a247.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2861191-x86_14b571f97989a5eeea1282a7727ce5a4a640a61a.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2861375
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix467749/7600/free/465433_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix467749/7600/free/465432_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2861698
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2861698-x64_ffad7f02ee876e2735c248d57720118b60d4b163.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2861698-x86_a72b2ff407544a6b87006f70fbc17667c15c66a2.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2861819
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463173/7600/free/465935_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463173/7600/free/465937_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2861855
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2861855-x64_17c7aa8e4d9e458e214102fc3c337d052451a854.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2861855-x86_f0fa64718dc76525be306b89e466207f2656044e.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2862019
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470226/7600/free/465383_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470226/7600/free/465382_intl_i386_zip.exe"

        ' This block sets ver "2" for Nr 2862067 in slot N+35. Its links follow a different path
        ' layout from the other hotfix blocks.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2862067
        ' These links contain a non-ASCII dash character written directly between percent-encoded
        ' parts. Re-saving the file must keep that character byte-for-byte, or the stored string
        ' changes without any visible edit.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1011670/50727.7038/free/466935_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1011670/50727.7038/free/466934_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2862152
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/10/windows6.1-kb2862152-x64_72bbaf8697440a998df17db09a69b24d96c4fe07.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/10/windows6.1-kb2862152-x86_eac008f3d7e22b10e646d969656c48c25fadc6b4.msu"

        ' This is the first of two blocks for Nr 2862304, in slot N+37. It has ver "3", empty
        ' links and the flag. The ver "4" sibling follows in N+38, which shows that the lowest ver
        ' for a shared Nr need not be the empty string.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2862304
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' Empty links combined with a True flag recur in several later blocks, some of which also
        ' set cab. Each such block writes the flag into its own slot only.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' The ver "4" entry for 2862304 carries both links and does not set the flag, so its flag
        ' keeps whatever value slot N+38 held. Its flagged sibling sits one slot lower.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "4"
        Direct_Link(AnzDirectLinks).Nr = 2862304
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501168/7600/free/474242_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501168/7600/free/474240_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2862330
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2862330-x64_C070D670DD30F7FFACE1F552C5E888B9BFC0CC6D.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2862330-x86_CDA4AB254C42FDB9C40C5AF6D85B4661196E0D84.msu"

        ' This block and the previous one share Nr 2862330, with an empty ver in N+39 and "2" in
        ' N+40. Their links are separate files, and the ver "2" links carry their own suffix in
        ' the file name.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2862330
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/12/windows6.1-kb2862330-v2-x64_c1a8b768d8c22640d0a80966d124f441eb625934.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/12/windows6.1-kb2862330-v2-x86_a6f3c9b5811bd869cf6834acb96c4a0232588c9b.msu"

        ' Slot N+41. Nr 2862331 is a separate key from 2862330 above, and no block here shares it.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2862331
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2862330-x64_aad2ca343d569c35d577dcc64a5daacaed5883ae.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2862330-x86_8397f6ef9885abcb74560fcd66ae9eee1dcb478e.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2862335
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2862335-x64_aa6d0d8b2cf846283878212589bb0614f5c461e0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2862335-x86_59cbb729f52724546460eaaac2a88729952c8ea5.msu"

        ' Slot N+43, ver "2" with no sibling. Entries with a non-empty ver and no sibling are
        ' common in this Sub, so ver cannot be used to count how many blocks share an Nr.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2862565
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix462941/7600/free/465951_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix462941/7600/free/465893_intl_i386_zip.exe"

        ' This block and the next three share Nr 2862772 and differ only in ver: "IE8", "IE9",
        ' "IE10" and "IE11", in slots N+44 to N+47. Telling them apart requires comparing ver.
        ' Removing any block shifts every later slot number down by one.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 2862772
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2862772-x64_7E2E91B3CF5C077E3629FD145F68412C3CC05323.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2862772-x86_7FF525FA86859AD01F5F80960DAFB1E93E5CA28C.msu"

        ' An ordinal string comparison puts "IE10" before "IE9", because the character "1" sorts
        ' before "9". The listed order IE8, IE9, IE10, IE11 therefore does not match a plain
        ' string sort of ver.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2862772
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/ie9-windows6.1-kb2862772-x64_11FFBAE53EC1DD8FD86CAE533A3C02E53267590C.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/ie9-windows6.1-kb2862772-x86_7D97ED0BE67EFA8DE3F9F0EFDE2A5623D9C6D90F.msu"

        ' The "IE10" entry for 2862772 is in slot N+46. Its links carry a prefix in the file name
        ' that the "IE8" entry's links lack, so each tag has its own distinct pair of files.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).Nr = 2862772
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/ie10-windows6.1-kb2862772-x64_89A5FD2EE4FE63E6E9ED539D7D2254823924DE1E.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/ie10-windows6.1-kb2862772-x86_3889277C6597710D1FE0F3460CE842A202427E39.msu"

        ' The "IE11" entry closes the group for 2862772 in slot N+47. The next block moves to a
        ' new Nr, which keeps the group contiguous.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 2862772
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/ie11-windows6.1-kb2862772-x64_B5CB25F67088849B8CE5D883E0CE3E6F7A277802.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/ie11-windows6.1-kb2862772-x86_F8167639CBD469381F594B54033F3B5A0123D09B.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2862966
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2862966-x64_56ac19f231e20ad80f8e3baaaa2613347688284f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2862966-x86_bb83da86e00fb9d7d027a7b1d9d5d5498ba51bf5.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2862973
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2862973-x64_5d276c1167c59328ef7ee6ba40399f1b8529bb71.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2862973-x86_c3240a0943b0026f9ad62bc1c1aaaac05c111b4a.msu"

        ' Block 50, writing slot N+50. With a counter of 0 on entry, exactly fifty slots have been
        ' filled once this block finishes.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2863058
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2013/08/windows6.1-kb2863058-x64_9c609560cc5ad6255cd01f3174646bd2f5f800f4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2013/08/windows6.1-kb2863058-x86_0ad6656a34b8265e6ef54b45ee8e836fc817c2dc.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2863240
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2863240-x64_c2d609200828db6c5caf5d476503bbc764aad675.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2863240-x86_52e615b159dd28425f3ba87a266585cc62ff1e2b.msu"

        ' Slot N+52. This returns to the _zip.exe layout, where the x64 and x86 links share one
        ' folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2863374
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix467719/7600/free/464954_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix467719/7600/free/464953_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2863706
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix468843/7600/free/465430_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix468843/7600/free/465429_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2864058
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2864058-x64_9738edf7d740a8d3bedb69d235da0127a7a227fe.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2864058-x86_b7a34b1b4ddd5734e65d318c585527b3e13af0e5.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2864202
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2864202-x64_92617ad813adf4795cd694d828558271086f4f70.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2864202-x86_9e556e48e72ae30ec89c5f1c713acde26da2556a.msu"

        ' Slot N+56, another x64-only block whose x86 is the empty string.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2864432
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix467130/7600/free/465199_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2864585
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465718/7600/free/465058_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465718/7600/free/465057_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2865346
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470200/7600/free/465272_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470200/7600/free/465270_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2866086
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix450592/7600/free/465561_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix450592/7600/free/465560_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2866519
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix462371/7600/free/465697_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix462371/7600/free/465696_intl_i386_zip.exe"

        ' Slot N+61. With the counter at 500 on entry, this block writes slot 561.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2866693
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420181/7600/free/465455_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420181/7600/free/465454_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2866695
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix464951/7600/free/464597_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix464951/7600/free/464596_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2866772
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix462501/7600/free/465672_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix462501/7600/free/465669_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2867625
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix467553/7600/free/465565_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix467553/7600/free/465564_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2868038
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2868038-x64_f61f005ef0fc4bb84dc16b2e5ab60e44d065889c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2868038-x86_0457a8b39e4acecc53baac5fdbff492b59afe7a0.msu"

        ' Slot N+66. Like most blocks, this one writes only the four common fields, so its cab and
        ' only_on_BRITENIX_server values are whatever slot N+66 already held.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2868116
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2013/08/windows6.1-kb2868116-x64_13e1bc4820fe0607d7cecc940b44eead8ae6260c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2013/08/windows6.1-kb2868116-x86_36d2126c934347bb2d06a3cf2aa578d23ebaee86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2868238
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix467493/7600/free/465633_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix467493/7600/free/465632_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2868623
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2868623-x64_a8b40ffaebbcdebb4f308e4a80c23fba8039e81b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2868623-x86_9a35b397e5b6791225e57ebefb216b8050fddef2.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2868626
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/10/windows6.1-kb2868626-x64_5d6e2961bdef3ad87bac7bbc857c2a7c609a3b2e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/10/windows6.1-kb2868626-x86_581e25c6e4b57e0aeb296e9a2eb4b3945153af39.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2868725
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/10/windows6.1-kb2868725-x64_6c10c969a025dd415f935183e2ec47e6fee3891a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/10/windows6.1-kb2868725-x86_887c7da56a9998ce4d6e56fab8e365a18910f61d.msu"

        ' This is the first of two blocks for Nr 2868765, in slot N+71, with an empty ver, both
        ' links empty and the flag set. The sibling in N+72 has ver "2", an x64 link and no flag
        ' assignment.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2868765
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' The ver "2" entry for 2868765 stores an x64 link and an empty x86. Together with its
        ' flagged sibling, it shows that link presence and the flag differ between entries of the
        ' same Nr.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2868765
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463092/7600/free/465653_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' Slot N+73. Here x86 is empty next to an x64 .msu link rather than a _zip.exe one, so
        ' this shape occurs with both link layouts.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2868846
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2868846-x64_4b8adad816c60809f37b212b52090b08844b23e2.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2869302
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470743/7600/free/465650_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470743/7600/free/465647_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2869606
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix484057/7600/free/470896_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix484057/7600/free/470894_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2869799
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470231/7600/free/465924_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470231/7600/free/465928_intl_i386_zip.exe"

        ' Slot N+77. A ver "2" entry combined with an x64-only link is the same mix as the block
        ' for 2854082 earlier.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2870015
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471477/7600/free/465991_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2870102
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471461/7600/free/465843_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471461/7600/free/465841_intl_i386_zip.exe"

        ' Slot N+79 has ver "3", and the block after it also has ver "3" under a different Nr. ver
        ' values are set per entry, not per group.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2870165
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix451420/7600/free/465746_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix451420/7600/free/465744_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2870256
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix478375/7600/free/468867_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix478375/7600/free/468868_intl_i386_zip.exe"

        ' Slot N+81. If the counter was 0 on entry, the value after this block is 81.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2870437
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix464872/7600/free/465889_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix464872/7600/free/465884_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2870467
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix467314/7600/free/465919_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This block and the next three share Nr 2870699, with ver "IE8" to "IE11" in slots N+83
        ' to N+86, laid out the same way as the group for 2862772.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 2870699
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2870699-x64_199CEBC81E56EB3F840DF898D844015CDF9AB210.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2870699-x86_16E84F2514C70154D0CC10A06D54D53F6BCC804A.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2870699
        ' In the "IE9" entry, the x64 and x86 links sit in different folder segments, unlike the
        ' _zip.exe pairs that share a folder. The two strings here have little in common beyond
        ' the host.
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/9/6/4/96425BA4-5DA5-42E8-8DED-563B69EF0885/IE9-Windows6.1-KB2870699-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/2/5/F/25FFBC67-0580-4C0F-A94A-1AFADD8E5ADA/IE9-Windows6.1-KB2870699-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).Nr = 2870699
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/ie10-windows6.1-kb2870699-x64_95BFD32863FE013961015A28541E0B6DA9CFD25C.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/ie10-windows6.1-kb2870699-x86_9D153D0B97EB154C1924FD33F78B13F7F86F7FDC.msu"

        ' The "IE11" entry closes the 2870699 group in slot N+86.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 2870699
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/ie11-windows6.1-kb2870699-x64_01497B2E7FACF34363E7EFA4207CC9F10AB369E4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/ie11-windows6.1-kb2870699-x86_F8FBF69D5788BC642ADE02F564563C30ADCBEF76.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2870705
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470375/7600/free/467871_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470375/7600/free/467868_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2871085
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465760/7600/free/466357_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465760/7600/free/466355_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2871131
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470446/7600/free/466307_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470446/7600/free/466308_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2871163
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix469067/7600/free/465944_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix469067/7600/free/465942_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2871565
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix462814/7600/free/465975_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix462814/7600/free/465974_intl_i386_zip.exe"

        ' Nr is again assigned before ver in slot N+92. As in the earlier block with this order,
        ' only the slot index chosen by the increment matters.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2871676
        Direct_Link(AnzDirectLinks).ver = "IE10"
        ' These links use a path layout of their own, different from the other hotfix blocks. They
        ' are stored verbatim, like all the others.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2010%20for%20Windows%207%20SP1%20or%20Server%202008%20R2%20SP1/latest/2871676/1.000/free/466969_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2010%20for%20Windows%207%20SP1%20or%20Server%202008%20R2%20SP1/latest/2871676/1.000/free/466970_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2871803
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix466988/7600/free/466137_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' Slot N+94. This entry has ver "2" and a link file name that carries its own revision
        ' suffix, with no sibling for the same Nr.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2871997
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/04/windows6.1-kb2871997-v2-x64_92e5e108b94d145a1d8a1627e2e9b830a4fa2fc5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/04/windows6.1-kb2871997-v2-x86_ac7d3e152836915afbf4a4ec4a40a50f32823e6f.msu"

        ' Slot N+95 is the first block to set cab. It also has both links empty and the flag set.
        ' This block, the next one and one later block are the only places where cab and
        ' only_on_BRITENIX_server are both set to True.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2872035
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' cab is assigned True here and in five other blocks and is not written anywhere else in
        ' this Sub. Elsewhere the slot keeps its earlier value.
        Direct_Link(AnzDirectLinks).cab = True
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' Slot N+96. The fields match the block above, but Nr 2872047 is a separate key, so the
        ' two entries are independent.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2872047
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).cab = True
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2872339
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2872339-x64_0fbe2493d51e12844fdaf58cd4308b9365c8cf21.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2872339-x86_2aa1137122fe870cfcb87d0dfd7aa781cca6de1b.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2872543
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix467610/7600/free/466676_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix467610/7600/free/466646_intl_i386_zip.exe"

        ' Slot N+99, flagged with empty links but no cab. The flag and cab are independent of each
        ' other.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2872862
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' Slot N+100. With a counter of 0 on entry, this block writes slot 100.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2873013
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470906/7600/free/466287_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470906/7600/free/466286_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2873531
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix469672/7600/free/466416_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2873617
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix429757/7600/free/467170_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2874401
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471262/7600/free/466220_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471262/7600/free/466219_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2874984
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470800/7600/free/466351_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470800/7600/free/466352_intl_i386_zip.exe"

        ' Slot N+105. This is another x64-only _zip.exe block. A maintainer adding an x86 link
        ' later would replace the empty string and leave the rest of the block unchanged.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2875350
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix472999/7600/free/466641_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2875501
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471410/7600/free/466564_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471410/7600/free/466562_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2875656
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix448709/7600/free/466415_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix448709/7600/free/466414_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2875783
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/10/windows6.1-kb2875783-x64_d900dc56a5d9c2c361d7e046784f8a9384f24102.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2876213
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470475/7600/free/466473_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470475/7600/free/466472_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2876284
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2876284-x64_b0ab664b626364053546ba33544cb9f9451243f0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2876284-x86_34db7433580b3ad45590700742869fee05c43d0d.msu"

        ' Slot N+111. Both links are .msu packages again, so the link layout changes from block to
        ' block even within a narrow range of Nr.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2876315
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2876315-x64_8b8e0a31e4f77d39cc38116404b7adce195304a5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2876315-x86_7d13cff37c66acd1e21e3550bd2df6a85419ca2c.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2876331
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/10/windows6.1-kb2876331-x64_66c31144f127b3f1f068ced796e7d6e6dcc8efe5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/10/windows6.1-kb2876331-x86_504635bf000e39181b60c433d132fad72b46e1ad.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2876391
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470350/7600/free/467594_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470350/7600/free/467590_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2876644
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471439/7600/free/466495_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471439/7600/free/466492_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2876748
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix469569/7600/free/466493_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix469569/7600/free/466491_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2876900
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465058/7600/free/466648_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465058/7600/free/466644_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2877115
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449191/7600/free/467530_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449191/7600/free/467525_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2877211
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474732/7600/free/470247_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474732/7600/free/470246_intl_i386_zip.exe"

        ' Slot N+119. The x64 and x86 file-name numbers in this block differ by one, but, as in
        ' every pair, they are literal text, not values computed from each other.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2877237
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix521857/7600/free/480659_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix521857/7600/free/480658_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2877816
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix424235/7600/free/470257_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix424235/7600/free/470249_intl_i386_zip.exe"

        ' Slot N+121. This and the next block both have ver "2" under different Nr values, each
        ' without an empty-ver sibling.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2877985
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470627/7600/free/466574_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470627/7600/free/466573_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2877999
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix472307/7600/free/466569_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix472307/7600/free/466568_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2878035
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474349/7600/free/467872_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474349/7600/free/467870_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2878068
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474351/7600/free/468954_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474351/7600/free/468953_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2878084
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix472884/7600/free/467236_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix472884/7600/free/467235_intl_i386_zip.exe"

        ' This is the first of two blocks for Nr 2878378, in slot N+126, with an empty ver, empty
        ' links and the flag. The ver "2" sibling in N+127 carries both links.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2878378
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' The ver "2" entry for 2878378 has .msu links with their own revision suffix and leaves
        ' the flag unassigned.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2878378
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2013/12/windows6.1-kb2878378-v2-x64_eb7f7ae83a8d77ba88b228e058fc9c152c211e7a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2013/12/windows6.1-kb2878378-v2-x86_06e4de0fece85661cdd00f7fe176401511985ac4.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2878391
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471256/7600/free/466649_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471256/7600/free/466645_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2878424
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix472988/7600/free/467239_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix472988/7600/free/467234_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2878436
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix469730/7600/free/466715_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix469730/7600/free/466712_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2878563
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471715/7600/free/467892_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471715/7600/free/467891_intl_i386_zip.exe"

        ' This block and the next three share Nr 2879017, with "IE8" to "IE11" in slots N+132 to
        ' N+135. This is the third such group of four in this Sub.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 2879017
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2879017-x64_b253f4fd62d576ed8705e4d34080ee4efcbbb1fd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2879017-x86_7072b849088529b0c9a20b5aa668f8b0fd443884.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2879017
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/ie9-windows6.1-kb2879017-x64_1b1723f5d24910c389168505429dbb84057214df.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/ie9-windows6.1-kb2879017-x86_e5c785abf3f37a87ec7774bf7d95461520d0d5a9.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).Nr = 2879017
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/ie10-windows6.1-kb2879017-x64_8efd37926c8b7bb0fcabcaf36d6eb26f9ff9c572.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/ie10-windows6.1-kb2879017-x86_76e326e5884d21030cca13dceaaf3d4f1180223f.msu"

        ' The "IE11" entry for 2879017 uses a different path prefix and folder from its three
        ' siblings. Siblings in a group are therefore not required to share link layouts.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 2879017
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/10/ie11-windows6.1-kb2879017-x64_D6D0E06A2B2ABD1F937C231119CA6701D12B6034.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/10/ie11-windows6.1-kb2879017-x86_677EA86D4F620B335F9EAC7D0F98CAF8FC754F62.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2880024
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473590/7600/free/467169_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473590/7600/free/467168_intl_i386_zip.exe"

        ' Slot N+137. ver is "IE9" with no other entry for Nr 2881425, so a tag can stand alone
        ' just as a revision digit can.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2881425
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%209%20for%20Windows%207%20or%20Server%202008%20R2/latest/2881425/1.000/free/467086_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%209%20for%20Windows%207%20or%20Server%202008%20R2/latest/2881425/1.000/free/467087_intl_i386_zip.exe"

        ' This is the first of two flagged blocks for Nr 2882659, in slot N+138, with ver "2" and
        ' empty links. The sibling in N+139 has ver "4" and stores the literal "no download link"
        ' text. The two non-link forms therefore appear within one Nr.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2882659
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' The ver "4" entry for 2882659 also sets the flag. No ver "3" entry exists for this Nr
        ' here, so ver values for a shared Nr can skip.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "4"
        Direct_Link(AnzDirectLinks).Nr = 2882659
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2882780
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465010/7600/free/467483_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465010/7600/free/467481_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2882822
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2013/10/windows6.1-kb2882822-x64_ec92821f6ee62ac9d2f74e847f87be0bf9cfcb31.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2013/10/windows6.1-kb2882822-x86_7fab5b9ca9b5c2395b505d1234ee889941bfb151.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2883150
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2883150-x64_25d10ff5effb6e6da4165b0f0b6dabba56dabe8d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2883150-x86_c43640c369c2ccab37cd1fdc16e6e94257ae9cd9.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2883457
        ' This link uses https while the neighbouring blocks use http. The scheme is part of the
        ' stored string and is not changed by this Sub.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/0/0/3/00357CBF-F244-472E-9AC8-52A7D76BA677/Windows6.1-KB2883457-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/6/D/0/6D01FAB6-A151-4340-B75C-F79ED587F7E0/Windows6.1-KB2883457-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2883489
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470988/7600/free/467252_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2883492
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471963/7600/free/467240_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471963/7600/free/467244_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2883703
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473484/7600/free/467238_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473484/7600/free/467233_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2884172
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470985/7600/free/467260_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470985/7600/free/467257_intl_i386_zip.exe"

        ' This is the first of two blocks for Nr 2884176, in slot N+148, with ver "2", empty links
        ' and the flag. The ver "3" sibling in N+149 carries only an x64 link.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2884176
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' The ver "3" entry for 2884176 leaves x86 empty and does not assign the flag. Its x64
        ' link sits in a different folder from any earlier block.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2884176
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523313/7600/free/478668_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2884256
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2884256-x64_88f3b33a718917f2d476788a9484e49426f73d3f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2884256-x86_5be9d70862ca30247188dc79d63008108270b2c0.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2884284
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473996/7600/free/467865_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473996/7600/free/467862_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2884866
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475407/7600/free/469976_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475407/7600/free/469975_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2884927
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix477594/7600/free/468864_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix477594/7600/free/468863_intl_i386_zip.exe"

        ' This is the first of two blocks for Nr 2885209, in slot N+154, with an empty ver and the
        ' flag. The ver "2" sibling in N+155 carries both links.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2885209
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2885209
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix494522/7600/free/473024_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix494522/7600/free/473023_intl_i386_zip.exe"

        ' Slot N+156. Nr 2885210 is one more than the previous group's Nr but is a separate key
        ' with ver "3" and no sibling.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2885210
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475213/7600/free/468051_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475213/7600/free/468049_intl_i386_zip.exe"

        ' This block and the next two use consecutive Nr values, 2885313 to 2885315, in slots
        ' N+157 to N+159. Each stores a .cab link for x64, an empty x86 and cab True, without the
        ' flag. Unlike the earlier cab blocks, these carry a link.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2885313
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/11/windows6.1-kb2885313-x64_9c50c851dc868e9f5f5bb0bddf541f99c097097a.cab"
        Direct_Link(AnzDirectLinks).x86 = ""
        ' Here cab is set next to a link whose file name also ends in .cab. In the earlier cab
        ' blocks both links were empty, so cab does not depend on whether a link is present.
        Direct_Link(AnzDirectLinks).cab = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2885314
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/11/windows6.1-kb2885314-x64_68f199c804cd65410b9ffa9322fd2958939da433.cab"
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).cab = True

        ' This is the last of the three .cab blocks, in slot N+159. Its URL omits the
        ' single-letter path segment that most of the other .msu links carry, like its two
        ' predecessors.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2885315
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/11/windows6.1-kb2885315-x64_cd302e722306b4b66b8d8172392f66a90991ec93.cab"
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).cab = True

        ' Slot N+160. Both links use https and mixed-case file names, unlike most blocks, and are
        ' stored as written.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2885698
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/0/8/5/085679C3-BFB3-439B-A1DD-AAAC023564BC/Windows6.1-KB2885698-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/2/D/6/2D6DE335-F78E-44C7-85CF-7D0AE1FB4C69/Windows6.1-KB2885698-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2885974
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465001/7600/free/467546_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465001/7600/free/467545_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2885976
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465759/7600/free/467564_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465759/7600/free/467560_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2885978
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix472467/7600/free/467848_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix472467/7600/free/467850_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2885980
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465689/7600/free/469394_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465689/7600/free/469393_intl_i386_zip.exe"

        ' Slot N+165, ver "3" with no sibling. A counter of 0 on entry reaches 165 here.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2886087
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471491/7600/free/467860_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471491/7600/free/467867_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2886127
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470097/7600/free/467628_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470097/7600/free/467559_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2886366
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449790/7600/free/467859_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449790/7600/free/467853_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2887064
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473965/7600/free/468335_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473965/7600/free/468334_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2887069
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/11/windows6.1-kb2887069-x64_2c5f66ada2affc3aaa32e8478cda58e4ad959522.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/11/windows6.1-kb2887069-x86_d63393665a8af97189c619e004b98a515aa40cc7.msu"

        ' Slot N+170, with empty links, an empty ver and the flag, but no cab.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2887505
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2887519
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix469130/7600/free/467854_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix469130/7600/free/467852_intl_i386_zip.exe"

        ' Slot N+172 sets both cab and the flag with empty links. It is the third and last block
        ' in this Sub to set both.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2887535
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).cab = True
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2888049
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/09/windows6.1-kb2888049-x64_fae6327b151ae04b56fac431e682145c14474c69.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/09/windows6.1-kb2888049-x86_65b4c7a5773fab177d20c8e49d773492e55e8d76.msu"

        ' This block and the next two share Nr 2888505, with "IE8", "IE9" and "IE10" in slots
        ' N+174 to N+176. There is no "IE11" entry for this Nr, so a search for that pair finds
        ' nothing among the entries written here.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 2888505
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/10/windows6.1-kb2888505-x64_9F62BB687401197A89F01494CB12A5318FEFD89C.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/10/windows6.1-kb2888505-x86_66A6D530B0ADA49DDF5CB218880EEF080E7A0C9F.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2888505
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/10/ie9-windows6.1-kb2888505-x64_4C380343E5C962F8505720AEDF1412F2E38BD92F.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/10/ie9-windows6.1-kb2888505-x86_D092259EFD113175C7040E757BC503FFFF1B688F.msu"

        ' The "IE10" entry closes the three-entry group for 2888505 in slot N+176. Its x64 and x86
        ' links sit under different single-letter segments, the reverse of its "IE8" sibling.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).Nr = 2888505
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/10/ie10-windows6.1-kb2888505-x64_8FDA288DD31F6E5B3360581E9673F227DDA24B9D.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/10/ie10-windows6.1-kb2888505-x86_EC21D4466D254A7BD9BD61FB93B7F340EA110443.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2888853
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix514846/7600/free/477337_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix514846/7600/free/477338_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2889631
        ' These links contain the same non-ASCII dash as the earlier block with this path layout.
        ' It must survive any re-encoding of this file unchanged.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1017764/50727.7039/free/469186_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1017764/50727.7039/free/469184_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2889673
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475744/7600/free/468827_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475744/7600/free/468825_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2889748
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475191/7600/free/468849_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475191/7600/free/468848_intl_i386_zip.exe"

        ' Slot N+181. With a counter of 1000 on entry, this block writes slot 1181.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2890882
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2013/10/windows6.1-kb2890882-x64_6344ea8a89d0a659aeba62107eb4b2c180c99498.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2013/10/windows6.1-kb2890882-x86_b36155bbab0588a7a8fc287bb1803c6d5d24c66e.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2891144
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix458381/7600/free/468390_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix458381/7600/free/468389_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2891347
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix472939/7600/free/469409_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix472939/7600/free/469398_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2891362
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475608/7600/free/470273_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475608/7600/free/470272_intl_i386_zip.exe"

        ' Slot N+185. This is a plain .msu pair with ver empty and no flags.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2891638
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/06/windows6.1-kb2891638-x64_dfcdbd51d891599e7ff9488807633be9497d914b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/06/windows6.1-kb2891638-x86_a91acb62bdfbc6447d1aa4204b426699a01a3e54.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2891804
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/12/windows6.1-kb2891804-x64_ce3ac5c79d2220768e2d3eb5949b90edb9609b6f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/12/windows6.1-kb2891804-x86_8c124c4915c7eb31bb59c9314b2e367e338796f5.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2892074
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/11/windows6.1-kb2892074-x64_16b12cf8dc29d64afaca164fec15678cb9f6beb0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/11/windows6.1-kb2892074-x86_9954721df8d9894cfa134ce1e64e25364d0cd233.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2892678
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475743/7600/free/469484_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475743/7600/free/469481_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2892932
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473173/7600/free/468737_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473173/7600/free/468709_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2893294
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/10/windows6.1-kb2893294-x64_2dc081110a10ae52ac520d00c7334ca768f99e0e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/10/windows6.1-kb2893294-x86_bac3e8a6e25d031fca8984ecd73ad2a6b69f7997.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2893519
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/11/windows6.1-kb2893519-x64_ae0f3e01c32cf3adbb340cf835e745360188021d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/11/windows6.1-kb2893519-x86_2777298fab6999a09b4f7290df3be051fbae04cd.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2893634
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475949/7600/free/469380_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475949/7600/free/469397_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2893984
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/11/windows6.1-kb2893984-x64_a5a3e2cbfc9790f6d6af1b31b3eb0e82f304094b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/11/windows6.1-kb2893984-x86_cf34f9e8ae13e597720373e5de59349e4350b8af.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2894219
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473880/7600/free/469017_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473880/7600/free/469016_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2894252
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473858/7600/free/468885_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473858/7600/free/468884_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2894375
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475603/7600/free/468947_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475603/7600/free/468946_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2894655
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471468/7600/free/469407_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471468/7600/free/469404_intl_i386_zip.exe"

        ' Slot N+199. The next block is the two hundredth, so a counter of 0 on entry reaches 200
        ' there.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2894844
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/08/windows6.1-kb2894844-x64_71b051d4b2eae12423868e28b0e5b04a9e10c048.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/08/windows6.1-kb2894844-x86_d628cb41a17b6cee85c3bdf3e4612219fb7257ba.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2894901
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix477646/7600/free/469399_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix477646/7600/free/469408_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2894906
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470321/7600/free/469406_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470321/7600/free/469403_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2895044
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470726/7600/free/469497_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470726/7600/free/469496_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2895237
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix479410/7600/free/468949_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix479410/7600/free/468951_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2895312
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix482305/7600/free/471894_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix482305/7600/free/471891_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2895683
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474247/7600/free/469021_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474247/7600/free/469018_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2895698
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475367/7600/free/470332_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475367/7600/free/470333_intl_i386_zip.exe"

        ' Slot N+206, ver "2" with no sibling.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2895729
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix424112/7600/free/471284_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix424112/7600/free/471285_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2896146
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix472319/7600/free/469429_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix472319/7600/free/469428_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2896256
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473925/7600/free/469471_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473925/7600/free/469470_intl_i386_zip.exe"

        ' Slot N+209. ver is "3", and the block is x64-only with x86 empty.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2896713
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix477373/7600/free/469559_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2896820
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix480482/7600/free/469421_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix480482/7600/free/469419_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2896881
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463083/7600/free/469371_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463083/7600/free/469372_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2897002
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473269/7600/free/469374_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473269/7600/free/469376_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2897066
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix484016/7600/free/469715_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix484016/7600/free/469714_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2897765
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471017/7600/free/469379_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471017/7600/free/469378_intl_i386_zip.exe"

        ' Slot N+215, another x64-only block. x86 is assigned the empty string explicitly, so no
        ' earlier text survives.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2897770
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473495/7600/free/469369_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2898092
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix476012/7600/free/469565_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix476012/7600/free/469564_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2898103
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix476645/7600/free/470028_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix476645/7600/free/470027_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2898202
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471263/7600/free/469502_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix471263/7600/free/469503_intl_i386_zip.exe"

        ' This block and the next three share Nr 2898785, with "IE8" to "IE11" in slots N+219 to
        ' N+222. This is the fourth group of four tagged entries in this Sub.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 2898785
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/11/windows6.1-kb2898785-x64_E4ED1974BC77C771E56AA8B808938A22B5C3A82C.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/11/windows6.1-kb2898785-x86_A69E6DF6FB3B6483BF3DC7513C54AA40FFA2B3B0.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2898785
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/12/ie9-windows6.1-kb2898785-x64_124EB438FD4FF105772AF1E548CA1B21C36ADE2E.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/12/ie9-windows6.1-kb2898785-x86_C4FBC6F29D72555A478E4591BC75032BF56C3356.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).Nr = 2898785
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/11/ie10-windows6.1-kb2898785-x64_C4218C7249B3EE37B05F8DCAA9A60E6A5B1C3EE1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/11/ie10-windows6.1-kb2898785-x86_F0F7E25555F9116383734534EBA9F050792F5CBB.msu"

        ' The "IE11" entry closes the last shared-Nr group in slot N+222. Every later block has an
        ' Nr of its own.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 2898785
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/12/ie11-windows6.1-kb2898785-x64_E8C838E7100C426625B463115FA3C0E4CB0E7C2C.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/12/ie11-windows6.1-kb2898785-x86_D530CE5AA666E82F6387420616FFE0B1C301EBAD.msu"

        ' Slot N+223. The file names carry lowercase hex, while the tagged group above uses
        ' uppercase. Case is preserved exactly because these are plain string literals.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2898851
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/04/windows6.1-kb2898851-x64_37f0780a032414c1fc6a98a274c319564546716f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/04/windows6.1-kb2898851-x86_ea3cf0ec225dda4687b928f8b1f239c41a4af766.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2898857
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/12/windows6.1-kb2898857-x64_c6960541776b7cc108be7eab97eaf3fdbb26a666.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/12/windows6.1-kb2898857-x86_b68f448f8e31e461f352c5bf03eedeebb8375dde.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2898997
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix476839/7600/free/471140_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix476839/7600/free/471141_intl_i386_zip.exe"

        ' This last block writes slot N+226, leaving AnzDirectLinks at its entry value plus 226.
        ' Any later append starts at N+227, and a counter of 0 on entry ends at 226.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2899749
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix454917/7600/free/470057_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix454917/7600/free/470036_intl_i386_zip.exe"
    End Sub
End Module
