Partial Module DownloadLinks
    ''' <summary>
    ''' Appends the direct-link entries whose Nr runs from 2800095 to 2849470, 209 blocks in all.
    ''' Each block raises the counter first and then fills the slot at the new count. If the counter
    ''' enters at N, it leaves at N + 209 and the entries occupy N + 1 through N + 209; entering at
    ''' 0, slot 0 is never written here. Nothing here checks the size of Direct_Link, so it must
    ''' already reach index N + 209. The routine never looks for existing entries, so a second call
    ''' appends all 209 entries again after the first set.
    ''' </summary>
    Sub Get_Direct_Links_280()

        ' The increment must come before any field assignment in the block. If it came after, the
        ' block would overwrite the previous entry and leave the last slot unfilled. The increment
        ' goes through MainProgram.AnzDirectLinks while the index on the following lines uses the
        ' bare name AnzDirectLinks. Both must name the same counter for the block to land in its
        ' fresh slot.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' ver is a string, and "" marks the entry without a variant. Entries are normally told
        ' apart by Nr together with ver: 2800095 appears here with "" and again below with "2".
        ' Values such as "IE9" and "IE11 INSTALL" share this field, so it does not always hold a
        ' number.
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr is the knowledge-base number without its KB prefix. The same digits appear in the
        ' file name, as in Windows6.1-KB2800095-x64_ for this entry.
        Direct_Link(AnzDirectLinks).Nr = 2800095
        ' For download.windowsupdate.com links, the file name is copied exactly as published,
        ' including the long suffix after the architecture and its letter case. It cannot be
        ' rebuilt from Nr, so both links of an entry must be pasted in full.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2014/04/Windows6.1-KB2800095-x64_A4B22EFD2926ED1EEA9ED32160DEB46129527D46.msu"
        ' The x86 link sits in the same folder as the x64 link, but the two names differ in the
        ' architecture tag and in the whole suffix after it. Changing -x64 to -x86 in a copied x64
        ' line therefore does not produce this link, so each side must be pasted from its own
        ' published source. With the counter entering at N, this first block has already moved the
        ' counter to N + 1, and this line completes slot N + 1.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2014/04/Windows6.1-KB2800095-x86_C630CBC1895C209ACB15897C56C40E7F76F6BAA9.msu"

        ' In this routine, every windowsupdate.com link whose ver is a digit carries a matching
        ' -vN- tag in its file name, as in windows6.1-kb2800095-v2-x64_. Entries with ver "" carry
        ' no tag. This gives a quick check that a pasted link belongs to its block.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' This second block writes slot N + 2, directly after the base entry of 2800095 in slot N
        ' + 1. Variants of one Nr therefore sit in adjacent slots, in the order the blocks run. A
        ' forward scan that stops at the first Nr match returns the base entry rather than this
        ' one unless it also compares ver.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2800095
        ' This file name is all lower case, while the base entry above spells Windows6.1-KB with
        ' capitals and uses an upper-case suffix. A case-sensitive comparison of the two names
        ' treats them as unrelated even where the KB digits agree. Any check of a pasted link
        ' against Nr has to ignore letter case to hold for both forms.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/06/windows6.1-kb2800095-v2-x64_acbc49bbde2fdca32d36f184128a1aba6ab3faa7.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/06/windows6.1-kb2800095-v2-x86_b9f45f4653b51bef3b4e314a055e7721a1b75adb.msu"

        ' Both architectures of a hotfixv4 entry sit in the same Fix folder. The file names end in
        ' _intl_x64_zip.exe and _intl_i386_zip.exe, so the 32-bit link says i386 rather than x86.
        ' These are not .msu files like the windowsupdate.com links, so the table holds both kinds
        ' of file.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' Block three, slot N + 3. No part of a hotfixv4 link repeats the KB number: neither the
        ' Fix folder nor either file number contains the digits 2800170. A link pasted into the
        ' wrong block therefore cannot be caught by reading the URL, as it can for windowsupdate
        ' file names, which contain the Nr digits.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2800170
        ' The path writes spaces as %20 except in Server2008, which has none, and ends in
        ' /7600/free/ before the file name. These segments recur in most hotfixv4 blocks here, but
        ' the string is stored exactly as written, so a single changed escape or segment gives a
        ' different address.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix418845/7600/free/457423_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix418845/7600/free/457421_intl_i386_zip.exe"

        ' This is the first server-only entry: both links are empty strings and
        ' only_on_BRITENIX_server is True. The flag, not the empty links, sets these entries apart
        ' from ones like 2806748 that simply lack a 32-bit link. The same form marks 2800945,
        ' 2802886, 2814923, 2824408, 2831154, 2831206, 2839149, 2847346 and others below.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' 2800213 occurs only in this block, and no later block gives it a ver with links. For
        ' this Nr the routine stores the flag and two empty links, so neither architecture has a
        ' direct download. 2824408 and 2839149 below are server-only in the same way with no
        ' linked variant. 2800945 and 2802886 differ, because a linked revision follows their
        ' server-only base.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2800213
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' Only blocks that need it set only_on_BRITENIX_server, and every other block leaves the
        ' field untouched. Those blocks rely on their slot still holding the field's default
        ' value. The same holds for VersionText, set only for 2819745 and 2846960, and for cab,
        ' set only for 2841134.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' Block five, slot N + 5. Entering at 0, the counter reaches 4 before this line, with
        ' slots 1 to 4 holding 2800095 twice, 2800170 and 2800213. This increment makes it 5, and
        ' the four assignments fill slot 5. The next block's increment moves past it, so no block
        ' revisits an earlier slot.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2800422
        ' Fix folder numbers do not rise with Nr. 2800170 uses Fix418845, this entry uses
        ' Fix422379, and 2800789 next uses Fix420972. A folder for a new entry cannot be guessed
        ' by interpolating between neighbouring blocks, and it has to be copied from the published
        ' link together with the file number.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix422379/7600/free/457789_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix422379/7600/free/457787_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2800789
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420972/7600/free/457764_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420972/7600/free/457763_intl_i386_zip.exe"

        ' The base entry of 2800945 is server-only; this block is slot N + 7. Its links come from
        ' the ver "3" block that follows in slot N + 8. A lookup for 2800945 with ver "" lands
        ' here and finds two empty links. The direct links are reached only by asking for ver "3",
        ' or by passing over entries that carry the flag.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2800945
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' 2800945 jumps from the server-only "" entry straight to ver "3", with no "2" entry in
        ' between. ver values under one Nr need not be consecutive.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2800945
        ' Fix474798 and the file numbers 467907 and 467902 belong only to ver "3" of 2800945, and
        ' no other block in this routine uses this folder. Up to /sp2/ the path has the common
        ' hotfixv4 shape, and only the Fix folder and the file names set it apart.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474798/7600/free/467907_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474798/7600/free/467902_intl_i386_zip.exe"

        ' 2801244 differs from 2800945 because both of its entries carry full links. This base
        ' entry, in slot N + 9, uses Fix425706, and the ver "2" entry in slot N + 10 uses
        ' Fix464599. Which file a lookup returns depends on ver alone. A lookup that ignores ver
        ' takes this base entry because it comes first.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2801244
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix425706/7600/free/459027_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix425706/7600/free/459026_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2801244
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix464599/7600/free/466714_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix464599/7600/free/466711_intl_i386_zip.exe"

        ' Blocks like this one, slot N + 11, set only the four common fields. Running one changes
        ' exactly one slot and the counter, and it reads and touches no other slot. Blocks can
        ' therefore be added, dropped or reordered without affecting one another, provided each
        ' keeps its own increment at the top.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2801423
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix417419/7600/free/458909_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix417419/7600/free/458907_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2801453
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420148/7600/free/457860_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420148/7600/free/457859_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2801466
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix415240/7600/free/457872_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix415240/7600/free/457871_intl_i386_zip.exe"

        ' The x64 and x86 file numbers in one hotfixv4 entry cannot be derived from each other.
        ' Here x64 is 457882 and x86 is 457883. 2801466 above has x64 457872 and x86 457871, and
        ' 2837558 below has 462361 and 462331.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2801662
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix419078/7600/free/457882_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix419078/7600/free/457883_intl_i386_zip.exe"

        ' 2802886 repeats the 2800945 pattern with a lower revision. This server-only base takes
        ' slot N + 15, and the linked ver "2" entry takes N + 16. 2814923, 2831154, 2831206 and
        ' 2847346 below use the same base-then-"2" form. 2846340 follows it too and adds a ver "3"
        ' after its "2".
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2802886
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2802886
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix456621/7600/free/464005_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix456621/7600/free/464004_intl_i386_zip.exe"

        ' 2803202 is the last Windows hotfix before the first .NET Framework block. Its path keeps
        ' the Windows%207 shape. The two kinds of hotfixv4 link that follow share only the host,
        ' the /sp2/ segment, the /free/ folder and the _intl_ file pattern. Everything else in the
        ' path depends on the product.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2803202
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421521/7600/free/459024_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421521/7600/free/459023_intl_i386_zip.exe"

        ' The .NET Framework hotfix paths contain an en dash and unescaped commas and parentheses
        ' alongside the %20 escapes. The en dash is a non-ASCII character inside the string
        ' literal. This file must be saved in an encoding that keeps it, or the URL changes. The
        ' same applies to 2803759, 2829262, 2829537 and 2848802.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' Where a Windows hotfix link has a Fix folder and 7600, a .NET link has a DevDiv folder
        ' and a dotted build folder, here DevDiv997011 and 50727.7017. Its first folder names the
        ' framework product as one escaped string. A .NET link written in the Windows hotfix shape
        ' would point elsewhere, so the product decides the shape, not Nr.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2803752
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv997011/50727.7017/free/459156_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv997011/50727.7017/free/459155_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Compared with 2803752, this 3.0 entry changes four things: the framework version in the
        ' first folder, the DevDiv folder, the build folder and the file numbers. Every other
        ' character is the same, including the en dash. Making this link by editing the 2.0 link
        ' works only if all four parts are replaced.
        Direct_Link(AnzDirectLinks).Nr = 2803759
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv997018/30729.7021/free/459149_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv997018/30729.7021/free/459148_intl_i386_zip.exe"

        ' The base and "2" entries of 2803821 live in different folders. The base is under 2013/06
        ' without a letter prefix, and the revision is under /d/ and 2013/08. Variants of one Nr
        ' do not share a path, so each must be copied whole.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2803821
        ' This base link starts Windows6.1-KB in mixed case with an upper-case suffix. The ver "2"
        ' link in the next block is lower case throughout and carries a -v2- tag. Two links of one
        ' Nr can therefore differ in case, tag, prefix and folder all at once.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/06/Windows6.1-KB2803821-x64_639FF7585C2B44179A62A19E55D6C5A8696A6F05.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/06/Windows6.1-KB2803821-x86_2356B846BE8649D4EE036D63E34BE8ADA0C7A408.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2803821
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2803821-v2-x64_d89c709a7908f771a78e27933081f269c2abfb9d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2803821-v2-x86_5c54d7dc341c1785c6061b38c36bebe0bc178f1c.msu"

        ' Block 22, slot N + 22. Both the file name and the suffix are lower case here, and there
        ' is no path prefix before msdownload. The Nr digits appear after kb in both names, so a
        ' reader can check that x64 and x86 belong to 2804579.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2804579
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/04/windows6.1-kb2804579-x64_873c8f2323b9b13c05f4e35457ce48069999e151.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/04/windows6.1-kb2804579-x86_31733c953388603bf0355bc7312e7a0e78780926.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2805853
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix423305/7600/free/459113_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix423305/7600/free/459112_intl_i386_zip.exe"

        ' Here x86 is an empty string and only_on_BRITENIX_server is not set, so only a 64-bit link
        ' is listed. Entries such as 2812416 use the literal "no download link" for a missing side
        ' instead. A check for a missing link that tests only one of the two forms will miss the
        ' other. 2807831, 2809215, 2809959, 2823176 and several later entries use the empty form
        ' as well.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2806748
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/02/windows6.1-kb2806748-x64_da5efe72691eb1adef5050e4a2d4f01fe20aa123.msu"
        ' Writing the empty string here means x86 holds an empty string whatever the slot held
        ' before. Without this line, the field would keep its earlier content.
        Direct_Link(AnzDirectLinks).x86 = ""

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2807716
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421524/7600/free/458185_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421524/7600/free/458186_intl_i386_zip.exe"

        ' 2807831 and 2807832 are consecutive numbers in consecutive slots, N + 26 and N + 27. Yet
        ' they share only the host and the path shape. One lists only an x64 link from Fix418886,
        ' and the other lists both links from Fix422847. Adjacent Nr values tell nothing about
        ' each other's links.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2807831
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix418886/7600/free/458963_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2807832
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix422847/7600/free/458184_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix422847/7600/free/458180_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2807849
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426133/7600/free/460196_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426133/7600/free/460197_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2807971
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix423440/7600/free/458237_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix423440/7600/free/458236_intl_i386_zip.exe"

        ' This is a secu link with no path prefix and a lower-case file name. The category folder
        ' after software/ varies across the routine: it is secu here and updt for 2806748 above.
        ' It must be kept as published rather than taken from the neighbouring entry.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2807986
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/02/windows6.1-kb2807986-x64_56312cd3e41ec18ce2167a0da8fb78b825946376.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/02/windows6.1-kb2807986-x86_834332ee20d163a0149f3e7158a3ba2a1768f035.msu"

        ' Both links of 2808679 carry /c/ before msdownload. The windowsupdate links in this
        ' routine have one of three forms at that point: no prefix, /c/ or /d/. In most entries
        ' both architectures share the same form.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2808679
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2013/06/windows6.1-kb2808679-x64_e44a2f7de51433572a8a2c5f5f79b14c2fcb17b6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2013/06/windows6.1-kb2808679-x86_cc43f0d998ba3b7c9aa170b5c7bdb95d6da4525a.msu"

        ' 2808693 appears only with ver "2", with no "" entry for it in this routine. A search for
        ' the base variant of this number finds nothing here. The same holds for 2811463, 2815716,
        ' 2816159, 2820467, 2821346, 2823655, 2824491, 2825036, 2828030, 2829262, 2830598,
        ' 2832248, 2833001, 2833838, 2833914, 2834976, 2835595, 2836445, 2839217, 2846602, 2848321
        ' and 2848443.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' Block 32, slot N + 32. This ver "2" entry is the only one for 2808693. A lookup that
        ' asks for ver "" finds nothing, and one that accepts any ver finds this entry. Here the
        ' x86 file number 461996 is one above the x64 number 461995, the reverse of the order many
        ' hotfix entries show.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2808693
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix430251/7600/free/461995_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix430251/7600/free/461996_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2808735
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/03/windows6.1-kb2808735-x64_d20c20bdb5fedd7167fa1f594cd87af1e9a0096c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/03/windows6.1-kb2808735-x86_0e7d827b2ff9a6bc65087990c84e7a0fc9ecf77e.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2809097
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426956/7600/free/462561_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426956/7600/free/462565_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2809215
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/04/windows6.1-kb2809215-x64_c9c237b84a44a01dd356c94530609c9ceb6030bb.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' The three Internet Explorer variants of 2809289 share Nr and differ only in ver. The IE9
        ' and IE10 file names start with ie9- or ie10-, and the IE8 file name has no such prefix.
        ' 2817183, 2829530, 2838727 and 2846071 follow the same pattern.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' No entry for 2809289 has ver "", because all three carry IE8, IE9 or IE10. A lookup that
        ' passes ver "" for this Nr matches none of them, so only one that supplies the browser
        ' tag reaches a link. This IE8 file name is lower case, while its suffix is upper case.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 2809289
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/03/windows6.1-kb2809289-x64_E559C454F8A4011F08213C64281E88CAA653429A.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/03/windows6.1-kb2809289-x86_335F84B1C88C1F6FCC3B69EAB564F1D2AC6231D9.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2809289
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/02/ie9-windows6.1-kb2809289-x64_647BB71FC5E64F990D4541173233E870C068E4E4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/02/ie9-windows6.1-kb2809289-x86_51E9FB85F71C08CA46C06F0C48BAA474217176E6.msu"

        ' The three 2809289 entries fill slots N + 36, N + 37 and N + 38 in IE8, IE9, IE10 order.
        ' The IE9 and IE10 files sit in one folder and the IE8 files in another. Browser variants
        ' of one Nr therefore need not share a folder.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).Nr = 2809289
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/02/ie10-windows6.1-kb2809289-x64_18B75DF58DCBAF0C21D09CDF19400BB80AB81B73.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/02/ie10-windows6.1-kb2809289-x86_9EF4835DDE21765E71CB49EA87BB44B72C8CD3E2.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2809808
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421402/7600/free/459049_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421402/7600/free/459050_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2809900
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/04/windows6.1-kb2809900-x64_56c1d703e1d6470ff6da142d4e8e0afd27e0b3b6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/04/windows6.1-kb2809900-x86_4beaddf1ad8db51c2506f7c38640d2148e815c85.msu"

        ' 2809959 lists only an x64 link, and this ver "" entry is the only one for the number. A
        ' 32-bit system gets an empty x86 here, with no other variant in this routine to fall back
        ' on.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2809959
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426170/7600/free/458905_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' The category folder is htfx here, where earlier blocks used updt or secu. 2819485 and
        ' 2821346 use htfx too, and 2835174 uses crup. The category is part of the published path,
        ' and neither Nr nor ver determines it.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2810177
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/03/windows6.1-kb2810177-x64_409d75fe458d581e2d54dc21e5e1562846a3e178.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/03/windows6.1-kb2810177-x86_62bf53a927fbb651002e3970920a3f61af583a72.msu"

        ' Slot N + 43. 2811463 is another number that exists only as ver "2". Under lookup it
        ' behaves like 2808693: there is no base entry and one linked revision.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2811463
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix427560/7600/free/462206_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix427560/7600/free/462205_intl_i386_zip.exe"

        ' 2812416 is split across two variants by architecture. This "" entry holds only the
        ' 32-bit link and marks x64 with the literal "no download link". The "2" entry below holds
        ' only the 64-bit link, and both files sit in the same Fix422625 folder. To find a link
        ' for one architecture, pick the variant whose field for that architecture holds a real
        ' link. Taking the first match on Nr alone would give the marker text to a 64-bit system.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2812416
        ' Every real link in this routine starts with http. A test for that prefix therefore
        ' rejects both the empty string and this marker text in one check. A test that only
        ' compares with "" lets the marker through as if it were an address.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix422625/7600/free/459079_intl_i386_zip.exe"

        ' This mirrors the entry above: the x64 link lives here and x86 holds the marker text.
        ' Each architecture has a direct link for 2812416 only because both entries are kept.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2812416
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix422625/7600/free/459110_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2812463
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421397/7600/free/459022_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421397/7600/free/459020_intl_i386_zip.exe"

        ' 2813170 is a plain secu entry with both links, in slot N + 47. It differs from 2813347
        ' in the next slot only in Nr, in the digits after kb and in the suffixes. Both have no
        ' path prefix and lower-case names.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2813170
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/03/windows6.1-kb2813170-x64_3410f5daa5714905c27c3db832b704532baafa32.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/03/windows6.1-kb2813170-x86_c84888685ed11222e370f99a373c46d0f7c74c5b.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2813347
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/03/windows6.1-kb2813347-x64_76a7cdfabd3778dc9b4ffb603bbb5d9eaf3143aa.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/03/windows6.1-kb2813347-x86_3c262dcdf6abae2c733bba2aad62465ffcbe5b20.msu"

        ' The /d/ prefix on both links of 2813430 is part of the published path. Dropping it, or
        ' replacing it with /c/, names a different location even though the file name stays the
        ' same.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2813430
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/05/windows6.1-kb2813430-x64_0a282a6077331c034ba2d31b85dfe65dcc71e380.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/05/windows6.1-kb2813430-x86_c82381fd35c3bc0003e4a921e777cd26bf432eea.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2813636
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix428637/7600/free/459792_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix428637/7600/free/459791_intl_i386_zip.exe"

        ' The file name of 2813956 uses Windows6.1-KB in capitals with an upper-case suffix, the
        ' same case pattern as the first entry of this routine. Its neighbours 2813430 and 2818604
        ' are lower case, so case cannot be taken from nearby blocks and must be kept as written.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2813956
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/05/Windows6.1-KB2813956-x64_4B73FA5FE92FB2C75B590DBE9256142FB1BB03B4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/05/Windows6.1-KB2813956-x86_19F821D155E5F31550F9077313DC15B317356A20.msu"

        ' 2814923 follows the base-then-"2" pattern. This server-only block is slot N + 52, and
        ' the linked ver "2" block is N + 53, with both of its files in Fix424194.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2814923
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2814923
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix424194/7600/free/459051_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix424194/7600/free/459048_intl_i386_zip.exe"

        ' 2815716 exists only as ver "2" and only with an x64 link. Neither a lookup with ver ""
        ' nor a request for x86 finds a link for it here, so a 32-bit system has no direct
        ' download for this number. 2825036, 2846602 and 2848443 below have the same shape.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2815716
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix425289/7600/free/459404_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' In this block ver is assigned after Nr, as in the IE10 block of 2829530. The order of
        ' the field assignments inside a block does not matter; only the increment has to come
        ' first.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).Nr = 2815802
        Direct_Link(AnzDirectLinks).ver = "IE9"
        ' This IE9 hotfix path puts the browser product in its first folder. Then comes
        ' /sp1/471188/, a plain number without the Fix prefix, before 7600/free. The x64 file
        ' 465467 and the x86 file 465468 both sit in that folder.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%209%20for%20Windows%207%20or%20Server%202008%20R2/sp1/471188/7600/free/465467_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%209%20for%20Windows%207%20or%20Server%202008%20R2/sp1/471188/7600/free/465468_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2815853
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix424169/7600/free/459300_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix424169/7600/free/459299_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2815860
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426867/7600/free/460107_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426867/7600/free/460096_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2816159
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix425221/7600/free/460641_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix425221/7600/free/460536_intl_i386_zip.exe"

        ' 2817183 has the same three IE tags as 2809289. Its IE8 name begins Windows6.1-KB in
        ' capitals, while the IE8 name of 2809289 begins windows6.1-kb in lower case. Case
        ' therefore differs even between entries of the same kind.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 2817183
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/03/Windows6.1-KB2817183-x64_BB5EEC0D30C34BA87786E11EE0038BC06C3E527A.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/03/Windows6.1-KB2817183-x86_DE3EE03A2D1F323AD8B3F4958B2503B43E619BE8.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2817183
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/03/ie9-windows6.1-kb2817183-x64_37B7EDD791CA02FB48E21277B06899C725DE47B9.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/03/ie9-windows6.1-kb2817183-x86_810DDE79454E36B26C8FBC94F34E07767D700EA4.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).Nr = 2817183
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/03/ie10-windows6.1-kb2817183-x64_C5250ECBA5BC778E23A4C7F3B797E28426732697.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/03/ie10-windows6.1-kb2817183-x86_98B60DF606073CFE801A60E75B1BCD8611A5690D.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2818604
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/05/windows6.1-kb2818604-x64_dee27dd953d006d41a9d37f4f557743b8f140580.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/05/windows6.1-kb2818604-x86_418ef65552df1879bb8e095e0b7c051ce3487b11.msu"

        ' Both links of 2819485 carry /d/ and the htfx category. Entries of one category need not
        ' share a prefix: 2810177, also htfx, has none.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2819485
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2014/09/windows6.1-kb2819485-x64_f87f84f13731a5301c5808a1fe75719070379872.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2014/09/windows6.1-kb2819485-x86_88746ea248834cc4d823bcbc9b3acaec66fc2718.msu"

        ' 2819745 has two entries with the same Nr and the same empty ver. VersionText is the only
        ' field that tells them apart, so Nr and ver together do not identify a single entry here.
        ' This entry's 32-bit file name has no -MultiPkg suffix, while the next entry's does.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "7.2.7601.457"
        Direct_Link(AnzDirectLinks).Nr = 2819745
        ' Unlike windowsupdate names, these download.microsoft.com names end right after the
        ' architecture tag, apart from -MultiPkg, with no generated suffix. The folder segments
        ' before the name are copied as published.
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/0/1/6/01618234-16A5-409D-929D-05B3EC1B9605/Windows6.1-KB2819745-x64-MultiPkg.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/0/1/6/01618234-16A5-409D-929D-05B3EC1B9605/Windows6.1-KB2819745-x86.msu"

        ' This is the second 2819745 entry, for VersionText 7.2.7601.16406. Its links use https
        ' where the first entry's use http, and the two sit in different download folders. Neither
        ' entry's links can be derived from the other's.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Compared as strings, "7.2.7601.16406" sorts before "7.2.7601.457", because at the first
        ' differing character "1" is less than "4". Compared part by part as numbers, 16406 is
        ' greater than 457. The two methods put these two 2819745 entries in opposite order, so
        ' the method used decides which one ranks higher.
        Direct_Link(AnzDirectLinks).VersionText = "7.2.7601.16406"
        Direct_Link(AnzDirectLinks).Nr = 2819745
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/3/D/6/3D61D262-8549-4769-A660-230B67E15B25/Windows6.1-KB2819745-x64-MultiPkg.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/3/D/6/3D61D262-8549-4769-A660-230B67E15B25/Windows6.1-KB2819745-x86-MultiPkg.msu"

        ' 2820197 combines the /c/ prefix with a capitalised file name and an upper-case suffix,
        ' in the secu category. 2823324 below has the same combination, and 2813956 has the
        ' capitals without any prefix.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2820197
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/05/Windows6.1-KB2820197-x64_D23756E11F9820563672607EAB5A9F9D9C25646E.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/05/Windows6.1-KB2820197-x86_D0F9F989ADD2C6D600D510E851382E52A0A0A8E2.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2820331
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/05/windows6.1-kb2820331-x64_48fa2d34df16797cf8f7739edeb92f67bdcb77b9.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/05/windows6.1-kb2820331-x86_c4c0d6f8a62779262232eb03dc7548bcd7be4c01.msu"

        ' Slot N + 68. 2820467 exists only as ver "2", with both links from Fix426289.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2820467
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426289/7600/free/459822_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426289/7600/free/459821_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2821049
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix427615/7600/free/460271_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix427615/7600/free/460270_intl_i386_zip.exe"

        ' 2821052 uses Fix463059, far above the Fix427615 of 2821049 just before it, even though
        ' the two Nr values differ by only 3. Folder numbers follow neither Nr nor slot order.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2821052
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463059/7600/free/464126_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463059/7600/free/464124_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2821230
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426014/7600/free/460295_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426014/7600/free/460293_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2821343
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix424297/7600/free/460187_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix424297/7600/free/460186_intl_i386_zip.exe"

        ' 2821346 exists only as ver "2". Its file names carry the matching -v2- tag even though
        ' no untagged base entry appears for it here.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2821346
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/03/windows6.1-kb2821346-v2-x64_cef8d67c6e5d17c126611ab5171afec92597667b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/03/windows6.1-kb2821346-v2-x86_b770dddb79aae6e0ae523a5e51954756f81764e1.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2823176
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix415913/7600/free/463153_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2823180
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/04/windows6.1-kb2823180-x64_0e9103418d1db5c1fe988cdab6406ea21785bc5e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/04/windows6.1-kb2823180-x86_775c54531ce5a6821fdd0baba1b58d6572879822.msu"

        ' Like 2820197, this entry has the /c/ prefix, a capitalised file name and an upper-case
        ' suffix in the secu category. Both architectures share the prefix here.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2823324
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/03/Windows6.1-KB2823324-x64_B3277C7AAAB06087C000B4CD52711669D8230EA6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/03/Windows6.1-KB2823324-x86_944A8012E5A78EFDAB330930B2915D7F3AF20BCF.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2823655
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix425178/7600/free/460201_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix425178/7600/free/460200_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2824066
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426916/7600/free/460508_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426916/7600/free/460506_intl_i386_zip.exe"

        ' 2824408 is server-only, and unlike most server-only entries here it has no later variant
        ' with links: the next block is 2824491. For this Nr the routine stores only the flag, as
        ' it does for 2800213 and 2839149.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2824408
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' 2824491 is a separate number that exists only as ver "2" with both links. Although it
        ' directly follows 2824408, its ver "2" entry does not supply links for that server-only
        ' number.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2824491
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix448859/7600/free/461894_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix448859/7600/free/461893_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2824546
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426447/7600/free/460573_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426447/7600/free/460571_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2824560
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix428681/7600/free/463606_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix428681/7600/free/463609_intl_i386_zip.exe"

        ' Fix474787 for 2824770 differs only in its last two digits from Fix474798, which 2800945
        ' ver "3" uses. When a pasted link is checked against its source, folder names have to be
        ' compared digit for digit.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2824770
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474787/7600/free/468881_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474787/7600/free/468880_intl_i386_zip.exe"

        ' Slot N + 84. 2825036 has the 2815716 shape: ver "2" only and x64 only, with the file in
        ' Fix430120.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2825036
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix430120/7600/free/461305_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' Fix402267 for 2826164 is lower than the folders of the entries around it. This is one
        ' more case where folder numbers do not rise with Nr.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2826164
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix402267/7600/free/460521_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix402267/7600/free/460517_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2826167
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426296/7600/free/460568_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426296/7600/free/460567_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2826628
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449056/7600/free/463150_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449056/7600/free/463149_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2826910
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426503/7600/free/460638_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426503/7600/free/460637_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2827870
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix424645/7600/free/461380_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix424645/7600/free/461381_intl_i386_zip.exe"

        ' 2828030 has only a ver "2" entry, with both links from Fix470879. Its x86 file 467857 is
        ' one above its x64 file 467856.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2828030
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470879/7600/free/467856_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470879/7600/free/467857_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2829069
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449576/7600/free/460866_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449576/7600/free/460865_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2829104
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/07/windows6.1-kb2829104-x64_849ce70a08cc4676f33f7b760715142fa5b5734a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/07/windows6.1-kb2829104-x86_099366505915546d3087faa6248b75b384d42eec.msu"

        ' The 3.0 framework folder matches 2803759, but the DevDiv folder DevDiv1002233 and the
        ' build folder 30729.7030 differ from that entry's DevDiv997018 and 30729.7021. Two
        ' entries for the same framework share only the first folder and /sp2/.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2829262
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1002233/30729.7030/free/462023_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1002233/30729.7030/free/462022_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2829361
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/04/windows6.1-kb2829361-x64_aa69563a8d6df8e5dd7aafb2e951af003eb005c3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/04/windows6.1-kb2829361-x86_c59bdc1e2f7e5ad55180ec72e6e4d7aeda9063f9.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 2829530
        ' The x64 link of this entry sits under /c/ and the x86 link under /d/. One architecture's
        ' path prefix does not predict the other's, so each link must be copied exactly as
        ' published. 2829530 IE10, 2835364, 2836943, 2838727 and 2846071 IE10 mix the two prefixes
        ' the same way.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/04/Windows6.1-KB2829530-x64_1403F2D236AAF6E529902F957900AE41C003081B.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/04/Windows6.1-KB2829530-x86_DD6F099BAD792A6F06EC1D8FCB0D37A0E8082EB1.msu"

        ' The IE9 entry of 2829530 uses /d/ on both links. The IE8 entry before it and the IE10
        ' entry after it each mix /c/ and /d/. The three variants fill slots N + 95 to N + 97.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2829530
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/04/ie9-windows6.1-kb2829530-x64_D41B7B54882B80E1DDB0B9AABBC2ADB099B88176.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/04/ie9-windows6.1-kb2829530-x86_ED114363B1069EA92AA3E4794912BBF86585E939.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).Nr = 2829530
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/04/ie10-windows6.1-kb2829530-x64_F8BFEA07C52BDBE4EC75AE98E1C29C982776494F.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/04/ie10-windows6.1-kb2829530-x86_FF1724114393AA0D94CD248A959A63223D800BE8.msu"

        ' The .NET 3.5 path has /sp1/ after the framework folder, where the 2.0 and 3.0 entries
        ' have /sp2/. Its build folder 30729.7030 is the same text as for 2829262, though the
        ' framework folders differ. The build folder alone therefore does not identify the
        ' framework.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2829537
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.5%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp1/DevDiv1002243/30729.7030/free/462074_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.5%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp1/DevDiv1002243/30729.7030/free/462073_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2829589
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix448712/7600/free/463253_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix448712/7600/free/463257_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2830145
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix451056/7600/free/464579_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix451056/7600/free/464578_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2830290
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/04/windows6.1-kb2830290-x64_4ef8d16333e6e2892ffddb76a2a41bc2eef96227.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/04/windows6.1-kb2830290-x86_1bfb2e965c528c2805e6e6155deb7b9bd3f0fc69.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2830477
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/11/windows6.1-kb2830477-x64_21cae4796ac834f66eec9a190815e1e1b8195908.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/11/windows6.1-kb2830477-x86_1319bd953bf956b82e30f7dee5994f3558ec7fdd.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2830598
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix425367/7600/free/462029_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix425367/7600/free/462030_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2830615
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix464784/7600/free/464209_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix464784/7600/free/464208_intl_i386_zip.exe"

        ' 2831013 starts at ver "2" with the server-only marker and gets its direct links from ver
        ' "3" below. There is no "" entry for this number.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2831013
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' Slot N + 106. This "3" entry follows the server-only "2" entry in N + 105. A forward
        ' scan on Nr alone meets the flagged entry first and must continue to reach these links.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2831013
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix498835/7600/free/473229_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix498835/7600/free/473210_intl_i386_zip.exe"

        ' 2831014 comes right after 2831013 in both Nr and slot, but shares no folder with it. Its
        ' two files are in Fix450659.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2831014
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix450659/7600/free/463308_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix450659/7600/free/463255_intl_i386_zip.exe"

        ' 2831101 keeps only an x64 link, from Fix448978. Like 2807831, it has no other variant
        ' here to supply a 32-bit link.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2831101
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix448978/7600/free/461122_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2831154
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' The ver "2" entry of 2831154 carries both links from Fix470476. It sits in slot N + 110,
        ' directly after its server-only base in N + 109.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2831154
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470476/7600/free/465850_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix470476/7600/free/465849_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2831184
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426868/7600/free/461472_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426868/7600/free/461471_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2831206
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' Slot N + 113. The linked ver "2" entry of 2831206 holds both files from Fix490878 and
        ' follows the server-only base in N + 112.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2831206
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490878/7600/free/472344_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490878/7600/free/472343_intl_i386_zip.exe"

        ' 2831238 follows the same pattern: "2" is server-only, and "3" below carries the links
        ' from Fix495898.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2831238
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' Slot N + 115. The pattern shifts between 2831206 and 2831238. For 2831206 the flagged
        ' entry has ver "" and the links are under ver "2", while for 2831238 the flagged entry
        ' has ver "2" and the links are under ver "3". The ver that carries the links is therefore
        ' not fixed.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2831238
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix495898/7600/free/474246_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix495898/7600/free/474245_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2831347
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix450963/7600/free/464305_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix450963/7600/free/464304_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2832248
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix428678/7600/free/461835_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix428678/7600/free/461832_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2832414
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/05/windows6.1-kb2832414-x64_c6ab623c2d8ae412b72da445ed72652947ddf42e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/05/windows6.1-kb2832414-x86_a42294219f4ccead2560a9d39c5e88ab9f8e3e14.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2832829
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix430281/7600/free/462332_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix430281/7600/free/462333_intl_i386_zip.exe"

        ' Slots N + 120 to N + 122 hold three numbers in a row, 2833001, 2833838 and 2833914. Each
        ' exists only as ver "2" with both links, each from its own Fix folder.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2833001
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix429188/7600/free/461841_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix429188/7600/free/461839_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2833838
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix487027/7600/free/470656_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix487027/7600/free/470654_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2833914
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix427222/7600/free/461319_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix427222/7600/free/461318_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2833946
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/05/windows6.1-kb2833946-x64_a9d894b2a0106257e1be1a1031d585bafb61cd5e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/05/windows6.1-kb2833946-x86_870a654376e55e19bf3d84699f01d7f556feb77f.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2833997
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426175/7600/free/464458_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426175/7600/free/464457_intl_i386_zip.exe"

        ' This base entry of 2834140 is capitalised with an upper-case suffix. The ver "2" entry
        ' next is lower case with -v2-, and both sit under /d/ in the updt category.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2834140
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/06/Windows6.1-KB2834140-x64_18A4CD25E3D8FEB65A85906DDC1FE2E485510494.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/06/Windows6.1-KB2834140-x86_8206A8AD5DDB4DEF871808643EC6F40B51C2B7BA.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2834140
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/08/windows6.1-kb2834140-v2-x64_3db9d9b3dc20515bf4b164821b721402e34ad9d6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/08/windows6.1-kb2834140-v2-x86_b57c05e9da2c66e1bb27868c92db177a1d62b2fb.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2834548
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix448143/7600/free/462208_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix448143/7600/free/462207_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2834886
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/05/windows6.1-kb2834886-x64_b757cd5ff8f0346a3f5d60ccd4d2a2a24ffd99c0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/05/windows6.1-kb2834886-x86_21eb55e5f051f341f48df10b9f099508c4fe7cee.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2834911
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix427158/7600/free/461475_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix427158/7600/free/461474_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2834976
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix428774/7600/free/461994_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix428774/7600/free/461993_intl_i386_zip.exe"

        ' 2835174 is the only entry in this routine under the crup category folder. The rest of
        ' its path follows the usual windowsupdate form with no prefix and lower-case names.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2835174
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2013/05/windows6.1-kb2835174-x64_503b7bfb21dae6af5a87b07a1ac05bcb0d63901e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2013/05/windows6.1-kb2835174-x86_a7134bf2e41d3aec0a0d311932ddf17d48501200.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2835361
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/05/windows6.1-kb2835361-x64_6cb1fa9adf2c3114122e44a31f095f0d07da6453.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/05/windows6.1-kb2835361-x86_3d3ee865c24364a56f532401b38b526db15454ff.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2835364
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/05/windows6.1-kb2835364-x64_76cf805839502e1937e6573f7438ba95da7f4114.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/05/windows6.1-kb2835364-x86_d8aaf6c30b2fe6ec364095bd34bf321da70ea4c4.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2835429
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix448684/7600/free/462431_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix448684/7600/free/462430_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2835595
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix428728/7600/free/462199_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix428728/7600/free/462198_intl_i386_zip.exe"

        ' 2836373 has only ver "3", server-only, and ver "4" with direct links. Neither "" nor "2"
        ' appears for it.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2836373
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' Slot N + 137. ver values in this routine go up to "4", which appears here and for
        ' 2837108. Here the "4" entry carries the links, and "3" before it is server-only.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "4"
        Direct_Link(AnzDirectLinks).Nr = 2836373
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426320/7600/free/462060_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426320/7600/free/462059_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2836405
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix453366/7600/free/463793_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix453366/7600/free/463790_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2836445
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix427872/7600/free/462055_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix427872/7600/free/462054_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2836502
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/06/windows6.1-kb2836502-x64_4ec4d8f63b78e62cbe4445917f0258d82a572ea1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/06/windows6.1-kb2836502-x86_5f516d695daf6ad8dca2969fabeeb5022e6f5a23.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2836814
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix453567/7600/free/465317_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix453567/7600/free/465316_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2836942
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/06/windows6.1-kb2836942-x64_60db3beccbb9e654dfd991bf04b35ef50452b3f0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/06/windows6.1-kb2836942-x86_385bbac9712b7f02fd7eac7b08895982b0c465df.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2836943
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/06/Windows6.1-KB2836943-x64_2EB41935FC7CCC81CDADD1893B6427F939F6E168.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2013/06/Windows6.1-KB2836943-x86_F93D38E57DC4E24643707E42E7C45C624287EBA7.msu"

        ' The ver "2" entry of 2836943 uses /d/ on both links, while its base entry splits /d/ and
        ' /c/ between the two architectures.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2836943
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/08/windows6.1-kb2836943-v2-x64_d59ae581b8fd3687426a91a022152c056d8ff7f5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/08/windows6.1-kb2836943-v2-x86_4a2617726b21a48458a3fd900b254b64ef164f42.msu"

        ' 2837108 appears only as ver "4", with no lower variant in this routine.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "4"
        Direct_Link(AnzDirectLinks).Nr = 2837108
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420818/7600/free/462274_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420818/7600/free/462272_intl_i386_zip.exe"

        ' 2837148 is x64-only, with its file in Fix428810 and x86 left empty. No other variant of
        ' this number follows.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2837148
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix428810/7600/free/463118_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2837558
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449402/7600/free/462361_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449402/7600/free/462331_intl_i386_zip.exe"

        ' The IE8 and IE9 entries of 2838727 both put x64 under /c/ and x86 under /d/. The IE10
        ' entry that follows uses a different host altogether.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 2838727
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/05/Windows6.1-KB2838727-x64_822BD31C68D8819A2C5613BD4F4A9F19C27C9061.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/05/Windows6.1-KB2838727-x86_AA813BF9184919F457EDD1CA1C51CFD21697286C.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2838727
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/05/ie9-windows6.1-kb2838727-x64_DF8D60654CAD30B30E255993A6BE3A3567D10B3D.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/05/ie9-windows6.1-kb2838727-x86_ADC234E7FE434AF83EF9967D378CB9CD19F8F6E9.msu"

        ' The IE10 variant of 2838727 comes from download.microsoft.com rather than
        ' download.windowsupdate.com. Unlike the IE8 and IE9 entries above it, its two files sit
        ' in different folders.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).Nr = 2838727
        ' These names begin IE10-Windows6.1-KB in capitals, while windowsupdate IE10 names, such
        ' as the one for 2846071, begin ie10-windows6.1-kb. A case-sensitive test for an ie10-
        ' prefix finds one form and misses the other.
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/9/C/D/9CD3C7D5-D485-457D-BAF6-C4CDBA315425/IE10-Windows6.1-KB2838727-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/4/B/E/4BEAC1D8-32E6-4973-B9EB-0BF67D994FD7/IE10-Windows6.1-KB2838727-x86.msu"

        ' This IE9 hotfix link for 2839111 uses a path of another shape, with no Fix folder and no
        ' 7600 segment. 2815802 above differs as well. hotfixv4 links therefore cannot all be
        ' built from one template.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2839111
        ' After the product folder, this path has latest/IEOESE_43511/1.000 where the usual path
        ' has sp2, a Fix folder and 7600. The 2815802 IE9 path has sp1/471188/7600 instead. So
        ' even the two IE9 hotfix links in this routine have different shapes.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%209%20for%20Windows%207%20or%20Server%202008%20R2/latest/IEOESE_43511/1.000/free/468615_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%209%20for%20Windows%207%20or%20Server%202008%20R2/latest/IEOESE_43511/1.000/free/468616_intl_i386_zip.exe"

        ' 2839149 is server-only, and no linked variant follows it; the next block is 2839217.
        ' Like 2800213 and 2824408, it is a number for which this routine stores only the flag.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2839149
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2839217
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix429056/7600/free/463554_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix429056/7600/free/463551_intl_i386_zip.exe"

        ' 2839229 lists only a 32-bit link and marks x64 with "no download link". Unlike 2812416,
        ' no second variant follows with a 64-bit link, so this routine gives 64-bit systems no
        ' direct link for this number.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2839229
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/05/windows6.1-kb2839229-x86_15b0f7687898c3d41fd191743b8ae2fcd25d1c48.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2839894
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/05/windows6.1-kb2839894-x64_3a803245352c31cadf1e691308653b672db95fc6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/05/windows6.1-kb2839894-x86_c77a4114301226081cb4fb5f0ba95eaf20fd680c.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2840149
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/04/windows6.1-kb2840149-x64_753747776a2cd6d81ef4c9b0b945c116e480fe83.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/04/windows6.1-kb2840149-x86_ca80b6689ad97ea0d3ae81acfbfdb01dbc8ba18f.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2840631
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/06/windows6.1-kb2840631-x64_7d86527ca72d6fd1bb59a6df80126d568867c48b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/06/windows6.1-kb2840631-x86_d92c8e47b77676ed5ff3a0a4ce41b5cbbc3aeaa4.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2840947
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix427218/7600/free/463377_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix427218/7600/free/463126_intl_i386_zip.exe"

        ' 2841134 is keyed by ver "IE11 INSTALL" and is the only entry in this routine that sets
        ' cab. Its links are go.microsoft.com/fwlink redirects that carry a LinkID instead of a
        ' file path, so no file name can be read from either URL.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "IE11 INSTALL"
        Direct_Link(AnzDirectLinks).Nr = 2841134
        ' The two redirects differ only in the LinkID number, 299197 for x64 and 299198 for x86.
        ' Swapping them would send each architecture to the other's target, and nothing else in
        ' the URL would show the swap.
        Direct_Link(AnzDirectLinks).x64 = "http://go.microsoft.com/fwlink/?LinkID=299197"
        Direct_Link(AnzDirectLinks).x86 = "http://go.microsoft.com/fwlink/?LinkID=299198"
        Direct_Link(AnzDirectLinks).cab = True

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2842230
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix467402/7600/free/463984_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix467402/7600/free/463983_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2842986
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix428798/7600/free/462666_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix428798/7600/free/462658_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2843376
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449168/7600/free/463613_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449168/7600/free/463611_intl_i386_zip.exe"

        ' 2843630 appears only as ver "3", and its file names carry the matching -v3- tag.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2843630
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/02/windows6.1-kb2843630-v3-x64_c09a116ad2c934ab80ce818ecc0a72953495c4b2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/02/windows6.1-kb2843630-v3-x86_ca6936c2c75da01b03895fbdddbc94b8f137d7c0.msu"

        ' Both variants of 2843638 have only a 64-bit link. x86 is an empty string in each and the
        ' server-only flag is not set. 2843639 below is the same.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2843638
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/Windows6.1-KB2843638-x64_8B9E65AAA748E27C227CA337BB241232B25FC4AC.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' The ver "2" entry of 2843638 has the -v2- tag and lower case, while the base entry is
        ' capitalised with an upper-case suffix. Both entries are x64-only under /d/ in secu.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2843638
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/08/windows6.1-kb2843638-v2-x64_c4655030d421c21e4494e563b716d1235954725c.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2843639
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/Windows6.1-KB2843639-x64_97599B5D021362506463273C4041226A090E5823.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2844009
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix438806/7600/free/463125_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix438806/7600/free/463124_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2844286
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/06/Windows6.1-KB2844286-x64_33F70B74FACF9D9E0D9546841D654CC040BEFFB7.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/06/Windows6.1-KB2844286-x86_E838026AE4873123B19532529FB545EE5195AE15.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' The ver "2" link of 2844286 is in a different folder from the base link and differs in
        ' case and tag as well. Both entries have full links for each architecture under /d/.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2844286
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2844286-v2-x64_283c93c83812bbf27f79e8b3a35dc7940e25eab7.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2844286-v2-x86_b57ea998256955546729576b97921337a539b09c.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' 2845145 lists only an x64 link, from Fix421517, and has no other variant here.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2845145
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421517/7600/free/463120_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2845187
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/06/windows6.1-kb2845187-x64_08273b189a91bcd0e6122fa7ec1315000c2c03c5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/06/windows6.1-kb2845187-x86_828bac72f7a1dbf008d1d262ed47216bf5ead903.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' 2845624 lists only x64, while 2845626 in the next slot lists both. Two numbers only two
        ' apart can differ in which architectures they cover.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2845624
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix450490/7600/free/464405_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2845626
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449908/7600/free/463605_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449908/7600/free/463610_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2845690
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/05/windows6.1-kb2845690-x64_52b247b6f26274446130d03dcb44934615c63a30.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/05/windows6.1-kb2845690-x86_28513caa8ae04bc7875cfddc48010f6c2a808837.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' The IE8 name of 2846071 is lower case, windows6.1-kb, yet its suffix is upper case, the
        ' same mix as the IE8 names of 2809289 and 2847204. The IE8 names of 2817183, 2829530 and
        ' 2838727 are capitalised instead.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 2846071
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/06/windows6.1-kb2846071-x64_89346C6213C7297603AAF9BB6A0B9854F42401AF.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/06/windows6.1-kb2846071-x86_292BBC0DBA2ABBB23C51444E0063DD54BDF1B6B5.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2846071
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/06/ie9-windows6.1-kb2846071-x64_3BAD71196C71C2F16FC6695D9987EE557786E725.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/06/ie9-windows6.1-kb2846071-x86_438BA6A71D99DB8B73353CE11907F064794D91C9.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).Nr = 2846071
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/06/ie10-windows6.1-kb2846071-x64_DCFE3C8B654F7CCAD51B57C58D9D03A4024C05D7.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/06/ie10-windows6.1-kb2846071-x86_120E95DA2D32C887D274E276F0506CD723641730.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2846226
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465436/7600/free/463657_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465436/7600/free/463658_intl_i386_zip.exe"

        ' 2846340 has three entries: a server-only base, then "2" and "3", each with direct links
        ' in its own Fix folder (Fix469689 and Fix501433). Each variant is a separate entry keyed
        ' by its ver.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2846340
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2846340
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix469689/7600/free/465271_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix469689/7600/free/465267_intl_i386_zip.exe"

        ' Slot N + 181. The third 2846340 entry, ver "3", carries the files from Fix501433. With
        ' the server-only base in N + 179 and ver "2" in N + 180, all three variants sit together.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2846340
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501433/7600/free/474432_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501433/7600/free/474430_intl_i386_zip.exe"

        ' 2846602 exists only as ver "2" and only for x64, the same shape as 2815716, 2825036 and
        ' 2848443.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2846602
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix462725/7600/free/463205_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' 2846725 is split by architecture in the same way as 2812416. The "" entry holds only the
        ' 32-bit link and marks x64 with "no download link", and the "2" entry below holds only
        ' the 64-bit link. Both files come from the Fix464151 folder.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2846725
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix464151/7600/free/464271_intl_i386_zip.exe"

        ' This is the 64-bit half of 2846725; its x86 field holds the marker text instead of a
        ' link.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2846725
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix464151/7600/free/464272_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.2"
        Direct_Link(AnzDirectLinks).Nr = 2846960
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.3"
        Direct_Link(AnzDirectLinks).Nr = 2846960
        ' The linked 2846960 entry has /d/ and updt with lower-case names and no -v tag, which
        ' fits its empty ver.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/09/windows6.1-kb2846960-x64_74e9802d9f01c66514dd5e2183d984f7f4f9365a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/09/windows6.1-kb2846960-x86_1c6ef4550a2c9dc18af05019d21d2a846a1368d1.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2847018
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix455131/7600/free/463531_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix455131/7600/free/463530_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' 2847077 is capitalised with an upper-case suffix, under /d/ in updt, with both
        ' architectures present.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2847077
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/12/Windows6.1-KB2847077-x64_747E6019F27FD334D0B49F9A4C527913A9A123D1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/12/Windows6.1-KB2847077-x86_1C4D296487C65D84DB7A0867A6D18BF62F8F5E23.msu"

        ' 2847204 has IE8 and IE9 variants only. Unlike 2809289, 2817183, 2829530, 2838727 and
        ' 2846071, no IE10 entry exists for it here.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 2847204
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/05/windows6.1-kb2847204-x64_AEE096621ABE940ADB279FD1D969BF71D027A70D.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/05/windows6.1-kb2847204-x86_6A1F0449E53F52E9745B42D101B3FEBDCEEA53DE.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' Slot N + 190, the last entry with a browser tag in this routine. Since 2847204 has no
        ' IE10 entry, a lookup for ver "IE10" with this Nr finds nothing.
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).Nr = 2847204
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/05/ie9-windows6.1-kb2847204-x64_6C8D7B3BDAA23EDAF1C96240DF4270AD8D38632D.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/05/ie9-windows6.1-kb2847204-x86_B76E834F51BCBE5C4C3C335AA87E9B9C4DD86F0A.msu"

        ' 2847295 appears only as ver "3", with links from the Fix452304 folder.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2847295
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix452304/7600/free/463504_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix452304/7600/free/463503_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2847311
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2847311-x64_f46b8ee5162b32784aab9e145d8f1a507054638c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/09/windows6.1-kb2847311-x86_ca238ce2108f884dcfc4ecb108b00d30f18c4465.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2847346
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' Fix527923 is the highest Fix folder number in this routine. It belongs to ver "2" of
        ' 2847346, which sits in slot N + 194 after the server-only base in N + 193.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2847346
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527923/7600/free/482003_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527923/7600/free/482002_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2847521
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix450962/7600/free/463638_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix450962/7600/free/463636_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2847625
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix452950/7600/free/463770_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix452950/7600/free/463767_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2847635
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix444504/7600/free/463604_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix444504/7600/free/463608_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' 2847677 lists only x64, from Fix451573, with x86 left empty and no second variant.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2847677
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix451573/7600/free/463601_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' 2847777 follows the same split: the 32-bit link is here under ver "" and the 64-bit link
        ' is under ver "2" below. Both files come from the Fix450668 folder.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2847777
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix450668/7600/free/464093_intl_i386_zip.exe"

        ' This is the 64-bit half of 2847777; x86 holds the marker text.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2847777
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix450668/7600/free/464094_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' Both links of 2847927 carry /c/ and secu, with lower-case names and suffixes.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2847927
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/06/windows6.1-kb2847927-x64_ece0ef5b536b396fea024abf91ba749d462de86e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/06/windows6.1-kb2847927-x86_331e481338a40ecd1682ee95179e906eccb84757.msu"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2847932
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465007/7600/free/463651_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix465007/7600/free/463650_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' Fix390059 for 2848224 is the lowest Fix folder number in this routine, while Fix527923
        ' belongs to a smaller Nr. Folder numbers and Nr run independently.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2848224
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix390059/7600/free/463553_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix390059/7600/free/463552_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2848321
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426123/7600/free/464465_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426123/7600/free/464464_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' 2848443 is ver "2" only, with only an x64 link. 2848444 right after it has ver "" and is
        ' also x64-only. The two are separate numbers, and neither supplies the other's missing
        ' x86.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2848443
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix425382/7600/free/464320_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2848444
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix462242/7600/free/463600_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2848576
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix452952/7600/free/463771_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix452952/7600/free/463768_intl_i386_zip.exe"

        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        ' This .NET 2.0 path matches 2803752 up to /sp2/. It then has DevDiv1008573 and build
        ' folder 50727.7029, where that entry has DevDiv997011 and 50727.7017. This block is slot
        ' N + 208.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2848802
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1008573/50727.7029/free/464632_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1008573/50727.7029/free/464631_intl_i386_zip.exe"

        ' This is the last entry of the range. Throughout the routine, Nr values rise from block
        ' to block. Within one Nr, the base or lower variant comes before higher ones, and IE8
        ' before IE9 before IE10. Nothing inside this routine depends on that order.
        MainProgram.AnzDirectLinks = MainProgram.AnzDirectLinks + 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2849470
        ' After this block the counter equals N + 209, which is also the index of this last entry.
        ' Right after the routine returns, Direct_Link(AnzDirectLinks) holds Nr 2849470 with these
        ' two /d/ secu links.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2849470-x64_3d6090b917b8f8192c20aec16e5386279ec8ee96.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/07/windows6.1-kb2849470-x86_3430863c31967c1b25a7efbd30a42f901bcff690.msu"


    End Sub
End Module
