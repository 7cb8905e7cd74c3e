Partial Module DownloadLinks
    ''' <summary>
    ''' Appends one catalogue row per block to Direct_Link. Each block first raises AnzDirectLinks
    ''' and then fills the slot at that index, so after any block the counter names the slot just
    ''' written, not the next free one. There are 216 blocks. If AnzDirectLinks is N on entry, the
    ''' rows land in slots N + 1 through N + 216, and the counter is N + 216 on exit. Direct_Link
    ''' must already have a slot at every one of those indexes, because nothing here grows it.
    ''' Nothing here resets the counter or checks for rows already present, so a second call appends
    ''' all 216 rows again as duplicates.
    ''' </summary>
    Public Sub Get_Direct_Links_275()

        ' Rows run in ascending Nr order, from 2750090 here to 2799926 at the end. Rows that share
        ' an Nr sit next to each other, ordered "", "2", "3" or IE8, IE9, IE10. A new row can go
        ' in at its numeric place without renumbering anything, because the slot index comes from
        ' the counter, not from the position in the text. If the count starts at 0, this first row
        ' goes to slot 1.
        AnzDirectLinks += 1
        ' Writing ver as the empty string marks this as the untagged row for its Nr and overwrites
        ' any tag the slot already held. Without this write, the slot's earlier ver would stay in
        ' place, as it does for the three blocks that skip the write further down.
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr holds the bare digits. In the .msu names further down, the same digits appear after
        ' kb or KB, but this row's _zip.exe links do not contain 2750090 at all. For this row, Nr
        ' is the only place the number appears.
        Direct_Link(AnzDirectLinks).Nr = 2750090
        ' The x64 and x86 _zip.exe names carry unrelated serials: 452585 against 452584 here, and
        ' 452847 against 452766 for 2752370. One link cannot be worked out from the other, so both
        ' must be copied in full.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix408533/7600/free/452585_intl_x64_zip.exe"
        ' In _zip.exe rows the x86 field names its file with i386, not x86. A search for the text
        ' x86 inside this link finds nothing. Both files sit in the same Fix408533 folder, and
        ' only the file number and the architecture label differ.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix408533/7600/free/452584_intl_i386_zip.exe"

        ' The counter is raised before it is used as an index. If indexing fails here, the counter
        ' already counts a slot that received nothing. With the counter at N on entry, this second
        ' block fills slot N + 2, so N = 0 gives slot 2. Its x64 file 453432 is one above the x86
        ' file 453431.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2750396
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410802/7600/free/453432_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410802/7600/free/453431_intl_i386_zip.exe"

        ' This is slot N + 3. The x64 number 452779 is four above the x86 number 452775, so the
        ' one-step gap in the row above is not a rule that could be used to build one link from
        ' the other.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2750692
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix407605/7600/free/452779_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix407605/7600/free/452775_intl_i386_zip.exe"

        ' This is slot N + 4 and the first .msu row. The file name carries the Nr digits after a
        ' lowercase kb and ends in a long hexadecimal suffix after the architecture tag.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2750820
        ' Only an x64 link is given, and x86 is the empty string. This file uses two markers for
        ' an architecture with no file: the empty string and the literal text "no download link".
        ' They are different strings, so a comparison against one will not match the other.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/01/windows6.1-kb2750820-x64_abc37b8e13fae7252ac07422a3ca703d602368a8.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 5. Both .msu links share one folder path and differ in the architecture
        ' tag and the suffix after it. .msu names say x86 where the _zip.exe rows say i386, so the
        ' label depends on the file type.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2750841
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/11/windows6.1-kb2750841-x64_bb08f9dbac0d72f1227b362ee503deda2f3dceb6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/11/windows6.1-kb2750841-x86_e7863547b2b41fc18bc4c576e822107655747981.msu"

        ' This is slot N + 6. It has the same two-file .msu layout as 2750841, but the category
        ' segment of its folder is htfx instead of updt, so the folder part changes from row to
        ' row as well as the file name.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2751211
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/04/windows6.1-kb2751211-x64_c3fe6a59c180a5eba99c9a715f15f22304c8d5df.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/04/windows6.1-kb2751211-x86_1af7e779577c5089aef9f6493575ddfd703b6da6.msu"

        ' This is slot N + 7, a _zip.exe pair in Fix410216. The x64 file 452560 and the x86 file
        ' 452558 differ by two.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2751383
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410216/7600/free/452560_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410216/7600/free/452558_intl_i386_zip.exe"

        ' This is slot N + 8. 2751386 is only three above 2751383 in Nr, yet its folder is
        ' Fix409321, lower than the Fix410216 of the row above, so the Fix folder numbers do not
        ' rise with Nr.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2751386
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix409321/7600/free/452565_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix409321/7600/free/452564_intl_i386_zip.exe"

        ' This is slot N + 9. Here the x86 file 452717 is five above the x64 file 452712, the
        ' reverse of the rows above, so which architecture has the larger number changes from row
        ' to row.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2751389
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix409049/7600/free/452712_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix409049/7600/free/452717_intl_i386_zip.exe"

        ' This is slot N + 10, a plain _zip.exe pair in Fix408221 with x64 452782 and x86 452781.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2751855
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix408221/7600/free/452782_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix408221/7600/free/452781_intl_i386_zip.exe"

        ' This is slot N + 11. These two links use https, while the .msu links of the other hosts
        ' in this stretch use http. The scheme is part of each string and is stored as typed.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2752161
        ' The two .msu links sit under different download folder IDs. For 2790621 further down,
        ' both share one folder, so the folder part of one link cannot be assumed for the other.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/E/8/7/E8776CF9-27DC-4FB9-8C49-2F47E85B3B6F/Windows6.1-KB2752161-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/7/4/1/74173545-77AB-445A-8D49-DACD78CD68FD/Windows6.1-KB2752161-x86.msu"

        ' This is slot N + 12, an x64-only _zip.exe row in Fix409285.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2752183
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix409285/7600/free/452542_intl_x64_zip.exe"
        ' This row has an x64 link only. The x86 field is written as the empty string rather than
        ' left out, so it cannot keep text from an earlier use of the slot.
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 13, with x64 452683 and x86 452682 in Fix403744.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2752259
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix403744/7600/free/452683_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix403744/7600/free/452682_intl_i386_zip.exe"

        ' This is slot N + 14. Like 2752183, this x64-only row marks the missing side with the
        ' empty string rather than the "no download link" text.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2752274
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410133/7600/free/452730_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 15, a _zip.exe pair in Fix410391.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2752370
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410391/7600/free/452847_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410391/7600/free/452766_intl_i386_zip.exe"

        ' This is slot N + 16, with x64 452861 and x86 452860 in Fix407282.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2752407
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix407282/7600/free/452861_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix407282/7600/free/452860_intl_i386_zip.exe"

        ' This is slot N + 17. The x86 number 453700 is two above the x64 number 453698, so the
        ' lower number is not tied to either architecture.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2752538
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix413613/7600/free/453698_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix413613/7600/free/453700_intl_i386_zip.exe"

        ' This is slot N + 18. The x64 file 452583 is three above the x86 file 452580, and both
        ' are in Fix409477.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2752618
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix409477/7600/free/452583_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix409477/7600/free/452580_intl_i386_zip.exe"

        ' This is slot N + 19, the ver "" row of 2753842. Its file names start with an uppercase
        ' Windows6.1-KB and end in an uppercase hexadecimal suffix, while the ver "2" row below is
        ' all lowercase. Each string is stored exactly as typed, so case differences between rows
        ' stay in the data.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2753842
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/11/Windows6.1-KB2753842-x64_6A339ED6C17EFEBFE670E71F0559B3130BC935A3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/11/Windows6.1-KB2753842-x86_7AC7AF283796DE74F02EF09D98B01020914A1420.msu"

        ' Nr 2753842 appears twice, and only ver tells the two rows apart. The ver "2" links point
        ' at files whose names carry -v2-, while the ver "" links point at files without it.
        ' Changing ver on either row merges them under one tag.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' Nr repeats the value of the row above. Together with ver "2", this makes slot N + 20 a
        ' second entry for the same number. Its links also sit in a different folder from the
        ' first row's, so the folder cannot be carried over when one of the two is edited.
        Direct_Link(AnzDirectLinks).Nr = 2753842
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/windows6.1-kb2753842-v2-x64_6575ac1bd7e97711f8d6ee208e2038fa64728a77.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/windows6.1-kb2753842-v2-x86_b45b01ceea6fbce933688fe1d32a038075a100d7.msu"

        ' This is slot N + 21, with x64 452714 and x86 452718 in Fix403540. The x86 number is four
        ' above.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2754035
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix403540/7600/free/452714_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix403540/7600/free/452718_intl_i386_zip.exe"

        ' This is slot N + 22. The two file numbers, 456116 and 456190, are 74 apart, so neither
        ' can be computed from the other.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2754704
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix418996/7600/free/456116_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix418996/7600/free/456190_intl_i386_zip.exe"

        ' This is slot N + 23. The x64 file 452769 and the x86 file 452849 are 80 apart in one
        ' Fix410135 folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2754784
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410135/7600/free/452769_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410135/7600/free/452849_intl_i386_zip.exe"

        ' This is slot N + 24. Its x86 file 452839 is lower than its x64 file 452863.
        AnzDirectLinks += 1
        ' 2754804 has only a ver "2" row in this method and no ver "" row. Keep the tag as written
        ' if the links are replaced.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2754804
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410751/7600/free/452863_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410751/7600/free/452839_intl_i386_zip.exe"

        ' This is slot N + 25, with x64 452838 and x86 452774 in Fix408342.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2755105
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix408342/7600/free/452838_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix408342/7600/free/452774_intl_i386_zip.exe"

        ' This is slot N + 26, another x64-only _zip.exe row whose x86 field is the empty string.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2755221
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix404579/7600/free/452850_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 27, a .msu pair in an htfx folder with the same layout as 2751211.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2755625
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/04/windows6.1-kb2755625-x64_27d91a9caab47fc662ed3e06c744e3069ac56ec6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/04/windows6.1-kb2755625-x86_cd78646fca4c242332b871f4ff3575feb702a252.msu"

        ' This is slot N + 28. It uses the same folder as 2755625 just above, and only the kb
        ' digits and the suffixes differ between the two rows.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2756041
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/04/windows6.1-kb2756041-x64_03dcff87fac460ed52d1afbf002bb18c7aa4b2b4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/04/windows6.1-kb2756041-x86_55e20902b4c8c70bcdde9c8b6803485e5eaeaa59.msu"

        ' This is slot N + 29. The folder after the dashed segment is DevDiv985828 rather than a
        ' Fix folder, and the pair of files is 454097 for x64 and 454096 for x86.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2756198
        ' This path holds a typographic dash, a comma and parentheses typed as they stand, while
        ' the spaces are written as %20. Retyping the dash as a plain hyphen, or encoding the
        ' other characters differently, gives a different path.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv985828/50727.5738/free/454097_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv985828/50727.5738/free/454096_intl_i386_zip.exe"

        ' This is slot N + 30. The x64 file 453220 is one below the x86 file 453221, and both are
        ' in Fix412349.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2756263
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix412349/7600/free/453220_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix412349/7600/free/453221_intl_i386_zip.exe"

        ' This is slot N + 31, with x64 453050 and x86 453049 in Fix414125.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2756651
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix414125/7600/free/453050_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix414125/7600/free/453049_intl_i386_zip.exe"

        ' This is slot N + 32. Its links are the first in this method with a uprl category
        ' segment.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2756822
        ' The x64 and x86 .msu files of 2756822 sit in different folders, so the folder part of
        ' one link cannot be reused for the other.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/uprl/2012/10/windows6.1-kb2756822-x64_0c9661a559c64b8f1b9728f5b3daa18828895831.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/uprl/2012/09/windows6.1-kb2756822-x86_faf2467dc53eb96cf7d85f73fe65cb9541ea6ccc.msu"

        ' This is slot N + 33, a lowercase .msu pair in a secu folder, with both files in one
        ' folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2756921
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/windows6.1-kb2756921-x64_3e73b76bba39160452e2c3ef8fdf134f9d0615c5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/windows6.1-kb2756921-x86_f502ce7a8f78cb75bda630955f6e52490d62e591.msu"

        ' This is slot N + 34, with x64 453313 and x86 453314 in Fix412780.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2756999
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix412780/7600/free/453313_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix412780/7600/free/453314_intl_i386_zip.exe"

        ' This is slot N + 35. The .cab link uses a host name with an extra au. prefix, unlike the
        ' .msu links above it, and that prefix is kept exactly as typed.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2757007
        ' This row holds an x64 .cab link only. It sets cab = True and allways_use_this_link =
        ' True explicitly. Blocks that do not write these two fields leave them as the slot
        ' already holds them.
        Direct_Link(AnzDirectLinks).x64 = "http://au.download.windowsupdate.com/msdownload/update/software/uprl/2012/12/windows6.1-kb2757007-x64_269ead636e045bfe764700b4a683d5b369a4489c.cab"
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).cab = True
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        ' This is slot N + 36. Its host carries the same au. prefix as the .cab row above.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2757011
        ' This row follows the same layout as 2757007 just above: x64 .cab only, x86 empty, and
        ' both flags written True.
        Direct_Link(AnzDirectLinks).x64 = "http://au.download.windowsupdate.com/msdownload/update/software/uprl/2012/12/windows6.1-kb2757011-x64_d01351ef77faa57aff72b862902b847155f7da52.cab"
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).cab = True
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        ' This is slot N + 37. Its .msu link uses the plain host without the au. prefix of the two
        ' .cab rows above, although it sits in the same uprl category.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2757013
        ' cab is written as False for this .msu row instead of being left out, so it cannot
        ' inherit a True from earlier contents of the slot. allways_use_this_link is still set
        ' True.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/uprl/2012/12/windows6.1-kb2757013-x64_d2a566c1f02b3f88a72a5a64afabe38265f06696.msu"
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).cab = False
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        ' This is slot N + 38. Both link fields are written even though no file exists, so nothing
        ' from the slot's earlier contents survives in x64 or x86.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2757014
        ' Neither architecture has a file here. Both fields hold the literal "no download link",
        ' not the empty string.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        ' This is slot N + 39, an x64 _zip.exe row in Fix395677.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2757588
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix395677/7600/free/453277_intl_x64_zip.exe"
        ' The x86 side uses the "no download link" text, while the x64 side has a link.
        Direct_Link(AnzDirectLinks).x86 = "no download link"
        ' cab is written True although the x64 link here ends in _zip.exe. The flag is set per row
        ' and does not follow from the link's file type, so code reading cab cannot assume the
        ' link ends in .cab. allways_use_this_link is not written in this block.
        Direct_Link(AnzDirectLinks).cab = True

        ' This is slot N + 40, a lowercase secu .msu pair. This block writes neither cab nor
        ' allways_use_this_link, so both keep whatever the slot held before this method ran.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2757638
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/windows6.1-kb2757638-x64_0cb4653ffab002f8b1966c5a2539d2cc65ce0c73.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/windows6.1-kb2757638-x86_d767a35f05ebd6e0b58806a5c7115e906ddb5002.msu"

        ' This is slot N + 41, with x64 454010 and x86 454009 in Fix408434.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2757702
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix408434/7600/free/454010_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix408434/7600/free/454009_intl_i386_zip.exe"

        ' This is slot N + 42. This download-center link uses http, while the other
        ' download-center links in this method use https.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2757760
        ' This single .msi serves both architectures, so the next line copies it.
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/D/F/6/DF604508-19DB-4CA1-8792-51B58F31E9FE/MicrosoftFixit50939.msi"
        ' x86 reads x64 at the moment this line runs. Editing the literal on the line above
        ' therefore changes both fields. A later assignment to x64 alone would leave x86 holding
        ' the old value.
        Direct_Link(AnzDirectLinks).x86 = Direct_Link(AnzDirectLinks).x64

        ' This is slot N + 43. Like 2752161, the two https .msu files sit under different folder
        ' IDs, so each link is copied whole.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2757817
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/8/0/9/809D7026-D0F4-406E-ACDB-99E306A56A54/Windows6.1-KB2757817-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/7/6/9/76997CAE-080B-403F-9290-D53FEF387A1E/Windows6.1-KB2757817-x86.msu"

        ' This is slot N + 44. Its file name starts with msxml4- instead of windows6.1-kb and ends
        ' in .exe, so it does not follow the naming of the .msu rows around it.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2758694
        ' This msxml4 package is one .exe for both architectures. As with 2757760, x86 is taken
        ' from x64 at this point.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/msxml4-kb2758694-enu_24abccbcceaf5bea9c3e34ff1f64c2aa3d57e308.exe"
        Direct_Link(AnzDirectLinks).x86 = Direct_Link(AnzDirectLinks).x64

        ' This is slot N + 45, a lowercase secu .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2758857
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/10/windows6.1-kb2758857-x64_b717b4e2168ab84dda2eb17c71a4a1adee502ba6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/10/windows6.1-kb2758857-x86_48f788c1ff97e942eb12358a21abdc40d8b24b8d.msu"

        ' This is slot N + 46, with x64 453917 and x86 453913 in Fix410233.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2758949
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410233/7600/free/453917_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410233/7600/free/453913_intl_i386_zip.exe"

        ' This is slot N + 47.
        AnzDirectLinks += 1
        ' 2760730 has only a ver "2" row, and the file names carry -v2-.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2760730
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/12/windows6.1-kb2760730-v2-x64_f81ebb1bd8c07fb793c98ab1aebb2e68986b9e52.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/12/windows6.1-kb2760730-v2-x86_6d52a07561a82d3cbab39317f741f36a67e8dcec.msu"

        ' This is slot N + 48, an updt .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2761217
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/11/windows6.1-kb2761217-x64_50d02b8fe1321e36a33545d7350730ced229d15a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/11/windows6.1-kb2761217-x86_b480557292b2a27b39c7b9bcfa66374473a94254.msu"

        ' This is slot N + 49, a secu .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2761226
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/10/windows6.1-kb2761226-x64_fd352ee3882b20ef1331201e29d7bfdca247e8f1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/10/windows6.1-kb2761226-x86_469c44e94829082c554075f1118c3cdf934eddb1.msu"

        ' This is slot N + 50. 2761451 has just this IE9 row here, with no IE8 or IE10 row next to
        ' it.
        AnzDirectLinks += 1
        ' In the IE rows, Nr is written before ver. The order of the two assignments has no
        ' effect, because nothing reads the slot between them.
        Direct_Link(AnzDirectLinks).Nr = 2761451
        ' ver holds the browser tag here instead of a revision number. The file names begin with
        ' IE9- to match it.
        Direct_Link(AnzDirectLinks).ver = "IE9"
        ' The IE9- prefix here is uppercase and is followed by an uppercase Windows6.1-KB, while
        ' the 2761465 IE9 row below uses a lowercase ie9-. The prefix case is not uniform across
        ' rows and is stored as typed.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/10/IE9-Windows6.1-KB2761451-x64_91F0B2C4D1989BEE3A2C46F7E66070FBDBCAF0EF.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/10/IE9-Windows6.1-KB2761451-x86_1C9D83123B697264622B146D2B0545E5F072A00A.msu"

        ' This is slot N + 51, the first of three consecutive 2761465 slots, N + 51 to N + 53.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2761465
        ' Nr 2761465 has three rows, one per browser tag. Only the IE9 and IE10 files carry an
        ' ie9- or ie10- prefix, while the IE8 file name has no prefix.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/11/windows6.1-kb2761465-x64_76BB512CAD6C78BED3C45B61076FB1F44265CD96.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/11/windows6.1-kb2761465-x86_563F95C5FC26F9A8DBEFA3F628E3C6F95896D3D8.msu"

        ' This is slot N + 52. Its Nr is repeated, and the ver tag alone sets it apart from the
        ' IE8 row at N + 51.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2761465
        ' This is the second of the three 2761465 rows. Its links differ from the IE8 row above
        ' only by the ie9- name prefix and the serial part.
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/11/ie9-windows6.1-kb2761465-x64_EBDC068D4592675866A6175074EFE10616C41AF1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/11/ie9-windows6.1-kb2761465-x86_831612438B063FEC0069F2021E0E334D0ECEF959.msu"

        ' This is slot N + 53. The IE10 links sit in a different folder from the IE8 and IE9 links
        ' of the same Nr, so the folder cannot be copied from them.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2761465
        ' This is the IE10 row of 2761465. Its file names are in lowercase, unlike the two rows
        ' above, and the string must be kept exactly as written.
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/ie10-windows6.1-kb2761465-x64_5a4ab07caaee6048698632bf0edbef6579b3805b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/ie10-windows6.1-kb2761465-x86_54473b501a0382331c549772ef61713df62176f9.msu"

        ' This is slot N + 54, an x64-only row whose file sits in Fix405797.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2761544
        ' This row has an x64 _zip.exe only, with the x86 field empty.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix405797/7600/free/453869_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 55, with x64 454111 and x86 454110 in Fix411970.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2761645
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411970/7600/free/454111_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411970/7600/free/454110_intl_i386_zip.exe"

        ' This is slot N + 56, with x64 453403 and x86 453402 in Fix410340.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2761774
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410340/7600/free/453403_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410340/7600/free/453402_intl_i386_zip.exe"

        ' This is slot N + 57. Here the x86 file 454611 is one above the x64 file 454610.
        AnzDirectLinks += 1
        ' 2761832 has only a ver "2" row in this method.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2761832
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix407800/7600/free/454610_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix407800/7600/free/454611_intl_i386_zip.exe"

        ' This is slot N + 58, the first of the three 2761922 slots, N + 58 to N + 60.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2761922
        ' Both links are empty and the row carries only_on_BRITENIX_server = True. The same holds
        ' for the ver "2" row that follows.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This is slot N + 59. Nr and the empty links repeat the row above, and only the ver tag
        ' "2" sets it apart.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2761922
        ' This is the second of the three 2761922 rows. It has no links either and is again
        ' flagged only_on_BRITENIX_server.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This is slot N + 60. Its Fix523822 folder and 478773 file number are well above those of
        ' the rows around it, so the link cannot be guessed from its neighbours.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2761922
        ' The ver "3" row of 2761922 does not write only_on_BRITENIX_server. It keeps whatever that
        ' field already holds in the slot and does not take the True set on the two rows above. It
        ' has an x64 link only.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523822/7600/free/478773_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 61.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2761936
        ' This row has empty links together with cab = True and only_on_BRITENIX_server = True. It
        ' is the only row in this method that sets both of those flags.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).cab = True
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This is slot N + 62. A test of whether ver starts with "IE8" would match this row, while
        ' a test for equality with "IE8" would not.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2762808
        ' ver combines the browser and the revision in one string. A test for exactly "IE8" or
        ' exactly "2" will not match "IE8 v2".
        Direct_Link(AnzDirectLinks).ver = "IE8 v2"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix417966/7600/free/455262_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix417966/7600/free/455291_intl_i386_zip.exe"

        ' This is slot N + 63. The IE9 row of 2762808 has a plain tag without the v2 part carried
        ' by the IE8 v2 row just above.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2762808
        Direct_Link(AnzDirectLinks).ver = "IE9"
        ' The x64 and x86 paths of this IE9 row differ in more than the architecture part: the
        ' folder names and version segments differ too. Each link has to be kept as a whole.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%209%20for%20Windows%207%20or%20Server%202008%20R2/sp1/471039/7600/free/465465_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%209%20for%20Windows%207%20or%20Server%202008%20R2/latest/43722/1.000/free/467824_intl_i386_zip.exe"

        ' This is slot N + 64, an updt .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2762895
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/11/windows6.1-kb2762895-x64_780def5ff2f30a418eae8ccdeffb4d70d1f096e9.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/11/windows6.1-kb2762895-x86_7776335a3c7acbf4fafe81709bf03d38fceaf686.msu"

        ' This is slot N + 65, with x64 453435 and x86 453436 in Fix410209.
        AnzDirectLinks += 1
        ' 2763342 has only a ver "2" row.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2763342
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410209/7600/free/453435_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410209/7600/free/453436_intl_i386_zip.exe"

        ' This is slot N + 66. Its links share the folder used by 2762895 two rows up, and only
        ' the kb digits and suffixes differ.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2763523
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/11/windows6.1-kb2763523-x64_54e9869a30c7f35f3b09ded178843c9514f753e5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/11/windows6.1-kb2763523-x86_a1c254f668f6017eefe1134a9a2cc0c86b823e32.msu"

        ' This is slot N + 67, with x64 453419 and x86 453422 in Fix410786.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2763973
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410786/7600/free/453419_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410786/7600/free/453422_intl_i386_zip.exe"

        ' This is slot N + 68, with x64 453440 and x86 453439 in Fix411544.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2764302
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411544/7600/free/453440_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411544/7600/free/453439_intl_i386_zip.exe"

        ' This is slot N + 69, with x64 454279 and x86 454278 in Fix405280.
        AnzDirectLinks += 1
        ' 2764305 has only a ver "2" row.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2764305
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix405280/7600/free/454279_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix405280/7600/free/454278_intl_i386_zip.exe"

        ' This is slot N + 70, with x64 453566 and x86 453567 in Fix414203.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2765067
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix414203/7600/free/453566_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix414203/7600/free/453567_intl_i386_zip.exe"

        ' This is slot N + 71, with x64 453695 and x86 453693 in Fix411856.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2765546
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411856/7600/free/453695_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411856/7600/free/453693_intl_i386_zip.exe"

        ' This is slot N + 72.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2765809
        ' This x64-only .msu row leaves x86 empty.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/11/windows6.1-kb2765809-x64_0edd55c381ad702d282579c03d5d3de5299147ac.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 73. The files are 456203 and 456234, 31 apart. 2767652 and 2767671
        ' below are 19 apart in Nr, but their folders, Fix413763 and Fix404760, are far apart.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2767652
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix413763/7600/free/456203_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix413763/7600/free/456234_intl_i386_zip.exe"

        ' This is slot N + 74, with x64 453696 and x86 453692 in Fix404760.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2767671
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix404760/7600/free/453696_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix404760/7600/free/453692_intl_i386_zip.exe"

        ' This is slot N + 75, with x64 456194 and x86 456186 in Fix410211.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2768486
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410211/7600/free/456194_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410211/7600/free/456186_intl_i386_zip.exe"

        ' This is slot N + 76.
        AnzDirectLinks += 1
        ' 2768492 starts at ver "3". This method has no ver "" or "2" rows for it.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2768492
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411406/7600/free/455276_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411406/7600/free/455294_intl_i386_zip.exe"

        ' This is slot N + 77, with x64 453916 and x86 453912 in Fix412754.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2768494
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix412754/7600/free/453916_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix412754/7600/free/453912_intl_i386_zip.exe"

        ' This is slot N + 78, with x64 453719 and x86 453718 in Fix412285.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2768523
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix412285/7600/free/453719_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix412285/7600/free/453718_intl_i386_zip.exe"

        ' This is slot N + 79, with x64 453923 and x86 453924 in Fix410635.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2768529
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410635/7600/free/453923_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410635/7600/free/453924_intl_i386_zip.exe"

        ' This is slot N + 80, with x64 454079 and x86 454078 in Fix410531.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2768741
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410531/7600/free/454079_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410531/7600/free/454078_intl_i386_zip.exe"

        ' This is slot N + 81, with x64 454220 and x86 454217 in Fix409433.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2769121
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix409433/7600/free/454220_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix409433/7600/free/454217_intl_i386_zip.exe"

        ' This is slot N + 82, with x64 453920 and x86 453919 in Fix411152.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2769359
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411152/7600/free/453920_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411152/7600/free/453919_intl_i386_zip.exe"

        ' This is slot N + 83, a secu .msu pair between two _zip.exe rows. Rows of both kinds mix
        ' in the Nr order, so the file type cannot be told from the position.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2769369
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/windows6.1-kb2769369-x64_711f29a60d1a4bf911ed28a1d1f990c85a3e1043.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/windows6.1-kb2769369-x86_11ec65afaebff01bbf7fbf13ec561d96d2f15fc8.msu"

        ' This is slot N + 84. The x64 file 454242 and the x86 file 454081 are 161 apart.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2769372
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix409619/7600/free/454242_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix409619/7600/free/454081_intl_i386_zip.exe"

        ' This is slot N + 85, with x64 454219 and x86 454216 in Fix408600.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2769478
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix408600/7600/free/454219_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix408600/7600/free/454216_intl_i386_zip.exe"

        ' This is slot N + 86, with x64 454977 and x86 454976 in Fix410437.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2769618
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410437/7600/free/454977_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410437/7600/free/454976_intl_i386_zip.exe"

        ' This is slot N + 87.
        AnzDirectLinks += 1
        ' This IE9 row carries both links and is also flagged only_on_BRITENIX_server. The flag is
        ' written independently of the link fields, so having links here does not clear it.
        Direct_Link(AnzDirectLinks).Nr = 2769660
        Direct_Link(AnzDirectLinks).ver = "IE9"
        ' The folder segments of this IE9 row differ from those of the 2762808 IE9 row, so the
        ' path prefix of one IE9 _zip.exe link cannot be reused for another.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%209%20for%20Windows%207%20or%20Server%202008%20R2/latest/Patch/9.0/free/460699_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%209%20for%20Windows%207%20or%20Server%202008%20R2/latest/Patch/9.0/free/460700_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This is slot N + 88, with x64 454214 and x86 454213 in Fix414226.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2769701
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix414226/7600/free/454214_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix414226/7600/free/454213_intl_i386_zip.exe"

        ' This is slot N + 89, with x64 454075 and x86 454066 in Fix417167.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2769756
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix417167/7600/free/454075_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix417167/7600/free/454066_intl_i386_zip.exe"

        ' This is slot N + 90, with x64 454218 and x86 454215 in Fix412549.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2769790
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix412549/7600/free/454218_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix412549/7600/free/454215_intl_i386_zip.exe"

        ' This is slot N + 91. 2769791 is one above 2769790 in Nr, but the two rows have unrelated
        ' folders, Fix411890 against Fix412549, and files 455225 and 455216.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2769791
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411890/7600/free/455225_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411890/7600/free/455216_intl_i386_zip.exe"

        ' This is slot N + 92, an x64-only row whose file sits in Fix412872.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2770175
        ' This row has an x64 link only.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix412872/7600/free/454226_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 93, with x64 464523 and x86 464522 in Fix449135.
        AnzDirectLinks += 1
        ' 2770436 has only a ver "2" row.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2770436
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449135/7600/free/464523_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix449135/7600/free/464522_intl_i386_zip.exe"

        ' This is slot N + 94, a secu .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2770660
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/11/windows6.1-kb2770660-x64_ad1fefadb0ff6958bd3c7b170921499d91379bdd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/11/windows6.1-kb2770660-x86_e536b7930c06af0a064eae92804702c7fee5186b.msu"

        ' This is slot N + 95, with x64 454355 and x86 454354 in Fix411789.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2771101
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411789/7600/free/454355_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411789/7600/free/454354_intl_i386_zip.exe"

        ' This is slot N + 96, an x64-only row in Fix396977.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2771254
        ' This row has an x64 link only.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix396977/7600/free/455421_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 97, with x64 454646 and x86 454645 in Fix416638.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2772695
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix416638/7600/free/454646_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix416638/7600/free/454645_intl_i386_zip.exe"

        ' This is slot N + 98, a secu .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2772930
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/03/windows6.1-kb2772930-x64_9403763ea19ef448d3fdab0a629c5a04b64e3373.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/03/windows6.1-kb2772930-x86_edb141a17c8194673bbeb0d3ca81704316ff89ad.msu"

        ' This is slot N + 99, an updt .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2773072
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/01/windows6.1-kb2773072-x64_8fb31aa027962522048bfd1d65398561f5232ce7.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/01/windows6.1-kb2773072-x86_2e4f322442fe5f2ca2819f0052b164e9bbcd0f36.msu"

        ' This is slot N + 100.
        AnzDirectLinks += 1
        ' This IE9 row has empty links and only_on_BRITENIX_server = True. No IE8 or IE10 row is
        ' added for 2774251.
        Direct_Link(AnzDirectLinks).Nr = 2774251
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This is slot N + 101.
        AnzDirectLinks += 1
        ' 2775511 has only a ver "2" row, and its file names carry -v2-.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2775511
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/03/windows6.1-kb2775511-v2-x64_ec18cc10e27faf443c17e7a8073c9eba773eb13e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/03/windows6.1-kb2775511-v2-x86_f298cf30fae9f581550d783ac9ad57fcbc7f7587.msu"

        ' This is slot N + 102, an x64-only row in Fix426060.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2776366
        ' This row has an x64 link only.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix426060/7600/free/459056_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 103, with x64 455174 and x86 455166 in Fix415200.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2777201
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix415200/7600/free/455174_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix415200/7600/free/455166_intl_i386_zip.exe"

        ' This is slot N + 104. The Nr digits 2777234 appear as a folder segment in both links
        ' here, which the Fix-numbered _zip.exe rows do not do.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2777234
        Direct_Link(AnzDirectLinks).ver = "IE9"
        ' As with 2762808 IE9, the x64 and x86 folders of this IE9 row differ beyond the
        ' architecture part.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%209%20for%20Windows%207%20or%20Server%202008%20R2/sp1/2777234/2.000/free/467081_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%209%20for%20Windows%207%20or%20Server%202008%20R2/latest/2777234/2.000/free/467082_intl_i386_zip.exe"

        ' This is slot N + 105.
        AnzDirectLinks += 1
        ' 2777403 has only a ver "2" row, with empty links and the only_on_BRITENIX_server flag.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2777403
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This is slot N + 106, the first of the two 2777658 slots, N + 106 and N + 107.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2777658
        ' The two 2777658 rows split the architectures. x86 has a link only under ver "", and x64
        ' has a link only under ver "2". Each row marks the other side "no download link".
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix409065/7600/free/455167_intl_i386_zip.exe"

        ' This is slot N + 107.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2777658
        ' This is the ver "2" half of 2777658. Its x64 file shares the serial folder of the x86
        ' file above but has its own file number.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix409065/7600/free/455175_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        ' This is slot N + 108, a secu .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2778344
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/windows6.1-kb2778344-x64_028db0fdfffe4be7bac13ec113f8f24a1d25c47e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/windows6.1-kb2778344-x86_89a41c2906a4d8f6259951edbd0e1ecd89ede20a.msu"

        ' This is slot N + 109, with x64 455347 and x86 455346 in Fix410368.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2778831
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410368/7600/free/455347_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix410368/7600/free/455346_intl_i386_zip.exe"

        ' This is slot N + 110, with x64 454797 and x86 454798 in Fix406481.
        AnzDirectLinks += 1
        ' 2778834 has only a ver "2" row.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2778834
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix406481/7600/free/454797_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix406481/7600/free/454798_intl_i386_zip.exe"

        ' This is slot N + 111, an x64-only row in Fix412581.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2778863
        ' This row has an x64 link only.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix412581/7600/free/455230_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 112, a secu .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2778930
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/windows6.1-kb2778930-x64_7f142c15bac014d1712ad61b937f6ddd5ffdac4f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/windows6.1-kb2778930-x86_82089eb1f5f5fa19c8085e58dce73fe1472b1ddb.msu"

        ' This is slot N + 113. It uses the same folder as 2778930 just above.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2779030
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/windows6.1-kb2779030-x64_81d49460f65b4696cf6fe72bf5fe1ce13e11bd86.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/windows6.1-kb2779030-x86_1c1b6e693e7f178ac897ddaf9b2f8b9b89c03863.msu"

        ' This is slot N + 114, an x64-only row in Fix409327.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2779069
        ' This row has an x64 link only.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix409327/7600/free/454596_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 115.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2779272
        ' The two .msu links sit under different folder IDs, as with 2752161.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/6/A/D/6AD5E0BD-2467-4141-8541-C5CBBE5E8550/Windows6.1-KB2779272-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/1/1/6/11696698-6550-48A6-9856-8E574D9B75C7/Windows6.1-KB2779272-x86.msu"

        ' This is slot N + 116, a uprl .msu pair whose two files share one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2779562
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/uprl/2012/11/windows6.1-kb2779562-x64_00500bba68479d53cf4b39d12d2f5986d36d0f4e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/uprl/2012/11/windows6.1-kb2779562-x86_56712e4c9f7c2b8c5969e16bc9ef6a077fc8c1f4.msu"

        ' This is slot N + 117, with x64 455211 and x86 455210 in Fix411307.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2780102
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411307/7600/free/455211_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411307/7600/free/455210_intl_i386_zip.exe"

        ' This is slot N + 118.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2780124
        ' Both links are empty and the row carries only_on_BRITENIX_server. 2780130 below has the
        ' same pattern for ver "".
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This is slot N + 119, the ver "" row of 2780130. Its links are empty, while the ver "2"
        ' row at N + 120 has both.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2780130
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This is slot N + 120.
        AnzDirectLinks += 1
        ' The ver "2" row of 2780130 has both links but does not write only_on_BRITENIX_server, so
        ' it keeps the slot's existing value of that field.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2780130
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474661/7600/free/467256_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474661/7600/free/467251_intl_i386_zip.exe"

        ' This is slot N + 121. The x64 file 455263 and the x86 file 455290 are 27 apart.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2780410
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix413145/7600/free/455263_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix413145/7600/free/455290_intl_i386_zip.exe"

        ' This is slot N + 122, with x64 455399 and x86 455396 in Fix416256.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2780444
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix416256/7600/free/455399_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix416256/7600/free/455396_intl_i386_zip.exe"

        ' This is slot N + 123. The files are 455311 and 455285, 26 apart.
        AnzDirectLinks += 1
        ' 2780453 has only a ver "2" row.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2780453
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix413575/7600/free/455311_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix413575/7600/free/455285_intl_i386_zip.exe"

        ' This is slot N + 124, with x64 455552 and x86 455550 in Fix411956.
        AnzDirectLinks += 1
        ' 2780879 starts at ver "3" in this method.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2780879
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411956/7600/free/455552_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix411956/7600/free/455550_intl_i386_zip.exe"

        ' This is slot N + 125. The files are 461855 and 461844, 11 apart.
        AnzDirectLinks += 1
        ' 2781048 has only a ver "2" row.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2781048
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix425218/7600/free/461855_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix425218/7600/free/461844_intl_i386_zip.exe"

        ' This is slot N + 126. The x64 file 457406 is 11 below the x86 file 457417.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2781049
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420114/7600/free/457406_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420114/7600/free/457417_intl_i386_zip.exe"

        ' This is slot N + 127, the first of four blocks with empty links and the
        ' only_on_BRITENIX_server flag, N + 127 to N + 130.
        AnzDirectLinks += 1
        ' ver is not written here or in the next two blocks. These rows keep whatever ver their
        ' slot already holds. 2781278 below writes ver = "" explicitly.
        Direct_Link(AnzDirectLinks).Nr = 2781270
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This is slot N + 128.
        AnzDirectLinks += 1
        ' This row writes no ver, like 2781270 above. Only Nr, the two empty links and the flag
        ' are set.
        Direct_Link(AnzDirectLinks).Nr = 2781272
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This is slot N + 129.
        AnzDirectLinks += 1
        ' This row writes no ver either, so the slot's earlier ver stays in place.
        Direct_Link(AnzDirectLinks).Nr = 2781274
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This is slot N + 130.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' From this row on, ver is written again as "". Empty links and the only_on_BRITENIX_server
        ' flag follow.
        Direct_Link(AnzDirectLinks).Nr = 2781278
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This is slot N + 131, with x64 455440 and x86 455438 in Fix415851.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2781406
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix415851/7600/free/455440_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix415851/7600/free/455438_intl_i386_zip.exe"

        ' This is slot N + 132, with x64 456646 and x86 456645 in Fix419981.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2781498
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix419981/7600/free/456646_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix419981/7600/free/456645_intl_i386_zip.exe"

        ' This is slot N + 133.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2781512
        ' The ver "" row of 2781512 has no links and is flagged only_on_BRITENIX_server. The ver
        ' "2" row after it has .msu links whose names carry -v2-.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This is slot N + 134. Its links sit in an htfx folder, and the -v2- part of the names
        ' matches the ver "2" tag.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2781512
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/02/windows6.1-kb2781512-v2-x64_45a4712a434f48d8dab5c312670fed388ff7a39f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/02/windows6.1-kb2781512-v2-x86_3b6df492ff7745d1703b94f22c831ad611c8247c.msu"

        ' This is slot N + 135, with x64 475107 and x86 475104 in Fix501864.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2781571
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501864/7600/free/475107_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix501864/7600/free/475104_intl_i386_zip.exe"

        ' This is slot N + 136.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2782476
        ' Both 2782476 rows, ver "" and ver "2", have empty links and the only_on_BRITENIX_server
        ' flag.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This is slot N + 137. Only the ver tag sets it apart from the row at N + 136.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2782476
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This is slot N + 138, with x64 455441 and x86 455437 in Fix415664.
        AnzDirectLinks += 1
        ' 2782486 has only a ver "2" row.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2782486
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix415664/7600/free/455441_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix415664/7600/free/455437_intl_i386_zip.exe"

        ' This is slot N + 139. The x86 file 455527 is 79 above the x64 file 455448.
        AnzDirectLinks += 1
        ' 2782558 has only a ver "2" row.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2782558
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix413680/7600/free/455448_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix413680/7600/free/455527_intl_i386_zip.exe"

        ' This is slot N + 140, with x64 456110 and x86 456102 in Fix420551.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2783031
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420551/7600/free/456110_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420551/7600/free/456102_intl_i386_zip.exe"

        ' This is slot N + 141, with x64 455740 and x86 455734 in Fix416675.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2783429
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix416675/7600/free/455740_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix416675/7600/free/455734_intl_i386_zip.exe"

        ' This is slot N + 142. The folder after the dashed segment is DevDiv992090, with files
        ' 456450 and 456449.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2784146
        ' Like 2756198, this path contains a typographic dash, a comma and parentheses. It must be
        ' kept character for character.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.5%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp1/DevDiv992090/30729.7012/free/456450_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.5%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp1/DevDiv992090/30729.7012/free/456449_intl_i386_zip.exe"

        ' This is slot N + 143. The folder is DevDiv992092, with files 456456 and 456455.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2784148
        ' The path holds the same typed dash and punctuation as the 2784146 row above.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv992092/50727.7012/free/456456_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv992092/50727.7012/free/456455_intl_i386_zip.exe"

        ' This is slot N + 144. The folder is DevDiv992097, with files 456474 and 456473.
        AnzDirectLinks += 1
        ' 2784152 has only a ver "2" row. Its path carries the same typed dash as the two rows
        ' above.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2784152
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv992097/30729.7012/free/456474_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv992097/30729.7012/free/456473_intl_i386_zip.exe"

        ' This is slot N + 145, with x64 456002 and x86 456001 in Fix420501.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2785146
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420501/7600/free/456002_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420501/7600/free/456001_intl_i386_zip.exe"

        ' This is slot N + 146, a secu .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2785220
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/windows6.1-kb2785220-x64_a98f21da38cccf77deddbe4126b69e719f57fc94.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2012/12/windows6.1-kb2785220-x86_78b5568db6fa87126783e6f22696e27b8b2bf737.msu"

        ' This is slot N + 147, with x64 456205 and x86 456204 in Fix420079.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2785338
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420079/7600/free/456205_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420079/7600/free/456204_intl_i386_zip.exe"

        ' This is slot N + 148. Its links are the first in this method with a crup category
        ' segment.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2786081
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2013/01/windows6.1-kb2786081-x64_dc63b04c58d952d533c40b185a8b555b50d47905.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2013/01/windows6.1-kb2786081-x86_70122aca48659bfb8a06bed08cb7047c0c45c5f4.msu"

        ' This is slot N + 149, an updt .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2786400
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/01/windows6.1-kb2786400-x64_db9ad37be2e0a728dc96e1e8f46f7d594573a917.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/01/windows6.1-kb2786400-x86_9b80e45d72ef3c95f180ec109c65bb94c361ba2c.msu"

        ' This is slot N + 150, with x64 456621 and x86 456620 in Fix405911.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2786401
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix405911/7600/free/456621_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix405911/7600/free/456620_intl_i386_zip.exe"

        ' This is slot N + 151, with x64 455818 and x86 455817 in Fix420862.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2786447
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420862/7600/free/455818_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420862/7600/free/455817_intl_i386_zip.exe"

        ' This is slot N + 152, with x64 455850 and x86 455849 in Fix417164.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2786454
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix417164/7600/free/455850_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix417164/7600/free/455849_intl_i386_zip.exe"

        ' This is slot N + 153, with x64 456471 and x86 456470 in Fix414243.
        AnzDirectLinks += 1
        ' 2786464 has only a ver "2" row.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2786464
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix414243/7600/free/456471_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix414243/7600/free/456470_intl_i386_zip.exe"

        ' This is slot N + 154, an x64-only row in Fix419274.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2786667
        ' This row has an x64 link only.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix419274/7600/free/455815_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 155. The x64 file 455964 and the x86 file 455901 are 63 apart.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2786923
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix416000/7600/free/455964_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix416000/7600/free/455901_intl_i386_zip.exe"

        ' This is slot N + 156, with x64 456107 and x86 456105 in Fix417115.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2787046
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix417115/7600/free/456107_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix417115/7600/free/456105_intl_i386_zip.exe"

        ' This is slot N + 157, with x64 456005 and x86 456004 in Fix417417.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2787847
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix417417/7600/free/456005_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix417417/7600/free/456004_intl_i386_zip.exe"

        ' This is slot N + 158, with x64 456085 and x86 456084 in Fix417319.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2788573
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix417319/7600/free/456085_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix417319/7600/free/456084_intl_i386_zip.exe"

        ' This is slot N + 159, with x64 456088 and x86 456087 in Fix416994.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2789378
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix416994/7600/free/456088_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix416994/7600/free/456087_intl_i386_zip.exe"

        ' This is slot N + 160, with x64 456091 and x86 456090 in Fix419284.
        AnzDirectLinks += 1
        ' 2789397 has only a ver "2" row.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2789397
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix419284/7600/free/456091_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix419284/7600/free/456090_intl_i386_zip.exe"

        ' This is slot N + 161, an x64-only row in Fix418502.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2789430
        ' This row has an x64 link only.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix418502/7600/free/456313_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 162, a secu .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2789645
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/windows6.1-kb2789645-x64_bbc2a9e0fef17440f8b25b5a578fb6ef6337de26.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/windows6.1-kb2789645-x86_c18ffa86730f7c050e55415e087766090058ba71.msu"

        ' This is slot N + 163. The x86 file 456193 is two above the x64 file 456191.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2789968
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix419207/7600/free/456191_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix419207/7600/free/456193_intl_i386_zip.exe"

        ' This is slot N + 164, an x64-only row in Fix415867.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2789970
        ' This row has an x64 link only.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix415867/7600/free/456188_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 165. It uses the same folder as 2789645 three rows up.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2790113
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/windows6.1-kb2790113-x64_122d75f9518b383133c8324c4ca9ddea3d2d5810.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/windows6.1-kb2790113-x86_40d2b48a8086a2a97b002c2b0d37d428206f019e.msu"

        ' This is slot N + 166.
        AnzDirectLinks += 1
        ' 2790338 has only a ver "2" row, and that row has an x64 link only.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2790338
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421449/7600/free/456227_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 167.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2790621
        ' Both .msu files share one folder ID and differ only in the -x64/-x86 suffix. This layout
        ' is not shared by 2752161 or 2779272.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/3/2/8/3280252F-E15C-4D80-8707-B293EA488FAA/Windows6.1-KB2790621-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/3/2/8/3280252F-E15C-4D80-8707-B293EA488FAA/Windows6.1-KB2790621-x86.msu"

        ' This is slot N + 168. It uses the same secu folder as 2790113 two rows up.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2790655
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/windows6.1-kb2790655-x64_ed0a4d71875d65ba77ca9a73d8c2895069000ba2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/windows6.1-kb2790655-x86_68cab9a1d54e15d343c365467372fdea1b7083dd.msu"

        ' This is slot N + 169, with x64 456337 and x86 456336 in Fix421752.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2790804
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421752/7600/free/456337_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421752/7600/free/456336_intl_i386_zip.exe"

        ' This is slot N + 170, with x64 456922 and x86 456921 in Fix421136.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2790817
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421136/7600/free/456922_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421136/7600/free/456921_intl_i386_zip.exe"

        ' This is slot N + 171.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2790978
        ' This x64-only .msu row leaves x86 empty.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/windows6.1-kb2790978-x64_3eef60fe7a80ee56651e200f8d613ad630896794.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 172, with x64 459046 and x86 459045 in Fix408755.
        AnzDirectLinks += 1
        ' 2791372 has only a ver "2" row.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2791372
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix408755/7600/free/459046_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix408755/7600/free/459045_intl_i386_zip.exe"

        ' This is slot N + 173.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2791765
        ' The x64 and x86 files of 2791765 sit in different folders.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/02/windows6.1-kb2791765-x64_538a4749dd2c9e9e7ad0aa9276ddfa3e8aa01366.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/03/windows6.1-kb2791765-x86_5cbb98d3f3ab441dedadf20cfe24b35699698d0d.msu"

        ' This is slot N + 174, an htfx .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2792026
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/02/windows6.1-kb2792026-x64_10ac07bb2921acaf76c5be824c6ce171a9cc5491.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/02/windows6.1-kb2792026-x86_f47bc6040bfd6f9ef1f35446aac527d0e5748e59.msu"

        ' This is slot N + 175, the first of the three 2792100 slots, N + 175 to N + 177.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2792100
        ' Nr 2792100 has three rows with the tags IE8, IE9 and IE10. The IE9 and IE10 file names
        ' carry an ie9- or ie10- prefix.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/windows6.1-kb2792100-x64_3EFD8311522CFA726A3ED2F459B3C3266783BF7A.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/windows6.1-kb2792100-x86_0EDBC0FEA50AC039FAC4F491F494AB77DA415413.msu"

        ' This is slot N + 176. It uses the same folder as the IE8 row above and also has
        ' uppercase suffixes.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2792100
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/ie9-windows6.1-kb2792100-x64_DF37B8E9FAC0C5E7BBC758B33129C813D77FA1C9.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/ie9-windows6.1-kb2792100-x86_7FC61240AC661DF917847D424718AB5C96EC83C0.msu"

        ' This is slot N + 177. The IE10 suffixes are lowercase while the IE8 and IE9 suffixes are
        ' uppercase. Unlike 2761465, all three rows of this Nr share one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2792100
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/ie10-windows6.1-kb2792100-x64_e3e6f7a4128337363df10d1b0d594f798517a8b2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/ie10-windows6.1-kb2792100-x86_28ec2ca6a562802604175b06b5d1e5e019b60d89.msu"

        ' This is slot N + 178.
        AnzDirectLinks += 1
        ' 2793072 has a ver "2" row with empty links and the only_on_BRITENIX_server flag. It is
        ' followed by a ver "3" row with an x64 link. This method has no ver "" row for it.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2793072
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This is slot N + 179.
        AnzDirectLinks += 1
        ' The ver "3" row does not write only_on_BRITENIX_server, so that field keeps the slot's
        ' existing value.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2793072
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix462535/7600/free/463305_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 180, a uprl .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2794119
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/uprl/2013/01/windows6.1-kb2794119-x64_538e3a15ed111ff6c1a46dc38735f61ac28562fb.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/uprl/2013/01/windows6.1-kb2794119-x86_a728b72ca9151d21c62d0ded6efa08dbef96b32d.msu"

        ' This is slot N + 181, with x64 456648 and x86 456647 in Fix421691.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2794422
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421691/7600/free/456648_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421691/7600/free/456647_intl_i386_zip.exe"

        ' This is slot N + 182, with x64 457740 and x86 457736 in Fix421109.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2794427
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421109/7600/free/457740_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421109/7600/free/457736_intl_i386_zip.exe"

        ' This is slot N + 183, with x64 464188 and x86 464187 in Fix420391.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2795616
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420391/7600/free/464188_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420391/7600/free/464187_intl_i386_zip.exe"

        ' This is slot N + 184, an x64-only row in Fix419294.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2795696
        ' This row has an x64 link only.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix419294/7600/free/457643_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 185. Its file name begins with wssg- rather than windows6.1-, and its
        ' host has no au. prefix, unlike the .cab rows 2757007 and 2757011.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2796170
        ' This is an x64 .cab with cab = True. Unlike 2757007, allways_use_this_link is not
        ' written here, so it keeps the slot's value.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/uprl/2013/01/wssg-kb2796170-x64-enu_2ffd842eeec9e38a905ab4c6f0d5eb423cdeb43b.cab"
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).cab = True

        ' This is slot N + 186, with x64 457774 and x86 457773 in Fix408143.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2796313
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix408143/7600/free/457774_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix408143/7600/free/457773_intl_i386_zip.exe"

        ' This is slot N + 187, with x64 457223 and x86 457222 in Fix421268.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2796647
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421268/7600/free/457223_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421268/7600/free/457222_intl_i386_zip.exe"

        ' This is slot N + 188, with x64 456864 and x86 456863 in Fix420068.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2796725
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420068/7600/free/456864_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420068/7600/free/456863_intl_i386_zip.exe"

        ' This is slot N + 189, with x64 457896 and x86 457895 in Fix421049.
        AnzDirectLinks += 1
        ' 2796764 has only a ver "2" row.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2796764
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421049/7600/free/457896_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421049/7600/free/457895_intl_i386_zip.exe"

        ' This is slot N + 190. 2796765 directly follows 2796764 in Nr, but their folders,
        ' Fix416787 and Fix421049, are unrelated.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2796765
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix416787/7600/free/458202_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix416787/7600/free/458201_intl_i386_zip.exe"

        ' This is slot N + 191, the first of the three 2797052 slots, N + 191 to N + 193.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2797052
        ' Nr 2797052 has three rows with the tags IE8, IE9 and IE10, in the same layout as
        ' 2792100.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/windows6.1-kb2797052-x64_9562841EEA786702D6802B36905CA651E18D31FB.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/windows6.1-kb2797052-x86_858A3F1AB87A72F9AEF54A1A092C1B0B312AFE28.msu"

        ' This is slot N + 192, sharing the folder of the IE8 row above.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2797052
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/ie9-windows6.1-kb2797052-x64_7B04E2181905B46CB46363447934D4BF71EE16ED.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/ie9-windows6.1-kb2797052-x86_CAB95D8A5D8477C8846EE5E8702A9C1FD15C7136.msu"

        ' This is slot N + 193. As with 2792100, only the IE10 suffixes are lowercase.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2797052
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/ie10-windows6.1-kb2797052-x64_1cf58c1c98d95ef7b0291de7810e95423524be2d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/ie10-windows6.1-kb2797052-x86_00e65402e9a1cb818ddde92c524e2e8ae22b486f.msu"

        ' This is slot N + 194, with x64 458246 and x86 458244 in Fix420930.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2797120
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420930/7600/free/458246_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420930/7600/free/458244_intl_i386_zip.exe"

        ' This is slot N + 195, with x64 457880 and x86 457878 in Fix419613.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2797136
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix419613/7600/free/457880_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix419613/7600/free/457878_intl_i386_zip.exe"

        ' This is slot N + 196, with x64 457996 and x86 457994 in Fix419295.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2797749
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix419295/7600/free/457996_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix419295/7600/free/457994_intl_i386_zip.exe"

        ' This is slot N + 197, an htfx .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2797789
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/03/windows6.1-kb2797789-x64_beb51ab3bff7a83b2c87141ca3f5bf2740475b4d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/03/windows6.1-kb2797789-x86_72432d3f4ffff6df48c8e01f0ba660a8d651ea48.msu"

        ' This is slot N + 198, with x64 458234 and x86 458233 in Fix407669.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2797822
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix407669/7600/free/458234_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix407669/7600/free/458233_intl_i386_zip.exe"

        ' This is slot N + 199, with x64 457780 and x86 457779 in Fix420319.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2797918
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420319/7600/free/457780_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix420319/7600/free/457779_intl_i386_zip.exe"

        ' This is slot N + 200, with x64 457890 and x86 457888 in Fix423521.
        AnzDirectLinks += 1
        ' 2798040 has only a ver "2" row.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2798040
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix423521/7600/free/457890_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix423521/7600/free/457888_intl_i386_zip.exe"

        ' This is slot N + 201, an x64-only row in Fix422626.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2798093
        ' This row has an x64 link only.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix422626/7600/free/457179_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' This is slot N + 202, a crup .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2798162
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2013/05/windows6.1-kb2798162-x64_c9d617f6b3aca92a975ce9a72232ee445a9b4295.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2013/05/windows6.1-kb2798162-x86_74428bac7ea7bacc50d5b59d514a1e3b46b0f508.msu"

        ' This is slot N + 203. The x64 file 457791 and the x86 file 457776 are 15 apart.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2798286
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix415888/7600/free/457791_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix415888/7600/free/457776_intl_i386_zip.exe"

        ' This is slot N + 204, with x64 457938 and x86 457937 in Fix418708.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2798670
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix418708/7600/free/457938_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix418708/7600/free/457937_intl_i386_zip.exe"

        ' This is slot N + 205. The x64 file 457230 and the x86 file 457217 are 13 apart.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2798787
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix416557/7600/free/457230_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix416557/7600/free/457217_intl_i386_zip.exe"

        ' This is slot N + 206.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2798897
        ' Neither architecture has a file. Both fields hold the "no download link" text.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        ' This is slot N + 207, with x64 457735 and x86 457734 in Fix422551.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2799035
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix422551/7600/free/457735_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix422551/7600/free/457734_intl_i386_zip.exe"

        ' This is slot N + 208. Its file names begin with an uppercase Windows6.1-KB, like the ver
        ' "" row of 2753842.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2799329
        ' 2799329 has only an IE8 row in this method, with no IE9 or IE10 row.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/Windows6.1-KB2799329-x64_74C38A33AA531CF1649688AF0AD8BF05BE80352F.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/Windows6.1-KB2799329-x86_570F476446A4B3AD4F89EE441A89557D13D83CBA.msu"

        ' This is slot N + 209, an htfx .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2799360
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/03/windows6.1-kb2799360-x64_04b27896c722081b0dd95fc0c973bab6b2b75dfe.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/03/windows6.1-kb2799360-x86_b604f3182006364f9bc442d57a2e66331ec43c7e.msu"

        ' This is slot N + 210, with x64 457236 and x86 457235 in Fix421198.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2799406
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421198/7600/free/457236_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421198/7600/free/457235_intl_i386_zip.exe"

        ' This is slot N + 211. The x86 file 457427 is one above the x64 file 457426.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2799464
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421210/7600/free/457426_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix421210/7600/free/457427_intl_i386_zip.exe"

        ' This is slot N + 212, a secu .msu pair in one folder.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2799494
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/windows6.1-kb2799494-x64_a8eb2b7348a2654816bf0c276dd9d3e45ea1a5dc.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2013/01/windows6.1-kb2799494-x86_61eed626b96d8c9f938a675ce22d204ddf0f03b0.msu"

        ' This is slot N + 213.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2799603
        ' This is the only row here whose x64 field is empty while x86 has a link. Code that
        ' treats an empty x64 as meaning "no file at all" would skip this x86 link.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix418142/7600/free/457641_intl_i386_zip.exe"

        ' This is slot N + 214, with x64 458032 and x86 458031 in Fix418367.
        AnzDirectLinks += 1
        ' 2799904 has only a ver "2" row.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2799904
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix418367/7600/free/458032_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix418367/7600/free/458031_intl_i386_zip.exe"

        ' This is slot N + 215, with x64 457932 and x86 457930 in Fix422860.
        AnzDirectLinks += 1
        ' 2799925 has only a ver "2" row.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2799925
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix422860/7600/free/457932_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix422860/7600/free/457930_intl_i386_zip.exe"

        ' This is the last block. After it, AnzDirectLinks stands at the entry value plus 216,
        ' which is the slot holding 2799926.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2799926
        ' This is an updt .msu pair in one folder. Like most blocks in this method, it writes none
        ' of the flag fields, so cab, allways_use_this_link and only_on_BRITENIX_server keep
        ' whatever this slot held before.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/04/windows6.1-kb2799926-x64_c26efbd4cd1eee10a12e3300b46a84803bbc6d8d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2013/04/windows6.1-kb2799926-x86_a1a969ac2972ef6c392af2a372a97ec96fc4eb8a.msu"

    End Sub

End Module
