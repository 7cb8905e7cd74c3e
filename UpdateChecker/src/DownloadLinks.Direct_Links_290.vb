Partial Module DownloadLinks

    ''' <summary>
    ''' Appends the entries labelled 0671 to 0832, 162 in all, to Direct_Link. Nothing here resets
    ''' AnzDirectLinks, so the entries land after whatever earlier calls added. Calling this sub
    ''' twice adds the whole block twice. Direct_Link must already have a slot at every index the
    ''' counter reaches, because nothing here enlarges it.
    ''' </summary>
    Sub Get_Direct_Links_290()

    ' Each entry first moves the counter, then writes only to that slot. A field written before
    ' this line would overwrite the previous entry instead. The trailing number is a running label
    ' kept in step with the entry order. It rises by one per entry, so an insertion shifts every
    ' label below it.
    AnzDirectLinks += 1   '0671 
          Direct_Link(AnzDirectLinks).ver = ""
         ' Nr holds the plain update number with no prefix. Entries follow in ascending Nr. Where
         ' one number has several entries, they sit next to each other and differ by ver or
         ' VersionText.
         Direct_Link(AnzDirectLinks).Nr = 2900635
         ' Hotfix-server address. Both architectures share the same Fix folder and differ in the
         ' leading file number and the x64/i386 suffix. The file numbers are not one apart in a
         ' fixed direction: 470400 for x64 and 470401 for i386 here, but 470049 and 470048 at
         ' 2902000. So the x86 address cannot be derived from the x64 one.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix481933/7600/free/470400_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix481933/7600/free/470401_intl_i386_zip.exe"

         ' The increment is the only thing that moves to a fresh slot. If it is left out when an
         ' entry is copied, that entry's four writes land on the previous slot and replace its
         ' ver, Nr and addresses. One Nr then disappears and the final counter ends one short of
         ' the expected 162 additions.
         AnzDirectLinks += 1   '0672 
          ' Every entry writes ver, Nr, x64 and x86, so those four fields never carry over from
          ' whatever the slot held before. cab, only_on_BRITENIX_server, allways_use_this_link and
          ' VersionText are written on only a handful of entries. On all the others they keep the
          ' slot's earlier value. Worked count: if AnzDirectLinks is 670 when the sub starts, the
          ' first entry lands at index 671 and the last at 832, so each running label matches its
          ' index. Any other starting value shifts every index by the same amount.
          Direct_Link(AnzDirectLinks).ver = ""
         ' In this catalogue pair both files share the letter folder, the category folder and the
         ' dated folder. Only the architecture part and the hex suffix after it change, and the
         ' suffix has to be copied because nothing here builds it.
         Direct_Link(AnzDirectLinks).Nr = 2900986
         ' Catalogue address. The part after the update number and architecture differs between
         ' the two files, so each address has to be copied whole.
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/11/windows6.1-kb2900986-x64_a56afda70b8208665280cb79d0a6704bb7dcc3bb.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/11/windows6.1-kb2900986-x86_a993e450237ad5109c06691b47cea6aedb86642f.msu"

         AnzDirectLinks += 1   '0673 
          Direct_Link(AnzDirectLinks).ver = ""
         ' Nr is stored as a bare number and also appears inside each catalogue file name, here as
         ' kb2901112. Nothing in this sub checks that the two agree, so an edit to one has to be
         ' made to the other by hand.
         Direct_Link(AnzDirectLinks).Nr = 2901112
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/12/windows6.1-kb2901112-x64_be8e7867485aac34f9549f2f7fe0f9e8b15da18f.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/12/windows6.1-kb2901112-x86_15a3acda97f7c9ae092db4604cf6c80562b4d06f.msu"

         AnzDirectLinks += 1   '0674 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2902000
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix476679/7600/free/470049_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix476679/7600/free/470048_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0675 
          Direct_Link(AnzDirectLinks).ver = ""
         ' Both the Fix folder and the file numbers of this pair are higher than those of the
         ' entries around it. Hotfix entries are ordered by Nr alone, and neither the Fix number
         ' nor the file number follows that order.
         Direct_Link(AnzDirectLinks).Nr = 2903025
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix493765/7600/free/472514_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix493765/7600/free/472513_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0676 
          Direct_Link(AnzDirectLinks).ver = ""
         ' A plain hotfix pair with the i386 number one below the x64 number (470096 and 470095).
         ' This is the most frequent shape in the block, but it is not universal.
         Direct_Link(AnzDirectLinks).Nr = 2904034
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix481297/7600/free/470096_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix481297/7600/free/470095_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0677 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2904266
         ' Catalogue addresses use several category folders: secu, updt, uprl, crup and htfx. The
         ' folder varies from update to update and from variant to variant, so it has to be copied
         ' with the address and not guessed from the kind of update.
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2013/12/windows6.1-kb2904266-x64_c3f48147754e89dc690c0468890c1978b51fb5a3.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2013/12/windows6.1-kb2904266-x86_1db85c6ccf2e20cf8001e32924a9399459037fea.msu"

         AnzDirectLinks += 1   '0678 
          Direct_Link(AnzDirectLinks).ver = ""
         ' The x64 and i386 file numbers here are three apart, 470343 and 470340. So even the size
         ' of the gap between the two architectures is not fixed at one.
         Direct_Link(AnzDirectLinks).Nr = 2905216
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix476777/7600/free/470343_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix476777/7600/free/470340_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0679 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2905363
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix476850/7600/free/470143_intl_x64_zip.exe"
         ' x86 is left empty, so this entry offers a 64-bit package only. Several entries below
         ' follow the same shape.
         Direct_Link(AnzDirectLinks).x86 = ""

         AnzDirectLinks += 1   '0680 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2905407
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473912/7600/free/470145_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473912/7600/free/470144_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0681 
          Direct_Link(AnzDirectLinks).ver = ""
         ' A gap of 32 between the two file numbers: 470223 for x64, 470191 for i386. The only
         ' dependable way to get the i386 address is to copy it whole from the source list.
         Direct_Link(AnzDirectLinks).Nr = 2905412
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix476701/7600/free/470223_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix476701/7600/free/470191_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0682 
          Direct_Link(AnzDirectLinks).ver = ""
         ' Catalogue pair under the updt category with both files under the "c" letter folder.
         ' Category and letter are each taken as given for every entry.
         Direct_Link(AnzDirectLinks).Nr = 2905454
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2013/12/windows6.1-kb2905454-x64_96ca03292f952eb34da6bb250abcc16038b3a086.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2013/12/windows6.1-kb2905454-x86_1ba9f42d6b0ac45379b0dd02364483848f230058.msu"

         AnzDirectLinks += 1   '0683 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2905569
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474957/7600/free/470056_intl_x64_zip.exe"
         ' Writing an empty string, rather than skipping the field, clears any x86 text the slot
         ' held before this call. The same holds for every 64-bit-only entry in this block.
         Direct_Link(AnzDirectLinks).x86 = ""

         AnzDirectLinks += 1   '0684  
          Direct_Link(AnzDirectLinks).ver = ""
         ' Fix folder 476061 holds both files, and the i386 number sits one below the x64 number.
         Direct_Link(AnzDirectLinks).Nr = 2906377
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix476061/7600/free/470104_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix476061/7600/free/470103_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0685 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2906850
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474721/7600/free/470398_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474721/7600/free/470397_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0686 
          Direct_Link(AnzDirectLinks).ver = ""
         ' The file numbers 471627 and 471626 are well above those of the neighbouring entries,
         ' another case where file numbers follow no order by Nr.
         Direct_Link(AnzDirectLinks).Nr = 2907020
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix480275/7600/free/471627_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix480275/7600/free/471626_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0687 
          Direct_Link(AnzDirectLinks).ver = ""
         ' The i386 number is two below the x64 number here (470102 and 470100), so a gap of one
         ' cannot be assumed.
         Direct_Link(AnzDirectLinks).Nr = 2907094
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474825/7600/free/470102_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474825/7600/free/470100_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0688 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2907244
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix480920/7600/free/470142_intl_x64_zip.exe"
         ' x86 empty, 64-bit hotfix only.
         Direct_Link(AnzDirectLinks).x86 = ""

         AnzDirectLinks += 1   '0689 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2907831
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix477852/7600/free/470153_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix477852/7600/free/470152_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0690 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2908075
         ' Both files live in the same download.microsoft.com folder and differ only in the
         ' x64/x86 part of the file name.
         Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/4/9/6/496E0D89-F3B0-4FB0-B110-5F135C30325F/Windows6.1-KB2908075-x64.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/4/9/6/496E0D89-F3B0-4FB0-B110-5F135C30325F/Windows6.1-KB2908075-x86.msu"

         AnzDirectLinks += 1   '0691 
          Direct_Link(AnzDirectLinks).ver = ""
         ' Unlike the windows6.1-kb names used by the other catalogue entries, this file name has
         ' a different prefix before the kb number and -enu after the architecture. Pattern
         ' matching built on the windows6.1-kb form would not fit it.
         Direct_Link(AnzDirectLinks).Nr = 2908176
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2013/12/wssg-kb2908176-x64-enu_36c5d6ea0281c45adbd91af2c379e9f49eadb34d.cab"
         Direct_Link(AnzDirectLinks).x86 = ""
         ' cab is set only here in this block, next to the one .cab address. The other entries
         ' point to .msu, .exe, .msp or .msi files and leave cab untouched. x86 is empty as well.
         Direct_Link(AnzDirectLinks).cab = True

         AnzDirectLinks += 1   '0692 
          Direct_Link(AnzDirectLinks).ver = ""
         ' The i386 number is six below the x64 number (470342 and 470336), and the Fix folder is
         ' among the lowest in the block.
         Direct_Link(AnzDirectLinks).Nr = 2908190
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463450/7600/free/470342_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix463450/7600/free/470336_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0693 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2908374
         ' Both URL fields are written as empty strings, not left alone. A slot that held
         ' addresses from an earlier call therefore cannot keep them for this number.
         Direct_Link(AnzDirectLinks).x64 = ""
         Direct_Link(AnzDirectLinks).x86 = ""
         ' In this block an entry never has both URLs empty unless only_on_BRITENIX_server is set
         ' to True. Keep the empty pair and the flag together when adding such an entry.
         Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

         AnzDirectLinks += 1   '0694 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2908518
         ' Single-gap hotfix pair: 470720 for x64, 470719 for i386, in one Fix folder.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474670/7600/free/470720_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix474670/7600/free/470719_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0695 
          ' First of two entries for 2908580. ver is text even when it holds a digit. The "2"
          ' entry has no URLs and carries the flag; the "3" entry below holds the hotfix
          ' addresses.
          Direct_Link(AnzDirectLinks).ver = "2"
         Direct_Link(AnzDirectLinks).Nr = 2908580
         ' The empty x64 and x86 go with the flag set just below. This entry and the ver "3" entry
         ' after it together make up the two records for 2908580.
         Direct_Link(AnzDirectLinks).x64 = ""
         Direct_Link(AnzDirectLinks).x86 = ""
         Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

         AnzDirectLinks += 1   '0696 
          ' Second 2908580 entry. Its Fix folder belongs only to this variant, so the addresses
          ' cannot be shared with the "2" entry.
          Direct_Link(AnzDirectLinks).ver = "3"
         Direct_Link(AnzDirectLinks).Nr = 2908580
         ' The Fix folder number is far from the neighbouring ones. Folder numbers follow no order
         ' across entries and must be copied as given.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523303/7600/free/478599_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523303/7600/free/478597_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0697 
          Direct_Link(AnzDirectLinks).ver = ""
         ' Catalogue pair under updt with both files under "c". Its dated folder differs from that
         ' of its neighbours, while ordering stays by Nr.
         Direct_Link(AnzDirectLinks).Nr = 2908783
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/04/windows6.1-kb2908783-x64_cc0fdf4fd413cf7ff72452f0a87d257e3f49901f.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/04/windows6.1-kb2908783-x86_5b3fd306d0b240dd8cbe72afd1fb41cec99f1519.msu"

         AnzDirectLinks += 1   '0698 
          ' First of three entries for 2909210, told apart only by ver ("IE8", "IE10", "IE11").
          ' This number has no IE9 entry, unlike 2909921 below. The IE8 file name has no ie
          ' prefix, while the others start with ie10- and ie11-.
          Direct_Link(AnzDirectLinks).ver = "IE8"
         Direct_Link(AnzDirectLinks).Nr = 2909210
          ' The suffixes in these browser entries are upper-case, unlike the lower-case ones in
          ' most other entries. Keep each URL exactly as given.
          Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/01/windows6.1-kb2909210-x64_CB6C78142FDC0E209DDD1B19E3A5AC5317EC062D.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/01/windows6.1-kb2909210-x86_76B5DDB2E7669F40AB12B134D577906F5F68AF64.msu"

         AnzDirectLinks += 1   '0699 
          ' The three 2909210 entries run IE8, IE10, IE11 in ascending browser order. Compared as
          ' ordinal strings, "IE10" and "IE11" both sort before "IE8" because the character "1" is
          ' below "8". So the listed order is not the text order of ver, and sorting the entries
          ' by ver as text would reorder them.
          Direct_Link(AnzDirectLinks).ver = "IE10"
         Direct_Link(AnzDirectLinks).Nr = 2909210
          ' The ie10- prefix in front of windows6.1- moves the kb part further into the file name
          ' than in the IE8 sibling. The position of the update number is therefore not the same
          ' across entries that share an Nr.
          Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/01/ie10-windows6.1-kb2909210-x64_AC38787C51C1473B1B2D6FEFFCAEAE40CBB674BE.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/01/ie10-windows6.1-kb2909210-x86_FA598A17BAE0CD4B0291EFEE166E0BC05B728725.msu"

         AnzDirectLinks += 1   '0700 
          Direct_Link(AnzDirectLinks).ver = "IE11"
         Direct_Link(AnzDirectLinks).Nr = 2909210
          ' Same naming as the IE10 sibling, with an ie11- prefix. Each of the three pairs carries
          ' its own hex suffixes, so none of them can be built from another.
          Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/01/ie11-windows6.1-kb2909210-x64_437128BC2BF16F78373BA313CE363E528F110862.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/01/ie11-windows6.1-kb2909210-x86_807DECFAFB10F787FB437835E52AD6E54AD6C078.msu"

         AnzDirectLinks += 1    '0701  
          ' Four entries for 2909921, one per browser variant from "IE8" to "IE11". All four share
          ' Nr, so ver is the only field that separates them.
          Direct_Link(AnzDirectLinks).ver = "IE8"
         Direct_Link(AnzDirectLinks).Nr = 2909921
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/02/windows6.1-kb2909921-x64_13D5746899AF11B8D3AA3A972B50D5306C63DBE7.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/02/windows6.1-kb2909921-x86_A1DF3292D65907A5A94E171C6133071627ABCBDA.msu"

         AnzDirectLinks += 1   '0702 
          ' Of the four 2909921 pairs, only IE9 and IE11 use the "c" letter folder; IE8 and IE10
          ' use "d". The letter does not follow the browser tag.
          Direct_Link(AnzDirectLinks).ver = "IE9"
         Direct_Link(AnzDirectLinks).Nr = 2909921
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/02/ie9-windows6.1-kb2909921-x64_F826107DC2F1D17EBB9CB8652839FF504B32D2D0.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/02/ie9-windows6.1-kb2909921-x86_B0D98A7E32F92274DC1037316A6166FAA5C4D719.msu"

         AnzDirectLinks += 1    '0703  
          Direct_Link(AnzDirectLinks).ver = "IE10"
         Direct_Link(AnzDirectLinks).Nr = 2909921
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/02/ie10-windows6.1-kb2909921-x64_D696D0F712DC665B0CFA01E36A0C19CDE764C2D5.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/02/ie10-windows6.1-kb2909921-x86_DE34F7898A35AF144C6AB65F2BE330D54D1ED3A3.msu"

         AnzDirectLinks += 1    '0704  
          Direct_Link(AnzDirectLinks).ver = "IE11"
         Direct_Link(AnzDirectLinks).Nr = 2909921
         ' The IE11 pair for 2909921 mirrors the IE9 one in letter folder. In both, x64 and x86
         ' share that letter.
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/02/ie11-windows6.1-kb2909921-x64_C72E89AE619D6D54B4116D80337492936E6D3405.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/02/ie11-windows6.1-kb2909921-x86_694526EB31388E073C456EE33B4A4B45B7DC25B5.msu"

         AnzDirectLinks += 1    '0705  
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2910686
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix486742/7600/free/472955_intl_x64_zip.exe"
         ' Another 64-bit-only entry with x86 left as "".
         Direct_Link(AnzDirectLinks).x86 = ""

         AnzDirectLinks += 1    '0706  
          Direct_Link(AnzDirectLinks).ver = ""
         ' The i386 number is two below the x64 number (470927 and 470925).
         Direct_Link(AnzDirectLinks).Nr = 2911204
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix482517/7600/free/470927_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix482517/7600/free/470925_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0707  
          Direct_Link(AnzDirectLinks).ver = ""
         ' Catalogue pair under secu with both files under "d", the same shape as 2900986 at the
         ' start of the block.
         Direct_Link(AnzDirectLinks).Nr = 2911501
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/01/windows6.1-kb2911501-x64_8c304d7a8a79af75507086623dc8873eb2fd28c0.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/01/windows6.1-kb2911501-x86_5a0d066e5a944d4568d34a4c19ccb050c3dcc069.msu"

         AnzDirectLinks += 1   '0708 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2912095
         ' Fix folder 522425 and file numbers 480032 and 480031 are far above the nearby hotfix
         ' entries, showing again that neither number tracks Nr.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix522425/7600/free/480032_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix522425/7600/free/480031_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0709 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2912390
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/12/windows6.1-kb2912390-x64_413ad3ebc0199bd6d0ec00aaa0a17c73a00b8c30.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/12/windows6.1-kb2912390-x86_235cde723bac4de224ab94eda3931adf8a2ba986.msu"

         AnzDirectLinks += 1   '0710 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2912760
         ' A two-apart pair again: 470657 for x64, 470655 for i386.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475214/7600/free/470657_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475214/7600/free/470655_intl_i386_zip.exe"

         AnzDirectLinks += 1    '0711  
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2912805
         ' The two file numbers are three apart (470800 and 470797) in Fix folder 477369.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix477369/7600/free/470800_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix477369/7600/free/470797_intl_i386_zip.exe"

         AnzDirectLinks += 1    '0712  
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2912821
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix484201/7600/free/470695_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix484201/7600/free/470694_intl_i386_zip.exe"

         AnzDirectLinks += 1    '0713  
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2912883
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475754/7600/free/470738_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix475754/7600/free/470737_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0714 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2913087
         ' Same shape as 2908374: both addresses empty and the flag set on the line below. Only Nr
         ' separates the two entries.
         Direct_Link(AnzDirectLinks).x64 = ""
         Direct_Link(AnzDirectLinks).x86 = ""
         Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

         AnzDirectLinks += 1   '0715 
          Direct_Link(AnzDirectLinks).ver = "2"
         Direct_Link(AnzDirectLinks).Nr = 2913152
         ' The -v2- in the file name matches ver "2" on this entry.
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/12/windows6.1-kb2913152-v2-x64_0f001a1b36594692d091186e430aef82112f58b5.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2013/12/windows6.1-kb2913152-v2-x86_58768ac9915a3316e5113933ea2e646b4bd4feab.msu"

         AnzDirectLinks += 1    '0716  
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2913431
         ' Catalogue pair under updt with both files under "c".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/01/windows6.1-kb2913431-x64_3d1d994996c1040231f2c8e167141c790ce2f2ef.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/01/windows6.1-kb2913431-x86_6d2664a3432639026281fa7c297b8481e7ed9ab5.msu"

         AnzDirectLinks += 1   '0717 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2913602
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2013/12/windows6.1-kb2913602-x64_e0c241d646009ad8c6178cc4ff0d65ea4073c92a.msu"
         ' x64 and x86 sit under different letter folders of the same catalogue: "d" for x64 and
         ' "c" for x86. Copy each address as it stands rather than matching one to the other.
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2013/12/windows6.1-kb2913602-x86_da1500a6af5d549f13e89f57073c98ff591d4556.msu"

         AnzDirectLinks += 1   '0718 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2913607
         ' Single-gap hotfix pair, 470740 and 470739, in Fix folder 482361.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix482361/7600/free/470740_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix482361/7600/free/470739_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0719 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2913751
         ' Stored under the crup folder of the catalogue.
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2014/02/windows6.1-kb2913751-x64_ffbcc08030f12e8ed572a108762f75dc51910c39.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2014/02/windows6.1-kb2913751-x86_010670415113b76666a7bfa0dfc014cee2f2c700.msu"

         AnzDirectLinks += 1   '0720 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2913763
         ' x86 is written before x64 here. The order inside an entry does not matter, because
         ' neither field reads the other. Only the counter increment has to come first.
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix479749/7600/free/470752_intl_i386_zip.exe"
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix479749/7600/free/470751_intl_x64_zip.exe"

         AnzDirectLinks += 1   '0721 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2913826
         ' The two file numbers are three apart here, 470895 and 470892.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix484120/7600/free/470895_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix484120/7600/free/470892_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0722 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2914029
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix476859/7600/free/470765_intl_x64_zip.exe"
         ' 64-bit-only hotfix. The empty x86 is written explicitly, as on the other entries of
         ' this shape.
         Direct_Link(AnzDirectLinks).x86 = ""

         AnzDirectLinks += 1   '0723 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2914677
         ' The i386 number is three below the x64 number (471510 and 471507).
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix482742/7600/free/471510_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix482742/7600/free/471507_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0724 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2914680
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix486058/7600/free/470910_intl_x64_zip.exe"
         ' The i386 file number is one above the x64 one here (470911 vs 470910), the reverse of
         ' most neighbouring hotfix entries.
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix486058/7600/free/470911_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0725 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2914748
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix481813/7600/free/470929_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix481813/7600/free/470928_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0726 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2915094
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490286/7600/free/472047_intl_x64_zip.exe"
         ' Gap of two: 472047 for x64, 472045 for i386.
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490286/7600/free/472045_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0727 
          Direct_Link(AnzDirectLinks).ver = "2"
         ' ver "2" is the only entry for this number in this block. ver does not require a
         ' lower-numbered sibling to be present.
         Direct_Link(AnzDirectLinks).Nr = 2915847
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix485513/7600/free/471489_intl_x64_zip.exe"
         ' The file numbers are five apart (471489 and 471484), both in Fix folder 485513.
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix485513/7600/free/471484_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0728 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2916036
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/01/windows6.1-kb2916036-x64_ad06a6cb8a499bbb6cccadfcfec5f5a2e5b05fd5.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/01/windows6.1-kb2916036-x86_419293b979c2d4000db6036091f4797a22487c97.msu"

         AnzDirectLinks += 1   '0729 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2916266
         ' First of the two 2916266 entries, written with ver "". The ver "3" entry that follows
         ' has a separate Fix folder, so the pair cannot be collapsed into one record.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix484301/7600/free/470941_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix484301/7600/free/470940_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0730 
          Direct_Link(AnzDirectLinks).ver = "3"
         ' Second entry for 2916266. The first has ver "" and this one "3", with no "2" in
         ' between. Each has its own hotfix folder.
         Direct_Link(AnzDirectLinks).Nr = 2916266
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix492941/7600/free/472440_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix492941/7600/free/472439_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0731 
          Direct_Link(AnzDirectLinks).ver = ""
         ' This Nr is one above the 2916266 pair just before it. Nr values in this block can sit
         ' next to each other, so Nr has to be matched exactly and never by nearness.
         Direct_Link(AnzDirectLinks).Nr = 2916267
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490146/7600/free/470980_intl_x64_zip.exe"
         ' x86 empty, 64-bit hotfix only.
         Direct_Link(AnzDirectLinks).x86 = ""

         AnzDirectLinks += 1   '0732 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2916627
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490642/7600/free/472777_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490642/7600/free/472776_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0733 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2916915
         ' Fix folder 472518 is among the lowest in the block even though this Nr is in the
         ' middle. Fix folders are copied as found.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix472518/7600/free/471582_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix472518/7600/free/471581_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0734 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2917033
         ' Fix folder 502345 with file numbers 474309 and 474308, a single-gap pair.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502345/7600/free/474309_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502345/7600/free/474308_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0735 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2917500
         ' The literal "no download link" is stored as text rather than leaving the field empty.
         ' The same literal appears again at 2932269 below, so keep the spelling identical between
         ' entries.
         Direct_Link(AnzDirectLinks).x64 = "no download link"
         ' x86 copies x64 here, so both end up holding the text "no download link", not an empty
         ' string. That sets this entry apart from the 64-bit-only entries, which leave x86 as "".
         ' The copy must stay below the x64 line, or it would pick up the slot's earlier value.
         Direct_Link(AnzDirectLinks).x86 = Direct_Link(AnzDirectLinks).x64

         AnzDirectLinks += 1   '0736 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2918077
         ' Catalogue pair under updt with both files under "c".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/02/windows6.1-kb2918077-x64_d746e693d2f70955ca8e61c9492e72dcfa12adb8.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/02/windows6.1-kb2918077-x86_09a23f3c4887f787f50c3047055165a00b108ceb.msu"

         AnzDirectLinks += 1   '0737 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2918550
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix492563/7600/free/472775_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix492563/7600/free/472774_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0738 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2918614
         ' The 2014/07 folder also breaks the date run of the surrounding entries. Ordering still
         ' follows Nr.
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/07/windows6.1-kb2918614-x64_8a78582d33bcd8e6776096b2685d779cc6363b34.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/07/windows6.1-kb2918614-x86_1a06de2eb02190cc04be92c84be3f48a588fe6b1.msu"

         AnzDirectLinks += 1   '0739 
          Direct_Link(AnzDirectLinks).ver = "2"
         ' 2918833 and 2918893, two entries in a row, each carry only ver "2" with no ver "" entry
         ' for their number in this block. The gap for 2918833 is two (472698 and 472696).
         Direct_Link(AnzDirectLinks).Nr = 2918833
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490641/7600/free/472698_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490641/7600/free/472696_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0740 
          Direct_Link(AnzDirectLinks).ver = "2"
         Direct_Link(AnzDirectLinks).Nr = 2918893
         ' Single-gap pair, 472702 and 472701. It sits in Fix folder 492691, next to 490641 in the
         ' entry above.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix492691/7600/free/472702_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix492691/7600/free/472701_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0741 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2919139
         ' Fix folder 500742 with a single-gap pair, 475955 and 475954.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix500742/7600/free/475955_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix500742/7600/free/475954_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0742 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2919469
         ' Catalogue pair under updt with both files under "c".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/02/windows6.1-kb2919469-x64_86cda4c626b085836b92ee00a182f1c20bb93c7b.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/02/windows6.1-kb2919469-x86_27adf082e711265258899424832c046afee5d061.msu"

         AnzDirectLinks += 1   '0743 
         Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2920006
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix488135/7600/free/471661_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix488135/7600/free/471660_intl_i386_zip.exe"

         AnzDirectLinks += 1    '0744 
          ' ver "7" with x86 empty. This entry's flag is the only one in the block taken from a
          ' variable.
          Direct_Link(AnzDirectLinks).ver = "7"
         Direct_Link(AnzDirectLinks).Nr = 2920188
         ' Fix folder 459309 is far below its neighbours. When Foundation_is_x86 is True, this
         ' entry ends up with the flag set while still holding an x64 address, the only flagged
         ' entry in the block that has a URL. When Foundation_is_x86 is False, the assignment
         ' writes False and clears any True the slot held, which entries that never touch the flag
         ' cannot do.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix459309/7600/free/475790_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = ""
         ' This is the only flag in this block that comes from a variable rather than a literal.
         ' The Boolean is copied when the sub runs, so a later change to Foundation_is_x86 does
         ' not reach this entry. For the flag to match the final value, Foundation_is_x86 has to
         ' be settled before this sub is called. x86 is empty for this entry.
         Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = Foundation_is_x86

         AnzDirectLinks += 1   '0745 
          Direct_Link(AnzDirectLinks).ver = "2"
         Direct_Link(AnzDirectLinks).Nr = 2920219
         ' ver "2" with no sibling for 2920219 here; single-gap pair 471806 and 471805.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix483583/7600/free/471806_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix483583/7600/free/471805_intl_i386_zip.exe"

         AnzDirectLinks += 1    '0746  
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2920289
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix486982/7600/free/471646_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix486982/7600/free/471645_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0747 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2920486
         ' Single-gap hotfix pair, 471666 and 471665, in Fix folder 485437.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix485437/7600/free/471666_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix485437/7600/free/471665_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0748 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2920591
         ' Single-gap hotfix pair, 471464 and 471463, in Fix folder 488967.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix488967/7600/free/471464_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix488967/7600/free/471463_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0749 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2921629
         ' 64-bit only, stored under the htfx folder of the catalogue.
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2015/09/windows6.1-kb2921629-x64_f114d5ac074f7706d2234662a37e5c71689fe5e7.msu"
         Direct_Link(AnzDirectLinks).x86 = ""

         AnzDirectLinks += 1  '0750 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2921916
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix485407/7600/free/471834_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix485407/7600/free/471833_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0751 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2922059
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix487326/7600/free/471614_intl_x64_zip.exe"
         ' Again the i386 file number is the higher one (471615 vs 471614). Do not assume a fixed
         ' offset between the architectures.
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix487326/7600/free/471615_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0752 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2922223
         ' Both architectures come from download.microsoft.com over https, each in its own folder.
         ' 2908075 above keeps both files in one folder, so one address cannot be derived from the
         ' other.
         Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/9/3/7/937E5869-5A3D-4A23-B3DB-05862AC6E518/Windows6.1-KB2922223-x64.msu"
         Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/2/8/C/28C605E4-DFDD-4DE4-B4D1-12FC235B184A/Windows6.1-KB2922223-x86.msu"

         AnzDirectLinks += 1   '0753 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2922229
         ' Catalogue pair under secu with both files under "c".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/03/windows6.1-kb2922229-x64_9650246ab5b32d48688c85723636ac903e1b24e7.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/03/windows6.1-kb2922229-x86_e2b07942f6b078bbb0008c99ce517fd9919420db.msu"

         AnzDirectLinks += 1  '0754 
          Direct_Link(AnzDirectLinks).ver = "2"
         Direct_Link(AnzDirectLinks).Nr = 2922514
         ' ver "2" alone for 2922514. The i386 number is two below (471779 and 471777), and Fix
         ' folder 473171 is far below its neighbours.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473171/7600/free/471779_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix473171/7600/free/471777_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0755 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2922717
         ' Catalogue pair under updt with both files under "c".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/03/windows6.1-kb2922717-x64_0a968b7e71d582a50197b2c8e5820bec053730ac.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/03/windows6.1-kb2922717-x86_606b5a364c44b1087363ec987015c4ab54e3af2d.msu"

         AnzDirectLinks += 1  '0756 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2922790
         ' Gap of two between the file numbers, 471715 and 471713.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix489142/7600/free/471715_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix489142/7600/free/471713_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0757 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2922852
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix479742/7600/free/472491_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix479742/7600/free/472490_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0758 
          Direct_Link(AnzDirectLinks).ver = "2"
         Direct_Link(AnzDirectLinks).Nr = 2923238
         ' Fix folder 428078 is the lowest in the block, while the file numbers 473848 and 473841
         ' are seven apart. Both have to be taken from the source as they stand.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix428078/7600/free/473848_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix428078/7600/free/473841_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0759 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2923388
         ' Single-gap pair, 471756 and 471755, in Fix folder 490647.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490647/7600/free/471756_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490647/7600/free/471755_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0760 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2923392
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/02/windows6.1-kb2923392-x64_1a8a6c33b13b36244a267f264e312349b005761d.msu"
         ' 64-bit only even though it comes from the catalogue, where most entries carry both
         ' files.
         Direct_Link(AnzDirectLinks).x86 = ""

         AnzDirectLinks += 1   '0761 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2923398
         ' The dated folder (2015/03) is later than its neighbours' folders. Entries are ordered
         ' by Nr, not by the date in the address.
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/03/windows6.1-kb2923398-x64_89032db9248c443775c2aa51f871fa90cda5e993.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/03/windows6.1-kb2923398-x86_0fb377c9c053e84a203162eef4806ae1d88396d6.msu"

         AnzDirectLinks += 1   '0762 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2923545
         ' Catalogue pair under updt with both files under "c".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/02/windows6.1-kb2923545-x64_d263a19b8935efa334ef713cfbfecede3c51a3d1.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/02/windows6.1-kb2923545-x86_fff0876feea186260e48879a68791bcdaacd74f7.msu"

         AnzDirectLinks += 1   '0763 
          ' ver "5" is the only entry for 2923766 here, and no other entry in this block uses "5".
          ' ver values are free text and do not step through a fixed sequence.
          Direct_Link(AnzDirectLinks).ver = "5"
         Direct_Link(AnzDirectLinks).Nr = 2923766
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix485015/7600/free/471898_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix485015/7600/free/471897_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0764 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2923884
         ' The file numbers are three apart, 472185 and 472182.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix489264/7600/free/472185_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix489264/7600/free/472182_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0765 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2924171
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix481105/7600/free/471809_intl_x64_zip.exe"
         ' Here the i386 file number (471820) is higher than the x64 one (471809) by more than
         ' one. The pair shares only the Fix folder.
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix481105/7600/free/471820_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0766 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2924678
         ' Single-gap pair, 472801 and 472800, in Fix folder 489713.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix489713/7600/free/472801_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix489713/7600/free/472800_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0767 
          ' The four 2925418 entries follow the same IE8 to IE11 order as 2909921. Here the IE8
          ' and IE10 pairs keep both files under "c", while the IE9 and IE11 pairs are split
          ' between "d" and "c".
          Direct_Link(AnzDirectLinks).ver = "IE8"
         Direct_Link(AnzDirectLinks).Nr = 2925418
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/02/windows6.1-kb2925418-x64_D8532ABBDFD962BDB0D34341C6FC4D43FB04E27B.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/02/windows6.1-kb2925418-x86_D2FBAE8FD05CAAF5FA618D5247889EC43C1F3200.msu"

         AnzDirectLinks += 1   '0768 
          Direct_Link(AnzDirectLinks).ver = "IE9"
         Direct_Link(AnzDirectLinks).Nr = 2925418
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/02/ie9-windows6.1-kb2925418-x64_E64B5727FE6BF95FED715D6815D53E8127A7946F.msu"
         ' Here only the x86 file is under "c" while x64 is under "d". Sibling entries for the
         ' same number do not share a letter folder either.
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/02/ie9-windows6.1-kb2925418-x86_6EFEA48EB91E35B29DA9F81FD749DC7D8E061590.msu"

         AnzDirectLinks += 1  '0769 
          Direct_Link(AnzDirectLinks).ver = "IE10"
         Direct_Link(AnzDirectLinks).Nr = 2925418
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/02/ie10-windows6.1-kb2925418-x64_64B1B795A4F0540F6D198A469CCC9AB32E980AF8.msu"
         ' The IE10 pair keeps x64 and x86 under the same "c" letter folder, unlike its IE9 and
         ' IE11 siblings.
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/02/ie10-windows6.1-kb2925418-x86_4C0809AE3509403E0A5D702A608ED38AED80E6BF.msu"

         AnzDirectLinks += 1   '0770 
          Direct_Link(AnzDirectLinks).ver = "IE11"
         Direct_Link(AnzDirectLinks).Nr = 2925418
         ' The IE11 pair sits in a different dated folder from its three siblings, so even the
         ' dated part of the path cannot be shared across the 2925418 entries.
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/03/ie11-windows6.1-kb2925418-x64_075456311E17D7B82931483F356D554F3AB2B19D.msu"
         ' The IE11 pair is split across letter folders as well, "d" for x64 and "c" for x86.
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/03/ie11-windows6.1-kb2925418-x86_53A9286E19A034DAC0AEF26E8CD850E08671B8AD.msu"

         AnzDirectLinks += 1    '0771  
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2925429
         ' Single-gap hotfix pair, 474212 and 474211, in Fix folder 495746.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix495746/7600/free/474212_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix495746/7600/free/474211_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0772 
          ' ver "3" is the only entry for 2925489 here. In this pair the i386 number is two above
          ' the x64 number (471854 and 471856), the reverse of most hotfix pairs.
          Direct_Link(AnzDirectLinks).ver = "3"
         Direct_Link(AnzDirectLinks).Nr = 2925489
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix486093/7600/free/471854_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix486093/7600/free/471856_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0773 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2926456
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490536/7600/free/472771_intl_x64_zip.exe"
         ' The i386 number is two above the x64 number here as well (472771 and 472773).
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490536/7600/free/472773_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0774 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2926765
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/04/windows6.1-kb2926765-x64_74681dd9f36164f213dc43565fefb263d6b046b3.msu"
         ' Catalogue pair under secu with both files under "c".
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/04/windows6.1-kb2926765-x86_b8147514216bed93a4da14835e04000d8745f961.msu"

         AnzDirectLinks += 1  '0775 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2926993
         ' The folder name holds a literal en dash, a comma and parentheses, while its spaces are
         ' written as %20. Keep the character as it is, and keep the file in an encoding that
         ' preserves it, or the stored address changes.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1030736/50727.7052/free/472994_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1030736/50727.7052/free/472993_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0776 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2927111
         ' Single-gap pair, 472798 and 472797, in Fix folder 496600.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix496600/7600/free/472798_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix496600/7600/free/472797_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0777 
          Direct_Link(AnzDirectLinks).ver = "2"
         ' ver "2" alone for 2927193. The i386 number is two below (473355 and 473353).
         Direct_Link(AnzDirectLinks).Nr = 2927193
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix495592/7600/free/473355_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix495592/7600/free/473353_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0778 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2927422
         ' Single-gap pair, 472642 and 472641, in Fix folder 490785.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490785/7600/free/472642_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490785/7600/free/472641_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0779 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2927581
         ' The x64 file is an .msp package, and there is no x86 address.
         Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/6/2/9/62953815-6562-44D1-AC30-FC1DAB0E2818/Windows6.1-KB2927581-ENU-x64.msp"
         ' The empty x86 goes with the single .msp address above. The empty string is written, not
         ' skipped.
         Direct_Link(AnzDirectLinks).x86 = ""

         AnzDirectLinks += 1   '0780 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2927767
         ' Here the i386 number is one above the x64 number (472183 and 472184).
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490759/7600/free/472183_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490759/7600/free/472184_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0781 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2927901
         ' Single-gap pair, 472637 and 472636, in Fix folder 490357.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490357/7600/free/472637_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490357/7600/free/472636_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0782 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2928120
         ' Catalogue pair under secu with both files under "d".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/04/windows6.1-kb2928120-x64_ea5332f4e289dc799611eab8e3ee2e86b7880a4b.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/04/windows6.1-kb2928120-x86_7b7b6ee24cd8be1ab3479f9e1cf9c98982c8bab1.msu"

         AnzDirectLinks += 1  '0783 
          Direct_Link(AnzDirectLinks).ver = "2"
         Direct_Link(AnzDirectLinks).Nr = 2928134
         ' ver "2" alone for 2928134. The file numbers are four apart, 472398 and 472394.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix493732/7600/free/472398_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix493732/7600/free/472394_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0784 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2928490
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490327/7600/free/473666_intl_x64_zip.exe"
         ' x86 empty, 64-bit hotfix only.
         Direct_Link(AnzDirectLinks).x86 = ""

         AnzDirectLinks += 1  '0785 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2928492
         ' The file numbers are two apart, 473259 and 473257, in Fix folder 489702.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix489702/7600/free/473259_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix489702/7600/free/473257_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0786 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2928496
         ' The file numbers are three apart (472638 and 472635). The Fix folder 489701 is one
         ' below the folder of the entry above, even though the Nr values are not adjacent.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix489701/7600/free/472638_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix489701/7600/free/472635_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0787 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2928562
         ' Catalogue pair under updt with both files under "c".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/04/windows6.1-kb2928562-x64_cc57817d0f7a44f4df7ec33d52312bb48ad4f084.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/04/windows6.1-kb2928562-x86_113fe1e13a41ee2a197928330bc36adc68f8b8dc.msu"

         AnzDirectLinks += 1  '0788 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2928800
         ' Single-gap pair, 472700 and 472699, in Fix folder 489122.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix489122/7600/free/472700_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix489122/7600/free/472699_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0789 
          ' 2929437 has only an IE11 entry. A browser tag in ver does not mean the other tags
          ' exist for the same Nr.
          Direct_Link(AnzDirectLinks).ver = "IE11"
         Direct_Link(AnzDirectLinks).Nr = 2929437
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/04/ie11-windows6.1-kb2929437-x64_432B734D1953E784B9EF454DC5C2853E1F384D45.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/04/ie11-windows6.1-kb2929437-x86_CB1F165632046E7241AED6E5CD0979315B318418.msu"

         AnzDirectLinks += 1  '0790 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2929733
         ' Catalogue pair under the crup category with both files under "d", like 2913751 above.
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2014/02/windows6.1-kb2929733-x64_6b0f7533e6d60e0fde67fc14467bd2bd08a05a18.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2014/02/windows6.1-kb2929733-x86_c453ccd59b3b128c85a1eb0c79691170ea794889.msu"

         AnzDirectLinks += 1   '0791 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2929755
         ' Catalogue pair under updt with both files under "c".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/02/windows6.1-kb2929755-x64_72fb7fb679b453b7f7f6d24bead6d6f26a986855.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/02/windows6.1-kb2929755-x86_0daa1691e840331842f1a96a75abbf8b51c0da6b.msu"

         AnzDirectLinks += 1  '0792 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2929961
         ' Catalogue pair under secu with both files under "d".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/02/windows6.1-kb2929961-x64_9a7e91efe67bc0ed929ae78e789484598bb9b440.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/02/windows6.1-kb2929961-x86_b4e1cfda17b3ad37fb3208d25627a5261374dabc.msu"

         AnzDirectLinks += 1  '0793 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2930275
         ' Catalogue pair under secu with both files under "c".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/02/windows6.1-kb2930275-x64_820674863c5fcf2848e03cb3507ae88f8a31aff0.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/02/windows6.1-kb2930275-x86_2ef977e3da234e3ceb0f8a18b72ef6d8ae932d1a.msu"

         AnzDirectLinks += 1  '0794 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2930287
         ' Fix folder 502090 with a single-gap pair, 474964 and 474963.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502090/7600/free/474964_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix502090/7600/free/474963_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0795 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2931129
         ' The file numbers are 13 apart, 473151 for x64 and 473138 for i386.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix498123/7600/free/473151_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix498123/7600/free/473138_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0796 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2931356
         ' Catalogue pair under secu with both files under "c".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/04/windows6.1-kb2931356-x64_653280975c830364b9ef78db4140ad08ce551c4b.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/04/windows6.1-kb2931356-x86_63227724e483ccf74c3758070282f5506176e937.msu"

         AnzDirectLinks += 1  '0797 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2931772
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix484006/7600/free/472767_intl_x64_zip.exe"
         ' The i386 number 472772 is five above the x64 number 472767, the reverse direction with
         ' a larger gap.
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix484006/7600/free/472772_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0798 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2932119
         ' Single-gap pair, 473398 and 473397, in Fix folder 493771.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix493771/7600/free/473398_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix493771/7600/free/473397_intl_i386_zip.exe"

         AnzDirectLinks += 1    '0799  
          Direct_Link(AnzDirectLinks).ver = "IE11"
         ' VersionText is set only on a few entries in this block: here and on both 2935092
         ' entries. The others leave it untouched. Here it sits above Nr, which is harmless
         ' because all the writes go to the same slot.
         Direct_Link(AnzDirectLinks).VersionText = "11.2.1.0"
         Direct_Link(AnzDirectLinks).Nr = 2932269
         ' Both addresses hold the text "no download link" and allways_use_this_link is set. This
         ' entry carries no usable URL for either architecture.
         Direct_Link(AnzDirectLinks).x64 = "no download link"
         ' x86 gets the literal directly instead of copying x64 as 2917500 does. The stored text
         ' is the same, but a change to the spelling has to be made in both literals here.
         Direct_Link(AnzDirectLinks).x86 = "no download link"
         ' This flag is set only on this entry in the block. Every other entry leaves it as the
         ' slot already holds it.
         Direct_Link(AnzDirectLinks).allways_use_this_link = True

         AnzDirectLinks += 1   '0800 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2932354
         ' Catalogue pair under updt with both files under "c".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/05/windows6.1-kb2932354-x64_b47fd66c4a31585577a4afa3866dc3e4a3263ab2.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/05/windows6.1-kb2932354-x86_af287cbae596f5ead79d611766b84243ac787f86.msu"

         AnzDirectLinks += 1  '0801 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2932722
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix496342/7600/free/473000_intl_x64_zip.exe"
         ' The i386 number 472999 is one below 473000, so the two numbers differ in their last
         ' four digits, not only the last one. Editing a single digit cannot turn one address into
         ' the other.
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix496342/7600/free/472999_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0802 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2933826
         ' A plain .exe from the catalogue, for x64 only.
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/04/windows6.1-kb2933826-x64_8cd066a419b6c8b7f3e8c0d77dcbc824664dfba9.exe"
         Direct_Link(AnzDirectLinks).x86 = ""

         AnzDirectLinks += 1  '0803 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2934562
         ' Single-gap pair, 473110 and 473109, in Fix folder 495178.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix495178/7600/free/473110_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix495178/7600/free/473109_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0804 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2934842
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix494471/7600/free/473390_intl_x64_zip.exe"
         ' Here the i386 number is one above the x64 number (473390 and 473391).
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix494471/7600/free/473391_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0805 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2934950
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/05/windows6.1-kb2934950-x64_1ca707728c0507fd7cf8994569f2784a112b3f72.msu"
         ' This entry and the next one are catalogue entries with an x64 file only.
         Direct_Link(AnzDirectLinks).x86 = ""

         AnzDirectLinks += 1   '0806 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2934953
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/05/windows6.1-kb2934953-x64_c6946c212b980a8afe59c675be7b6f83ed7ab035.msu"
         ' The empty x86 is written for this 64-bit-only catalogue entry, as on 2934950 just
         ' above.
         Direct_Link(AnzDirectLinks).x86 = ""

         AnzDirectLinks += 1   '0807 
          Direct_Link(AnzDirectLinks).ver = ""
          Direct_Link(AnzDirectLinks).VersionText = "6.1.1.101"
         Direct_Link(AnzDirectLinks).Nr = 2935092
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix499405/7600/free/473450_intl_x64_zip.exe"
         ' The file numbers are two apart, 473450 and 473448.
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix499405/7600/free/473448_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0808 
          Direct_Link(AnzDirectLinks).ver = ""
          Direct_Link(AnzDirectLinks).VersionText = "6.1.1.1"
         Direct_Link(AnzDirectLinks).Nr = 2935092
         ' The second 2935092 entry comes from the catalogue under htfx, while its sibling uses
         ' the hotfix server. The same Nr can draw on two different sources.
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/htfx/2014/03/windows6.1-kb2935092-x64_d47f09c55286d157ed2bf909f8bb44c2a3c4c78d.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/htfx/2014/03/windows6.1-kb2935092-x86_b8cfce2efcc5c25a6e8df80b3753804567f1bc1d.msu"

         AnzDirectLinks += 1   '0809 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2935389
         ' Same pattern as 2908580. The entry without URLs comes first and carries the flag, and
         ' the ver "3" entry after it has the addresses.
         Direct_Link(AnzDirectLinks).x64 = ""
         Direct_Link(AnzDirectLinks).x86 = ""
         Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

         AnzDirectLinks += 1   '0810 
          Direct_Link(AnzDirectLinks).ver = "3"
         Direct_Link(AnzDirectLinks).Nr = 2935389
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix512781/7600/free/477198_intl_x64_zip.exe"
         ' In this ver "3" pair the i386 number is one above the x64 number (477198 and 477199).
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix512781/7600/free/477199_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0811 
          Direct_Link(AnzDirectLinks).ver = "IE8"
         ' The four 2936068 entries again run IE8 to IE11. The IE8 and IE9 pairs keep both files
         ' under "c".
         Direct_Link(AnzDirectLinks).Nr = 2936068
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/03/windows6.1-kb2936068-x64_109516DC7EF84560D95C48CFF02C5672D1FD3A48.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/03/windows6.1-kb2936068-x86_3B2B97EA2D14C3703D5402E28750B2D17D95C199.msu"

         AnzDirectLinks += 1   '0812 
          Direct_Link(AnzDirectLinks).ver = "IE9"
         Direct_Link(AnzDirectLinks).Nr = 2936068
         ' IE9 pair under secu with both files under "c".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/03/ie9-windows6.1-kb2936068-x64_F633207493B81D9DF1457990837257B2F9DA49BA.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/03/ie9-windows6.1-kb2936068-x86_7EA9670D25A651E7249C05264647AEEFF7D8C819.msu"

         AnzDirectLinks += 1  '0813 
          Direct_Link(AnzDirectLinks).ver = "IE10"
         Direct_Link(AnzDirectLinks).Nr = 2936068
         ' The IE10 entry for 2936068 sits under uprl while its siblings are under secu. The
         ' folder cannot be assumed from the sibling entries.
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2014/04/ie10-windows6.1-kb2936068-x64_5783524EA5A3F61646D76153002D9E782297CB74.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2014/04/ie10-windows6.1-kb2936068-x86_31BEA97FA6BEC68F4EF9164CD35E45406B6621D1.msu"

         AnzDirectLinks += 1   '0814 
          Direct_Link(AnzDirectLinks).ver = "IE11"
         Direct_Link(AnzDirectLinks).Nr = 2936068
         ' The IE11 pair is back under secu with both files under "d", after the IE10 pair's uprl
         ' folder.
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/04/ie11-windows6.1-kb2936068-x64_59D10F77D87DFBA3DA4374F380A61AF5BD72EEDD.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/04/ie11-windows6.1-kb2936068-x86_65DE4497D2E4F6F6007F9E8E043F1822FF4707EC.msu"

         AnzDirectLinks += 1    '0815  
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2936341
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix499982/7600/free/474424_intl_x64_zip.exe"
         ' Single-gap pair, 474424 and 474423, in Fix folder 499982.
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix499982/7600/free/474423_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0816 
          Direct_Link(AnzDirectLinks).ver = "IE8"
         Direct_Link(AnzDirectLinks).Nr = 2936589
         ' IE8 hotfix from a different hotfix-server tree than the Windows 7 one, with "latest"
         ' and "1.000" in the path. The file numbers are 473776 for x64 and 473777 for i386.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%208%20for%20Win7/latest/Fix495028/1.000/free/473776_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%208%20for%20Win7/latest/Fix495028/1.000/free/473777_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0817 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2936674
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix487421/7600/free/473249_intl_x64_zip.exe"
         ' The i386 number is one above the x64 number here (473249 and 473250).
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix487421/7600/free/473250_intl_i386_zip.exe"

         AnzDirectLinks += 1  '0818 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2936943
         Direct_Link(AnzDirectLinks).x64 = ""
         ' Both URLs are written empty, and the flag on the next line goes with them, matching the
         ' other empty pairs in the block.
         Direct_Link(AnzDirectLinks).x86 = ""
         Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

         AnzDirectLinks += 1   '0819 
          Direct_Link(AnzDirectLinks).ver = "2"
         Direct_Link(AnzDirectLinks).Nr = 2937350
         ' ver "2" yet no URLs, only the flag. A ver value does not imply that downloadable files
         ' exist.
         Direct_Link(AnzDirectLinks).x64 = ""
         Direct_Link(AnzDirectLinks).x86 = ""
         Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

         AnzDirectLinks += 1   '0820 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2937429
         ' The file numbers are six apart, 473356 and 473350, in Fix folder 492424.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix492424/7600/free/473356_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix492424/7600/free/473350_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0821 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2937610
         ' Catalogue pair under secu with both files under "c".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/07/windows6.1-kb2937610-x64_4eadbbde029e5d21eb46aaada7b2bd012f211f6f.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/07/windows6.1-kb2937610-x86_d90a5d24f180953737b45d7883b16347b00874d0.msu"

         AnzDirectLinks += 1   '0822 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2937668
         ' Same folder pattern as 2926993 above, with the literal en dash and unencoded
         ' punctuation. Copy it character for character.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1031977/50727.7057/free/474543_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1031977/50727.7057/free/474542_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0823 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2939180
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490453/7600/free/473800_intl_x64_zip.exe"
         ' The file numbers are 45 apart, 473800 and 473755, the widest gap between the two
         ' architectures among the hotfix pairs in this block.
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490453/7600/free/473755_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0824 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2939399
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490333/7600/free/473662_intl_x64_zip.exe"
         ' The file numbers are 34 apart here, 473662 and 473628.
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490333/7600/free/473628_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0825 
          Direct_Link(AnzDirectLinks).ver = "2"
         Direct_Link(AnzDirectLinks).Nr = 2939489
         ' ver "2" alone for 2939489; single-gap pair 474589 and 474588.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix496789/7600/free/474589_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix496789/7600/free/474588_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0826 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2939490
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix499294/7600/free/473691_intl_x64_zip.exe"
         ' x86 empty, 64-bit hotfix only. This is the last entry of that shape in the block.
         Direct_Link(AnzDirectLinks).x86 = ""

         AnzDirectLinks += 1   '0827 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2939576
         ' Catalogue pair under secu with both files under "c".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/04/windows6.1-kb2939576-x64_6c54c0ca64349ff293e58dbe20bcb17e2436800a.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/04/windows6.1-kb2939576-x86_bfbdec7064959378b2b91868bcc4fcfa59244fc1.msu"

         AnzDirectLinks += 1   '0828 
          Direct_Link(AnzDirectLinks).ver = "2"
         Direct_Link(AnzDirectLinks).Nr = 2939652
         ' ver "2" alone for 2939652. The i386 number 473653 is 32 above the x64 number 473621.
         Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490720/7600/free/473621_intl_x64_zip.exe"
         Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix490720/7600/free/473653_intl_i386_zip.exe"

         AnzDirectLinks += 1   '0829 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2942883
         ' An .msi installer used for both architectures, so x86 is copied from x64 on the next
         ' line.
         Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/D/4/A/D4A4DE51-7D25-4AAD-B53C-AF3B532582EB/EMIESiteListManager.msi"
         ' This line reads x64 from the slot the counter points at, so it has to stay below the
         ' line that sets x64. If it moved above, x86 would get whatever x64 text the slot held
         ' before instead of this installer's address.
         Direct_Link(AnzDirectLinks).x86 = Direct_Link(AnzDirectLinks).x64

         AnzDirectLinks += 1   '0830 
          Direct_Link(AnzDirectLinks).ver = "2"
         Direct_Link(AnzDirectLinks).Nr = 2942883
         ' Both 2942883 entries end in the same file name, EMIESiteListManager.msi, and differ
         ' only in their folder. The name alone does not tell the two downloads apart.
         Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/C/8/B/C8BDBC40-81FB-4A38-9051-89D0F74DEB0D/EMIESiteListManager.msi"
         ' Same rule as the first 2942883 entry: x86 copies x64 from the current slot, so this
         ' copy must come after x64 is written.
         Direct_Link(AnzDirectLinks).x86 = Direct_Link(AnzDirectLinks).x64

         AnzDirectLinks += 1   '0831 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2943357
         ' Catalogue pair under secu with both files under "c".
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/07/windows6.1-kb2943357-x64_035199134a0e40f5eb6bf83b2781850db5c84d81.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/07/windows6.1-kb2943357-x86_b4b1831a98ce4bf16dda9e2432cf2eb1fe598cb7.msu"

         AnzDirectLinks += 1  '0832 
          Direct_Link(AnzDirectLinks).ver = ""
         Direct_Link(AnzDirectLinks).Nr = 2949927
         ' Last entry of the block. Upper-case suffixes again, as in the browser entries. Any
         ' entry added after it must keep the ascending Nr order and move the running label on to
         ' 0833.
         Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/09/windows6.1-kb2949927-x64_6997BC68B7B58869E297CF7AF97E34783E599D90.msu"
         Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/09/windows6.1-kb2949927-x86_A394EFF059865B380CA03C2D3F6083511D101018.msu"

    End Sub


End Module
