Partial Module DownloadLinks

    ''' <summary>
    ''' Appends 260 catalogue entries, one per block, each in the slot after the current
    ''' AnzDirectLinks. If the counter is N on entry, it is N + 260 on return: the first entry lands
    ''' at N + 1, the last at N + 260, and slot N is left as it was. The store behind Direct_Link
    ''' must already hold a slot at every one of those indexes. A second call appends the same 260
    ''' entries again rather than replacing them.
    ''' </summary>
    Public Sub Get_Direct_Links_250()
        ' The increment has to come before any field is written, so every line of the block lands
        ' in the fresh slot. Moved below the assignments, it would make them overwrite the
        ' previous entry. Blocks run in ascending Nr with all entries of one Nr next to each
        ' other, and a new block keeps duplicates visible only if it follows that order.
        AnzDirectLinks += 1
        ' Each block sets only the fields it names. VersionText, cab and only_on_BRITENIX_server
        ' keep whatever the slot already held unless the block assigns them.
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr repeats in the next entry, and only ver tells the two apart: "" here, "2" there. Each
        ' points at its own Fix folder.
        Direct_Link(AnzDirectLinks).Nr = 2500511
        ' In these hotfix links the x64 and x86 files share one Fix folder and differ in the
        ' numbered file name and the x64/i386 suffix. Here Fix361581 holds 430913_intl_x64_zip.exe
        ' and 430911_intl_i386_zip.exe. The gap between the two numbers is not fixed across
        ' entries (2 here, 1 in the next entry, and 429073 against 429078 further down), so one
        ' address cannot be computed from the other.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix361581/7600/free/430913_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix361581/7600/free/430911_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' Each block in this method assigns ver, Nr, x64 and x86. For these four fields an entry's
        ' values come from its own block alone, whatever the slot held before the call.
        Direct_Link(AnzDirectLinks).ver = "2"
        ' Nr and ver together separate the two 2500511 entries, but that pair is not unique
        ' everywhere in this method. The 2506143 and 2545698 entries share both Nr and ver "" and
        ' differ only in VersionText.
        Direct_Link(AnzDirectLinks).Nr = 2500511
        ' The ver "2" entry sits in a different Fix folder from the ver "" entry. An update to one
        ' variant must not be copied onto the other.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526160/7600/free/479615_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526160/7600/free/479614_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 2500682 has a single entry. Its files in Fix341146 are numbered 427248 for x64 and
        ' 427247 for x86, so here the x86 number is the x64 number minus 1.
        Direct_Link(AnzDirectLinks).Nr = 2500682
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix341146/7600/free/427248_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix341146/7600/free/427247_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2502285
        ' The missing x64 address is marked with the literal text "no download link" here.
        ' Elsewhere the table uses an empty string for a side without an address, so both forms
        ' occur.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        ' Windows Update .msu names carry the KB number in lower case plus a token after the
        ' underscore that differs between x64 and x86. Each address has to be copied whole.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/02/windows6.1-kb2502285-x86_7da267f44b779f2370ffa81fbf3ea1d6d2cbf219.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2502333
        ' Fix388053 holds 470295 for x64 and 470294 for x86. Fix folder numbers do not follow Nr:
        ' 2502333 sits in Fix388053, while the next Nr, 2502664, sits in the lower Fix360801.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388053/7600/free/470295_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388053/7600/free/470294_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2502664
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360801/7600/free/427976_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360801/7600/free/427975_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2502789
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362780/7600/free/427321_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362780/7600/free/427320_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2503351
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363096/7600/free/427364_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363096/7600/free/427363_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2503539
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix357049/7600/free/427671_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix357049/7600/free/427670_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2503658
        ' This address runs through the "secu" segment, 2502285 above runs through "updt", and
        ' "crup" and "htfx" appear further down. The segment is part of each stored string and
        ' varies from entry to entry.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2503658-x64_bbabf3cd4b9426b3ff04ee43c6a610ad91f35d4d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2503658-x86_c6960979857cef606cd173430c5cfd0c2abbcaeb.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2503665
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/windows6.1-kb2503665-x64_1646af669c50bc4d2454b02a97ef91e4390940bb.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/windows6.1-kb2503665-x86_69dfe5e5fd1d97196a4bdb734c0d626c32972d57.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2503784
        ' In Fix355358 the x64 file is 430384 and the x86 file is 430361, a gap of 23. That is
        ' much wider than the gaps of 1 or 2 in the hotfix entries above.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix355358/7600/free/430384_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix355358/7600/free/430361_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2503820
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381075/7600/free/435816_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix381075/7600/free/435815_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2503978
        ' Fix361306 holds 429907 for x64 and 429891 for x86, a gap of 16. The x86 name has to be
        ' taken from its own source rather than from the x64 number.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix361306/7600/free/429907_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix361306/7600/free/429891_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' This is the first ver "2" entry here with no ver "" partner for the same Nr. 2506928,
        ' 2514642, 2526385 and several others below have the same shape, so a ver "2" entry does
        ' not imply a ver "" sibling.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2504602
        ' Keep these .NET Framework paths character for character. They contain an en dash, commas
        ' and parentheses written as is beside %20 escapes, and the en dash is not the plain
        ' hyphen used in the .NET Framework 2.0 paths without SP1.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv946205/30729.5664/free/430166_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv946205/30729.5664/free/430165_intl_alpha_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Both 2505146 entries point into .NET Framework folders, but with different builds in the
        ' path, 50727.5657 and 50727.5668, and different DevDiv folders. ver "" and "2" keep them
        ' apart.
        Direct_Link(AnzDirectLinks).Nr = 2505146
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.NET%20Framework%202.0%20-%20Win7,%20Windows%20Server%202008%20R2%20(CBS)/sp2/DevDiv944559/50727.5657/free/429933_intl_x64_zip.exe"
        ' In the .NET paths, the DevDiv folder and the build segment take the place of the Fix
        ' folder and the 7600 segment of the Windows 7 paths. Both addresses share DevDiv944559
        ' and 50727.5657, and their file numbers, 429933 for x64 and 429932 for x86, differ by 1.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.NET%20Framework%202.0%20-%20Win7,%20Windows%20Server%202008%20R2%20(CBS)/sp2/DevDiv944559/50727.5657/free/429932_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2505146
        ' The product folder of this ver "2" entry also differs in spelling from the ver "" entry:
        ' ".Net" against ".NET", and "Win7 SP1" against "Win7". Copying the folder part from one
        ' 2505146 entry to the other would produce neither address.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv949109/50727.5668/free/432851_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv949109/50727.5668/free/432850_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2505348
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix356064/7600/free/427832_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix356064/7600/free/427831_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2505438
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/03/windows6.1-kb2505438-x64_068d9d60e103c9044b186c5dd3d9f5da9c9ead98.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/03/windows6.1-kb2505438-x86_1a3a14431cce55facfde9aa3767fbf223eaa38e5.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2505454
        ' Here the x86 file number, 429078, is higher than the x64 one, 429073. The x64 file of a
        ' pair does not always carry the larger number.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363493/7600/free/429073_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363493/7600/free/429078_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2506014
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/03/windows6.1-kb2506014-x64_cc70f2accbfbae5e68f3c7aa3dba8877d1dc88a7.msu"
        ' Only x64 has an address. The x86 side holds the "no download link" text.
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 2506143 has five entries that all share Nr and ver "", and they differ only in
        ' VersionText. The first four give no address on either side. Only the 7.1.7601.16398
        ' entry carries download links.
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7601.93"
        Direct_Link(AnzDirectLinks).Nr = 2506143
        ' These four entries mark the missing addresses with the "no download link" text on both
        ' sides and leave only_on_BRITENIX_server unassigned. The flagged entries further down use
        ' empty strings and set the flag to True instead.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' The VersionText values rise numerically in their last part: 93, 159, 195, 253, 16398.
        ' Compared as plain text they would not keep that order: "7.1.7601.93" sorts after
        ' "7.1.7601.16398", because "9" is greater than "1".
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7601.159"
        Direct_Link(AnzDirectLinks).Nr = 2506143
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7601.195"
        Direct_Link(AnzDirectLinks).Nr = 2506143
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7601.253"
        Direct_Link(AnzDirectLinks).Nr = 2506143
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' The one 2506143 variant with links uses download.microsoft.com files named by KB and
        ' architecture alone, without the token found in Windows Update names.
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7601.16398"
        Direct_Link(AnzDirectLinks).Nr = 2506143
        ' This address uses https, as do the two .msp addresses and 2539566 further down. Most
        ' other addresses, including the .msi of 2545227, use http, and the scheme is kept as
        ' written in each string.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/E/7/6/E76850B8-DA6E-4FF5-8CCE-A24FC513FD16/Windows6.1-KB2506143-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/E/7/6/E76850B8-DA6E-4FF5-8CCE-A24FC513FD16/Windows6.1-KB2506143-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2506212
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2506212-x64_d23437b7902566fdc1ab3c972f38b3370a1f25a3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2506212-x86_6d449661f43e7a7ca489153d81aa194bbcdff2ed.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2506223
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2506223-x64_aa2472e1a5ca513ad87ee48bb666cff02474b30e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2506223-x86_5a828f1efa8043fbb178ce7a8ca245c9e6ac9b9a.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2506591
        ' Fix362403 pairs 429003 for x64 with 429001 for x86, a gap of 2.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362403/7600/free/429003_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362403/7600/free/429001_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2506628
        ' x86 is assigned before x64 here. The fields are independent, so their order after the
        ' increment does not change the entry.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360242/7600/free/429252_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360242/7600/free/429253_intl_x64_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2506928
        ' The "-v2-" in these file names matches ver "2" on this entry.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/04/windows6.1-kb2506928-v2-x64_54e2c3d6b32d9ec399c2c4ace6f19018690156bd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/04/windows6.1-kb2506928-v2-x86_7fe78b5c38e2eef3f17bc04925421b6eddc902dc.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2507119
        ' Fix363069 holds 428978 for x64 against 428973 for x86, a gap of 5.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363069/7600/free/428978_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363069/7600/free/428973_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2507618
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2507618-x64_59ebfe1068e7e82a6eb74c2df33a6769af6dbbab.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2507618-x86_2c42fc7104654e25052b21b4cb8376a996e8b1de.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2507840
        ' Fix357418 holds 428891 for x64 and 428893 for x86. The x86 number is the higher one
        ' here, by 2.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix357418/7600/free/428891_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix357418/7600/free/428893_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2507938
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/06/windows6.1-kb2507938-x64_10cd783ff2250d52f504515e1ed6ebfef35095b3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/06/windows6.1-kb2507938-x86_856aa7ab79956dbfbbeb22b4a66543d475572e42.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2508054
        ' Fix363570 holds 429830 for x64 and 429827 for x86, a gap of 3.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363570/7600/free/429830_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363570/7600/free/429827_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2508117
        ' Fix362612 holds 430014 for x64 and 430005 for x86, a gap of 9.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362612/7600/free/430014_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362612/7600/free/430005_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2508120
        ' In Fix362399 the x86 file, 430200, is one above the x64 file, 430199.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362399/7600/free/430199_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362399/7600/free/430200_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2508272
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2508272-x64_809a19099da4f25de9a33c233765d3969c0c6202.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2508272-x86_74fade328b30ffb64d6178828ca40b91fcb5865f.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2508429
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2508429-x64_d05c136070be430fc7f59d9644f4b7d865eacaa2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2508429-x86_cf8716bb44641455a68a011b02ad579897edbe34.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2508835
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362461/7600/free/430529_intl_x64_zip.exe"
        ' Only x64 has an address. x86 is set to an empty string, not to the "no download link"
        ' text.
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2509307
        ' Fix353195 holds 429011 for x64 and 429007 for x86, a gap of 4.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix353195/7600/free/429011_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix353195/7600/free/429007_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2509318
        ' In Fix363178 the x86 file, 429999, is one above the x64 file, 429998.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363178/7600/free/429998_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363178/7600/free/429999_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2509553
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2509553-x64_48517ee2bd09479ad2d04c03e00f9b1460996469.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2509553-x86_d49a3197308b0dc691e016a91afa63f82edf9aaa.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2510190
        ' Fix368070 holds 430198 for x64 and 430196 for x86, a gap of 2.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368070/7600/free/430198_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368070/7600/free/430196_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2510206
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix357489/7600/free/429368_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix357489/7600/free/429367_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' Nr is set before ver here, the reverse of most blocks, and either order gives the same
        ' entry.
        Direct_Link(AnzDirectLinks).Nr = 2510389
        ' ver is free text, not a number. "IE8 v2", "IE8" and "IE9" appear beside "", "2", "3" and
        ' "4", so a numeric parse of ver would fail on these entries.
        Direct_Link(AnzDirectLinks).ver = "IE8 v2"
        ' The "IE8 v2" entry points at a hotfix package, while the "IE8" entry for 2510531 points
        ' at Windows Update .msu files. The ver label says nothing about the kind of file behind
        ' the address.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367543/7600/free/428067_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367543/7600/free/428066_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2510531
        Direct_Link(AnzDirectLinks).ver = "IE8"
        ' No entry with ver "" is written for 2510531. In this table the Nr appears only together
        ' with ver "IE8".
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2510531-x64_dda8cb8e86fb199563d637f285ae93c172479c02.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2510531-x86_a3ddbc3b5e77933d7c919507f28d9cbfb96d7f1f.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2510636
        ' Fix367411 holds 429348 for x64 and 429341 for x86, a gap of 7.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367411/7600/free/429348_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367411/7600/free/429341_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2511250
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/03/windows6.1-kb2511250-x64_460c30edb3e4257720b2fd96dc1e297b5912e29a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/03/windows6.1-kb2511250-x86_713a727daf363679444cc9b91d2b5432b7e6ea3c.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2511290
        ' Fix361303 holds 429638 for x64 and 429577 for x86, a gap of 61.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix361303/7600/free/429638_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix361303/7600/free/429577_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2511305
        ' Fix363602 holds 430516 for x64 and 430399 for x86, a gap of 117.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363602/7600/free/430516_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363602/7600/free/430399_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2511455
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2511455-x64_5d1cb325b38204f75d302f85b98058d5937019fd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/03/windows6.1-kb2511455-x86_eeb650059e0d82ea0ef8fdaba5640b4c7810027b.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2511500
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362507/7600/free/430219_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362507/7600/free/430215_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2511962
        ' Fix368526 holds 430507 for x64 against 430392 for x86, a gap of 115.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368526/7600/free/430507_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368526/7600/free/430392_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2512352
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362491/7600/free/429041_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362491/7600/free/429039_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2512715
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/04/windows6.1-kb2512715-x64_f3762b0f8b807a0ecd0ad375f8a5d4d98a273bf0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/04/windows6.1-kb2512715-x86_c2c18ceb9f97f238b184b6ece4cb7f14a24a5ccf.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2512723
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360584/7600/free/428527_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2512889
        ' Fix366909 holds 429894 for x64 and 429887 for x86, a gap of 7.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix366909/7600/free/429894_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix366909/7600/free/429887_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2514307
        ' Fix334700 is far below the folders around it, Fix366909 above and Fix363577 below, so
        ' folder numbers do not track Nr. Its files, 429906 and 429892, differ by 14.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix334700/7600/free/429906_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix334700/7600/free/429892_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2514376
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363577/7600/free/430039_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363577/7600/free/430038_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2514642
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363219/7600/free/429902_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363219/7600/free/429889_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2515325
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/04/windows6.1-kb2515325-x64_3896cfd8810e4f605e516865634cfe78c60752fd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/04/windows6.1-kb2515325-x86_609671883112a758427ade82a935c9952ce3baf4.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2515337
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368786/7600/free/429372_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368786/7600/free/429370_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2515525
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360481/7600/free/429351_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360481/7600/free/429347_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2516405
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368160/7600/free/430477_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368160/7600/free/430476_intl_i386_zip.exe"

        ' 2516889 has two entries. The ver "" one has no addresses and is flagged; the ver "2" one
        ' has hotfix links.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2516889
        ' Flagged entries write "" to both sides explicitly. An address left in the slot from
        ' earlier therefore cannot survive into a flagged entry.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' True is set in 17 blocks of this method, and in every one of them both x64 and x86 are
        ' empty strings. The flag is never set to True on an entry that has an address.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' This entry does not assign only_on_BRITENIX_server, so it keeps the slot's prior value
        ' rather than being cleared here.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2516889
        ' Fix510687 is much higher than the folders of the neighbouring Nr values, Fix368160 and
        ' Fix363056. Its files, 475535 for x64 and 475532 for x86, differ by 3.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix510687/7600/free/475535_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix510687/7600/free/475532_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' A ver "2" entry with only an x64 address and an empty x86 side.
        Direct_Link(AnzDirectLinks).Nr = 2517329
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363056/7600/free/429677_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' Like 2517329 above, this ver "2" entry has no ver "" partner and no x86 address.
        Direct_Link(AnzDirectLinks).Nr = 2517669
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360735/7600/free/429900_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2518295
        ' A Windows Update .msu entry can lack an x86 side too. The empty string marks it here,
        ' just as it does for the hotfix packages.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/windows6.1-kb2518295-x64_203508a29664758cb3c82cce62e6c3561c0d49e2.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2518869
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/windows6.1-kb2518869-x64_9e00bb0ecba259d111ccef7dc8b6f5247c6f9cf4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/windows6.1-kb2518869-x86_c3a52b8fdab086c12201cdc8b876d39f6668ac79.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2518928
        ' In Fix360196 the x86 file, 429667, is 2 above the x64 file, 429665.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360196/7600/free/429665_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360196/7600/free/429667_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2519231
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369083/7600/free/429841_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369083/7600/free/429839_intl_i386_zip.exe"

        ' 2519400 pairs a flagged entry without addresses with a ver "3" entry that has links. No
        ' ver "2" entry for it appears here, so ver values need not run in sequence.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2519400
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2519400
        ' The ver "3" entry for 2519400 uses Fix377400, with 435092 for x64 and 435091 for x86.
        ' Its layout is the same as the ver "" entries that carry links.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix377400/7600/free/435092_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix377400/7600/free/435091_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' Fix360285 holds 428907 for x64 and 428836 for x86, a gap of 71.
        Direct_Link(AnzDirectLinks).Nr = 2519454
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360285/7600/free/428907_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360285/7600/free/428836_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2519550
        ' Fix367507 holds 430508 for x64 and 430390 for x86, a gap of 118.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367507/7600/free/430508_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367507/7600/free/430390_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2519644
        ' Fix356267 holds 430162 for x64 and 430151 for x86, a gap of 11.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix356267/7600/free/430162_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix356267/7600/free/430151_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' Fix363596 holds 429937 for x64 and 429852 for x86, a gap of 85.
        Direct_Link(AnzDirectLinks).Nr = 2519646
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363596/7600/free/429937_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363596/7600/free/429852_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2519735
        ' In Fix360599 the x86 file, 429936, is one above the x64 file, 429935.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360599/7600/free/429935_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360599/7600/free/429936_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2519736
        ' Fix368675 holds 430521 for x64 and 430468 for x86, a gap of 53.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368675/7600/free/430521_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368675/7600/free/430468_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2519740
        ' Fix356988 holds 430506 for x64 and 430474 for x86, a gap of 32.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix356988/7600/free/430506_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix356988/7600/free/430474_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2519922
        ' 2519922 has a ver "" entry in Fix366702 and a ver "2" entry in Fix392209. Unlike the
        ' flagged pairs, both entries carry links, so the two variants lead to different packages.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix366702/7600/free/430398_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix366702/7600/free/430391_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2519922
        ' In the ver "2" entry the x86 file, 442899, is one above the x64 file, 442898. The ver ""
        ' entry has the reverse order, with 430398 for x64 and 430391 for x86.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix392209/7600/free/442898_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix392209/7600/free/442899_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2519944
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363675/7600/free/429843_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363675/7600/free/429842_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2519946
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368125/7600/free/429832_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368125/7600/free/429829_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2519949
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367627/7600/free/430158_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367627/7600/free/430157_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2520155
        ' Fix359892 holds 430509 for x64 and 430473 for x86, a gap of 36.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix359892/7600/free/430509_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix359892/7600/free/430473_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2520212
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix357313/7600/free/430205_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix357313/7600/free/430204_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2520235
        ' The "htfx" segment appears here and again for the 2524732 ver "2" entry and for 2531907.
        ' This Nr gets an x64 address only.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/01/windows6.1-kb2520235-x64_7e2ce757b22b946f8b3f57426df2b78a08ce7bab.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        ' 2520487 has three entries. ver "2" and "3" are both flagged with empty addresses, and
        ' only ver "4" has links. No ver "" entry for it appears in this method.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2520487
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2520487
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "4"
        Direct_Link(AnzDirectLinks).Nr = 2520487
        ' "4" is the highest numeric ver in this method, and it is the only 2520487 entry with
        ' links. Its files are 430514 for x64 and 430462 for x86, a gap of 52.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362773/7600/free/430514_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362773/7600/free/430462_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2520513
        ' Fix359994 holds 429903 for x64 and 429883 for x86, a gap of 20.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix359994/7600/free/429903_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix359994/7600/free/429883_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2521168
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367418/7600/free/429905_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367418/7600/free/429904_intl_i386_zip.exe"
        ' cab is assigned in only three blocks here, this one and both 2525084 entries, and always
        ' to True. Every other entry keeps the slot's earlier value for it.
        Direct_Link(AnzDirectLinks).cab = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2521220
        ' Fix369031 holds 430472 for x64 and 430357 for x86, a gap of 115.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369031/7600/free/430472_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369031/7600/free/430357_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2521348
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix361313/7600/free/430194_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2521416
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368082/7600/free/430045_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368082/7600/free/430044_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2521624
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360821/7600/free/430542_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360821/7600/free/430540_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2521923
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372760/7600/free/435477_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372760/7600/free/435476_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2522422
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/04/windows6.1-kb2522422-x64_252d0fc1a7bce6fcf59cd84ea571581b6dff2058.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/04/windows6.1-kb2522422-x86_64ca0874891ae02f2bfd79b3c3d2dd0b762bcac9.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2522461
        ' In Fix361587 the x86 file, 430077, is one above the x64 file, 430076.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix361587/7600/free/430076_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix361587/7600/free/430077_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2522623
        ' Fix357420 holds 430152 for x64 and 430130 for x86, a gap of 22.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix357420/7600/free/430152_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix357420/7600/free/430130_intl_i386_zip.exe"

        ' 2522743 follows the same pattern: a flagged ver "" entry without addresses, then a ver
        ' "2" entry with hotfix links.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2522743
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2522743
        ' Fix360608 holds 430513 for x64 and 430467 for x86, a gap of 46.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360608/7600/free/430513_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360608/7600/free/430467_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2522761
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368056/7600/free/430618_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368056/7600/free/430614_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2522762
        ' In Fix356970 the x86 file, 433345, is 4 above the x64 file, 433341.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix356970/7600/free/433341_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix356970/7600/free/433345_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2522766
        ' Fix371686 holds 433301 for x64 and 433294 for x86, a gap of 7.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371686/7600/free/433301_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371686/7600/free/433294_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2522807
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368605/7600/free/430210_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368605/7600/free/430208_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2523087
        ' Fix369470 holds 430523 for x64 and 430479 for x86, a gap of 44.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369470/7600/free/430523_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369470/7600/free/430479_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2523676
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368127/7600/free/430147_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        ' This Nr has only a ver "3" entry in this method, so a lookup cannot count on a ver ""
        ' entry existing for every Nr listed here.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2523881
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369125/7600/free/432844_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369125/7600/free/432843_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2523887
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369126/7600/free/433298_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369126/7600/free/433293_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2523974
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367002/7600/free/430127_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2524249
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2524249
        ' Fix363689 holds 430520 for x64 and 430510 for x86, a gap of 10.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363689/7600/free/430520_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363689/7600/free/430510_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2524375
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/03/windows6.1-kb2524375-x64_9293ad5e0fed616819818169518bef00c6219272.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/03/windows6.1-kb2524375-x86_97efde7e328432d0b3004538163134019b058b91.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2524426
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/04/windows6.1-kb2524426-x64_6bb5e08d26c6f492a0be58bdc30f1f794bfb331a.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2524478
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' 2524478 pairs a flagged entry without addresses with a ver "2" entry that has links on
        ' both sides.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2524478
        ' This entry mixes sources. x64 is a Windows Update .msu whose name carries "-v2-", while
        ' x86 is a hotfix package from a Fix folder.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2012/03/windows6.1-kb2524478-v2-x64_1993257d3a4545046fe590e5c0cea1a6395a760e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix389959/7600/free/443055_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2524668
        ' Fix357305 holds 430517 for x64 and 430471 for x86, a gap of 46.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix357305/7600/free/430517_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix357305/7600/free/430471_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2524732
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367080/7600/free/431582_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367080/7600/free/431581_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' The ver "2" entry for 2524732 replaces the hotfix packages of the ver "" entry with
        ' Windows Update .msu files named "-v2-".
        Direct_Link(AnzDirectLinks).Nr = 2524732
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/03/windows6.1-kb2524732-v2-x64_6ee573f28addd14a55be323d70bad572998ceda0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/03/windows6.1-kb2524732-v2-x86_1c3e7840f0f7e1cda1f2dddab1df416074ed17c0.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2524840
        ' Fix368797 holds 430388 for x64 and 430363 for x86, a gap of 25.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368797/7600/free/430388_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368797/7600/free/430363_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2524977
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369745/7600/free/433138_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369745/7600/free/433137_intl_i386_zip.exe"

        ' Both flags are set on this entry. The ver "2" entry that follows keeps cab True but has
        ' addresses and leaves only_on_BRITENIX_server unassigned, so the two flags vary
        ' independently.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2525084
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).cab = True
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2525084
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363073/7600/free/430546_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363073/7600/free/430544_intl_i386_zip.exe"
        ' cab has to be set again here. The True assigned on the ver "" entry lives in the
        ' previous slot, and this slot keeps only what it held before.
        Direct_Link(AnzDirectLinks).cab = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2525246
        ' Fix362976 holds 430396 for x64 and 430385 for x86, a gap of 11.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362976/7600/free/430396_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362976/7600/free/430385_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2525332
        ' Fix363000 holds 430515 for x64 and 430397 for x86, a gap of 118.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363000/7600/free/430515_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363000/7600/free/430397_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2525380
        ' Fix368612 holds 430511 for x64 and 430395 for x86, a gap of 116.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368612/7600/free/430511_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368612/7600/free/430395_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2525390
        ' Fix359144 holds 430518 for x64 and 430469 for x86, a gap of 49.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix359144/7600/free/430518_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix359144/7600/free/430469_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2525608
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix357053/7600/free/430512_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2525694
        ' The x64 token here is lower case, while the x86 token on the next line is upper case.
        ' Upper-case tokens are the exception among the .msu names here, and the case is kept as
        ' written in each string.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/06/windows6.1-kb2525694-x64_c2b6a407a363caf8f16b661f21947883e20c211e.msu"
        ' The x64 and x86 files sit in different folders of the Windows Update path. Each address
        ' is stored as its own full string.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/windows6.1-kb2525694-x86_7BCD021EEF83452C95C0AB87250FE63CD02C8EE2.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2525835
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/windows6.1-kb2525835-x64_f3e7591dbfcf8809e3a11925f063eeb2b61f4609.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2525949
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix354200/7600/free/431480_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix354200/7600/free/431478_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2526028
        ' Fix349203 holds 430538 for x64 and 430463 for x86, a gap of 75.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix349203/7600/free/430538_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix349203/7600/free/430463_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2526385
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360585/7600/free/430767_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360585/7600/free/430766_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2526455
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368627/7600/free/432914_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368627/7600/free/432913_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2526629
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368697/7600/free/430543_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368697/7600/free/430541_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2526776
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367978/7600/free/430519_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2526870
        ' Fix371952 holds 432915 for x64 and 432908 for x86, a gap of 7.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371952/7600/free/432915_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371952/7600/free/432908_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2526946
        ' Fix369949 holds 432917 for x64 and 432912 for x86, a gap of 5.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369949/7600/free/432917_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369949/7600/free/432912_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2526967
        ' In Fix363103 the x86 file, 430527, is one above the x64 file, 430526.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363103/7600/free/430526_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363103/7600/free/430527_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2527496
        ' 2527496 has two entries. The ver "2" one points into a .NET Framework 3.5 folder with
        ' build 50727.5688, while the ver "" one points into a .NET Framework 2.0 folder with
        ' build 50727.5664.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.NET%20Framework%202.0%20-%20Win7,%20Windows%20Server%202008%20R2%20(CBS)/sp2/DevDiv948034/50727.5664/free/431534_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.NET%20Framework%202.0%20-%20Win7,%20Windows%20Server%202008%20R2%20(CBS)/sp2/DevDiv948034/50727.5664/free/431536_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2527496
        ' The x64 address has "latest" after the product folder, and the x86 address has "sp1"
        ' there. Every other .NET path in this method has "sp2" at that point, so each side keeps
        ' its own segment.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.5%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/latest/DevDiv952280/50727.5688/free/436754_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.5%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp1/DevDiv952280/50727.5688/free/436756_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2527626
        ' This address uses a different hotfix path layout, with a KB-named folder under "nosp",
        ' and only x64 is given.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/SBS%202011%20STD/nosp/KB2527626/6.1.7900.2/free/433127_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2528357
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368063/7600/free/432658_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368063/7600/free/432657_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2528507
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369631/7600/free/430958_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369631/7600/free/430954_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2528614
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367138/7600/free/434675_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367138/7600/free/434674_intl_i386_zip.exe"

        ' 2528984 pairs a flagged entry without addresses with a ver "2" entry that has links.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2528984
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2528984
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385495/7600/free/437974_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385495/7600/free/437973_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2529073
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/05/windows6.1-kb2529073-x64_1c356850d3a235b5f3cf237026c4ead387f23228.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/05/windows6.1-kb2529073-x86_24120a972138cf3016ddcaa48ab7f9607a4b985a.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2529406
        ' ver "IE8" ties this entry to one browser line rather than to a revision number.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        ' Fix372139 holds 432596 for x64 and 432393 for x86, a gap of 203.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372139/7600/free/432596_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372139/7600/free/432393_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2529781
        ' Fix367559 holds 434866 for x64 and 434859 for x86, a gap of 7.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367559/7600/free/434866_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367559/7600/free/434859_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2529825
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix356998/7600/free/431318_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix356998/7600/free/431317_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2529956
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369800/7600/free/431467_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369800/7600/free/431466_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2530185
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368634/7600/free/430890_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368634/7600/free/430888_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2530309
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix373895/7600/free/437467_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix373895/7600/free/437466_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2530453
        ' This is an .msp file with x64 only. Other entries point at .msu, .msi or self-extracting
        ' _zip.exe files, and the address is stored with its extension as is.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/7/2/4/724786FC-826F-4280-A90C-C19B78C5A676/Windows6.1-KB2530453-x64.msp"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2530548
        Direct_Link(AnzDirectLinks).ver = "IE8"
        ' The IE8 and IE9 tokens are both upper case, and the IE8 files sit in a different folder
        ' from the IE9 files. None of the four 2530548 addresses can be built from another.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/06/windows6.1-kb2530548-x64_3278BFB5947B182489DD29CEBEB549F4ABD22489.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/06/windows6.1-kb2530548-x86_DC39E093453951A681B9105A4913D6C3E5684A7C.msu"

        AnzDirectLinks += 1
        ' 2530548 has two entries told apart by ver "IE8" and "IE9". The IE9 file name starts with
        ' "ie9-", which the IE8 one does not.
        Direct_Link(AnzDirectLinks).Nr = 2530548
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/ie9-windows6.1-kb2530548-x64_DC16BA8DEEF6032080372DBD354DE9CD5CB2F3D3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/ie9-windows6.1-kb2530548-x86_44E144494544271412FE4ED67FC162D9BB0B677F.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2531385
        ' This single 2531385 entry uses the en dash .NET 2.0 folder with DevDiv948354 and build
        ' 50727.5671. Its files, 433404 for x64 and 433403 for x86, differ by 1.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv948354/50727.5671/free/433404_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv948354/50727.5671/free/433403_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2531771
        ' Fix403690 holds 448224 for x64 and 448210 for x86, a gap of 14.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix403690/7600/free/448224_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix403690/7600/free/448210_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2531907
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/01/windows6.1-kb2531907-x64_e50ae9a667a704709027b5e8decc187ab0cbf595.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2013/01/windows6.1-kb2531907-x86_ac42e6faab10a0d0d97ab52fc19972af984372e3.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2531912
        ' In Fix371487 the x86 file, 433941, is one above the x64 file, 433940.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371487/7600/free/433940_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371487/7600/free/433941_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2532153
        ' Fix360760 holds 433171 for x64 and 433155 for x86, a gap of 16.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360760/7600/free/433171_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360760/7600/free/433155_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2532159
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372094/7600/free/432958_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372094/7600/free/432955_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2532445
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix370118/7600/free/436834_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix370118/7600/free/436832_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2532459
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386109/7600/free/438159_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386109/7600/free/438158_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2532531
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/06/windows6.1-kb2532531-x64_e76d3898952ba2d157e78fbef8b02247fa354045.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/06/windows6.1-kb2532531-x86_7af439d768fd644cf4b1f75c644da232cae7c6d9.msu"

        ' 2533544 has only a flagged entry without addresses in this method. No variant of it
        ' carries a link here.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2533544
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2533552
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/05/windows6.1-kb2533552-x64_0ba5ac38d4e1c9588a1e53ad390d23c1e4ecd04d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/05/windows6.1-kb2533552-x86_f2061d1c40b34f88efbe55adf6803d278aa67064.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2533623
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/07/windows6.1-kb2533623-x64_8a59ea3c7378895791e6cdca38cc2ad9e83bebff.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/07/windows6.1-kb2533623-x86_25becc0815f3e47b0ba2ae84480e75438c119859.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2534111
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369235/7600/free/430961_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369235/7600/free/430960_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2534356
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369186/7600/free/431163_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2534366
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/05/windows6.1-kb2534366-x64_c9589c5f412039adadf70f7305be2cd9a46ea87a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/05/windows6.1-kb2534366-x86_4f8d28dfda7a7bba1e821e41692b05b2fbe8d0a9.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2534381
        ' Both sides hold the "no download link" text, not empty strings.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"
        ' The only block that sets this flag to False explicitly. That overrides whatever the slot
        ' held before, unlike the blocks that leave the flag unassigned.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = False

        AnzDirectLinks += 1
        ' 2534644 has a flagged ver "2" entry without addresses and a ver "3" entry with links.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2534644
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2534644
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367769/7600/free/433034_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367769/7600/free/433032_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2534985
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368646/7600/free/430952_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2535094
        ' 2535094 sits in Fix526383, close to the Fix526160 of the 2500511 ver "2" entry and far
        ' above the folders of its neighbours. Its files, 479837 and 479836, differ by 1.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526383/7600/free/479837_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526383/7600/free/479836_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2535121
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix370801/7600/free/433096_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix370801/7600/free/433095_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2535133
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371886/7600/free/433101_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371886/7600/free/433098_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2535158
        ' In Fix368849 the x86 file, 431320, is one above the x64 file, 431319.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368849/7600/free/431319_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368849/7600/free/431320_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2536275
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/windows6.1-kb2536275-x64_03bdf9e393292e660d875bed68be6de392ad6507.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/windows6.1-kb2536275-x86_56e3824e7ce1e90e5556571708e5ae85345f19aa.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2536276
        ' For 2536276 the ver "" tokens are upper case, and the ver "2" tokens below are lower
        ' case. Both forms are kept exactly as written.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/windows6.1-kb2536276-x64_910ED184C0706B9845815819600E465E67C18FEB.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/windows6.1-kb2536276-x86_2F85813A051643B266B2582C8D9DBDD495C69924.msu"

        ' The ver "2" entry for 2536276 points at files carrying "-v2-" in their names. The ver ""
        ' entry points at different files.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2536276
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/07/windows6.1-kb2536276-v2-x64_e34b822ae9d9feb25b2a0fcdf8dc714b9702cd41.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/07/windows6.1-kb2536276-v2-x86_33f6010236657420e33a9dee9d5355c4f1ee7756.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2536493
        ' Fix368636 holds 433355 for x64 and 433331 for x86, a gap of 24.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368636/7600/free/433355_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368636/7600/free/433331_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2536840
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372062/7600/free/433358_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372062/7600/free/433357_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2536875
        ' In Fix368164 the x86 file, 433454, is 2 above the x64 file, 433452.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368164/7600/free/433452_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368164/7600/free/433454_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2536989
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369570/7600/free/432642_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369570/7600/free/432641_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2537203
        ' In Fix369044 the x86 file, 431248, is one above the x64 file, 431247.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369044/7600/free/431247_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369044/7600/free/431248_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2537549
        ' Fix367805 holds 433181 for x64 and 433169 for x86, a gap of 12.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367805/7600/free/433181_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367805/7600/free/433169_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2537556
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367806/7600/free/431267_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367806/7600/free/431266_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2537589
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369357/7600/free/433894_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369357/7600/free/433892_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2537599
        ' This entry uses the same .NET 3.0 product folder as 2504602, with DevDiv949008 and build
        ' 30729.5678 in place of DevDiv946205 and 30729.5664. Its files are 432721 for x64 and
        ' 432720 for x86.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv949008/30729.5678/free/432721_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv949008/30729.5678/free/432720_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2538047
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363421/7600/free/432639_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363421/7600/free/432638_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2539513
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368782/7600/free/432669_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368782/7600/free/432667_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2539566
        ' The host and file-name form match the 2506143 entry that has links. Both files here
        ' share one folder and differ only in the architecture suffix.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/1/1/6/116E639D-CA3D-4664-A332-EC08025CD8DA/Windows6.1-KB2539566-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/1/1/6/116E639D-CA3D-4664-A332-EC08025CD8DA/Windows6.1-KB2539566-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2539635
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/07/windows6.1-kb2539635-x64_3b79159b14d99a2c3d4daf3a731ea5f3101f270e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/07/windows6.1-kb2539635-x86_64dc8438425ed7ce7f6e3f78a10f2d60d52b04b1.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2540175
        ' In Fix371595 the x86 file, 431912, is one above the x64 file, 431911.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371595/7600/free/431911_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371595/7600/free/431912_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2541014
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/05/windows6.1-kb2541014-x64_9c17fb9dfaf01a879f8fb83567e5c32c8bfcbff7.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/05/windows6.1-kb2541014-x86_3d455cc77b1bb62cd9dbf7b38f018bef942f7218.msu"

        ' 2541119 pairs a flagged entry without addresses with a ver "3" entry that has links.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2541119
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2541119
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix398964/7600/free/446412_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix398964/7600/free/446411_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2542200
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372782/7600/free/433006_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372782/7600/free/433004_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2542222
        ' Another .msp file with x64 only.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/D/2/1/D2100E87-60EE-4359-A720-C71916551C1B/Windows6.1-KB2542222-x64.msp"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2543367
        ' In Fix372839 the x86 file, 431909, is one above the x64 file, 431908.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372839/7600/free/431908_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372839/7600/free/431909_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2544521
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/windows6.1-kb2544521-x64_0A1CE6E02BA0A82B9322547A01270669F0B76795.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/windows6.1-kb2544521-x86_60DDA3C86729597ABC0FD77F03D43E0786D5A4D2.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2544893
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/windows6.1-kb2544893-x64_6e6f7beeff80219f58a2714a63d15d8b38d75374.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/05/windows6.1-kb2544893-x86_7ec6bf38fdb7d96cc58263114572291d624a8cb8.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2545227
        ' One .msi address serves both architectures for this entry.
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/3/9/D/39DF4B56-9D3A-4645-AC11-803043ED4214/MicrosoftFixit50688.msi"
        ' This line must follow the x64 assignment, since it reads x64 from the same slot; placed
        ' above it, x86 would get the slot's earlier value. Strings in .NET are immutable, so
        ' reassigning x64 later would leave x86 unchanged.
        Direct_Link(AnzDirectLinks).x86 = Direct_Link(AnzDirectLinks).x64

        ' Both 2545479 entries, ver "" and "2", are flagged and have empty addresses. No variant
        ' of this Nr has a link here.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2545479
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2545479
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2545561
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369359/7600/free/432389_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369359/7600/free/432387_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2545627
        ' In Fix369784 the x86 file, 433380, is 2 above the x64 file, 433378.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369784/7600/free/433378_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369784/7600/free/433380_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2545635
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372996/7600/free/435549_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372996/7600/free/435548_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2545649
        ' Fix371478 holds 432395 for x64 and 432388 for x86, a gap of 7.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371478/7600/free/432395_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371478/7600/free/432388_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.3"
        Direct_Link(AnzDirectLinks).Nr = 2545698
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/06/windows6.1-kb2545698-x64_51753a436cc6358b6e3e15db9b43ffc97d523fc9.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/06/windows6.1-kb2545698-x86_e9b32b4a60c2fb2f074aa91038318173c0aadacf.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Unlike the 2506143 entries without addresses, this one uses empty strings and sets the
        ' flag. Entries told apart by VersionText do not share one way of marking a missing
        ' address.
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.5"
        Direct_Link(AnzDirectLinks).Nr = 2545698
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2545735
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368166/7600/free/433288_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368166/7600/free/433287_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2545756
        ' The build segment here, 50727.5669, is lower than the 50727.5671 of 2531385 above. Build
        ' numbers in these .NET paths do not rise with Nr.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv949749/50727.5669/free/433118_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv949749/50727.5669/free/433117_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2545833
        ' In Fix372352 the x86 file, 433329, is 10 above the x64 file, 433319.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372352/7600/free/433319_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372352/7600/free/433329_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2545850
        ' x86 is written first again. Its file number, 433042, is below the x64 number, 433044, in
        ' Fix370193.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix370193/7600/free/433042_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix370193/7600/free/433044_intl_x64_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2545936
        ' Both sides hold the "no download link" text and no flag is assigned, so
        ' only_on_BRITENIX_server keeps the slot's prior value.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2546250
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2011/07/windows6.1-kb2546250-x64_ce7c1ab849c41df4806429bf74d3246b74dc34ef.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2546548
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372667/7600/free/435496_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372667/7600/free/435495_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2546596
        ' This entry uses DevDiv949886 and build 50727.5674, higher than both 50727.5669 and
        ' 50727.5671 above. Its files are 433703 for x64 and 433702 for x86.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv949886/50727.5674/free/433703_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv949886/50727.5674/free/433702_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2546651
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369082/7600/free/433342_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369082/7600/free/433338_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2546706
        ' In Fix369512 the x86 file, 432922, is 3 above the x64 file, 432919.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369512/7600/free/432919_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369512/7600/free/432922_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2546868
        ' In Fix371632 the x86 file, 433346, is 3 above the x64 file, 433343.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371632/7600/free/433343_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371632/7600/free/433346_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        ' 2547057 appears only with ver "3". In Fix373278 its x86 file, 432773, is 3 above the x64
        ' file, 432770.
        Direct_Link(AnzDirectLinks).Nr = 2547057
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix373278/7600/free/432770_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix373278/7600/free/432773_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2547244
        ' In Fix370086 the x86 file, 433299, is 3 above the x64 file, 433296.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix370086/7600/free/433296_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix370086/7600/free/433299_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2547257
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367183/7600/free/432668_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367183/7600/free/432666_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2547363
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix373315/7600/free/432717_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2547551
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix373341/7600/free/434717_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2547666
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/06/windows6.1-kb2547666-x64_28b78926b1b1a04a9867050ecb5e81857ebd5d66.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/06/windows6.1-kb2547666-x86_347580aa20811f8f196c0634da421c53498e7ab8.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2547752
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371623/7600/free/432696_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371623/7600/free/432694_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2548120
        ' Fix370187 holds 432910 for x64 and 432905 for x86, a gap of 5.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix370187/7600/free/432910_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix370187/7600/free/432905_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2548124
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369045/7600/free/433046_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369045/7600/free/433045_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2548133
        ' This hotfix address uses the folder form "Windows%207/WindowsServer%202008%20R2/sp1"
        ' rather than "Windows%20Server2008%20R2%20SP1/sp2". It has to be kept as written, not
        ' rebuilt from the usual pattern.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/WindowsServer%202008%20R2/sp1/Fix347337/7600/free/435932_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2548145
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369787/7600/free/433154_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2548388
        ' Fix372615 holds 433295 for x64 and 433292 for x86, a gap of 3.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372615/7600/free/433295_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix372615/7600/free/433292_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2548470
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369206/7600/free/433088_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369206/7600/free/433085_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2548538
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix371448/7600/free/433360_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2549016
        ' Fix356059 holds 432916 for x64 and 432911 for x86, a gap of 5.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix356059/7600/free/432916_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix356059/7600/free/432911_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2549036
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix366876/7600/free/433349_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix366876/7600/free/433348_intl_i386_zip.exe"

        ' 2549067 pairs a flagged entry without addresses with a ver "2" entry that has links.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2549067
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2549067
        ' Fix390861 holds 443011 for x64 and 443007 for x86, a gap of 4.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix390861/7600/free/443011_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix390861/7600/free/443007_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2549079
        ' In Fix377339 the x86 file, 435324, is 2 above the x64 file, 435322.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix377339/7600/free/435322_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix377339/7600/free/435324_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' Fix368089 holds 433176 for x64 and 433165 for x86, a gap of 11.
        Direct_Link(AnzDirectLinks).Nr = 2549311
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368089/7600/free/433176_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix368089/7600/free/433165_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2549448
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369657/7600/free/433407_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2549472
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369652/7600/free/433409_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2549567
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix373634/7600/free/434719_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix373634/7600/free/434718_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2549656
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363646/7600/free/433087_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2549657
        ' In Fix369986 the x86 file, 433290, is 5 above the x64 file, 433285.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369986/7600/free/433285_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369986/7600/free/433290_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2549661
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363067/7600/free/433363_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363067/7600/free/433362_intl_i386_zip.exe"

        ' 2549724 pairs a flagged entry without addresses with a ver "2" entry that has links.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2549724
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2549724
        ' Fix391125 holds 441454 for x64 and 441450 for x86, a gap of 4.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix391125/7600/free/441454_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix391125/7600/free/441450_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2549760
        ' Fix367694 holds 435571 for x64 and 435569 for x86, a gap of 2.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367694/7600/free/435571_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367694/7600/free/435569_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' This is the last entry appended. When the method returns, AnzDirectLinks holds this
        ' slot's index, so a later increment writes the slot after it.
        Direct_Link(AnzDirectLinks).Nr = 2549818
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369213/7600/free/435538_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix369213/7600/free/435537_intl_i386_zip.exe"

    End Sub

End Module
