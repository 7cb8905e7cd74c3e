Partial Module DownloadLinks

    ''' <summary>
    ''' Appends one row per update variant to Direct_Link, always at the index just past the current
    ''' AnzDirectLinks, and leaves AnzDirectLinks on the last row written. The method writes 150
    ''' rows. Starting from 0 they fill indexes 1 to 150; starting from 400 they fill 401 to 550.
    ''' Nothing here resets the counter or resizes Direct_Link, so Direct_Link must already accept
    ''' index start+150. A second call appends the same 150 rows again after the first set.
    ''' </summary>
    Public Sub Get_Direct_Links_305()

        '**************************************************

        AnzDirectLinks += 1
        ' Every row follows the same pattern: increment first, then assign the fields of the new
        ' index. Assigning before the increment would overwrite the previous row. Within a row the
        ' order of the ver, Nr and link assignments does not matter, because each sets its own
        ' field, and the rows below mix both orders. An empty ver is what every row uses that is
        ' neither browser-tagged nor numbered.
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr values in this method run in ascending order from 3050265 to 3099862. A value repeats
        ' only on directly adjacent rows, so all variants of one update sit together.
        Direct_Link(AnzDirectLinks).Nr = 3050265

        ' In these .msu links the digits after "kb" in the file name equal the Nr above. Nothing
        ' in this method checks that the two agree, so change them together. The x64 and x86 links
        ' differ in more than the architecture word, since their trailing hex parts differ too.
        ' One link therefore cannot be made from the other by replacing text.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/05/windows6.1-kb3050265-x64_8dadaf601c394601628f03691bdb1dad677936e5.msu"
        ' Both links of this row use the same one-letter folder and the same updt type folder.
        ' Apart from the architecture word, the hex part is the only thing that differs between
        ' them. Rows further down also differ in folder, so check each pair exactly as written.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/05/windows6.1-kb3050265-x86_ee820155d648b5476a84e4ba40ce4383f15462b5.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3050941
        ' This is the only row for 3050941, and it is tagged IE8. No rows exist for the other
        ' browser tags of this Nr.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        ' The IE8 file name has the same plain windows6.1-kb form as the untagged rows, so nothing
        ' in the link marks it as a browser update. The value "IE8" in ver is the only thing that
        ' does.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/04/windows6.1-kb3050941-x64_4c575f5599f5726412fc4bcc4d1d237d1b2a0399.msu"
        Direct_Link(AnzDirectLinks).x86 = "" ' no x86 for IE8

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3050995

        ' One executable serves both architectures. Its file name carries no kb number, so Nr
        ' cannot be matched against the link text for this row.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/03/rvkroots_3f2ce4676450c06f109b5b4e68bec252873ccc21.exe"
        ' This copies whatever x64 holds at this moment, so it must stay below the x64 assignment.
        ' Moved above it, x86 would take the slot's earlier value instead of this link.
        Direct_Link(AnzDirectLinks).x86 = Direct_Link(AnzDirectLinks).x64 ' same for x64 and x86

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3051475

        ' The _zip.exe links carry no kb number anywhere in their path, so Nr is the only thing
        ' tying such a row to its update. Here the x86 file is marked i386. Assigning x86 before
        ' x64 in this row changes nothing, since neither reads the other.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530651/7600/free/483663_intl_i386_zip.exe"
        ' The two hotfix files share a Fix folder but carry different file numbers: x64 is 483661
        ' and x86 is 483663. Turning one link into the other therefore means changing x64 to i386
        ' and also moving the number by two.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530651/7600/free/483661_intl_x64_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3051658

        ' The type folder after software is htfx here. The first row uses updt and the row below
        ' uses secu. This folder is not derived from Nr, so it has to be copied along with the
        ' rest of the link.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/htfx/2015/05/windows6.1-kb3051658-x64_8e7a85dcfa5d7e17dd87ffa245703ee771aed4dd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/htfx/2015/05/windows6.1-kb3051658-x86_4b7ecb5ca84e4a4120d05dfc0f681a4743aef93c.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3051768

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/04/windows6.1-kb3051768-x64_8cf8a28cb94e39c4fc0b5ee4a9889e23257f2b56.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/04/windows6.1-kb3051768-x86_ef2f5e719ac73630ec28da21253a68f84f8efe25.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3054205

        ' Nr 3054205 appears on this row only. Within this method, then, its x86 value is an empty
        ' string rather than a value supplied by some other row.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/06/windows6.1-kb3054205-x64_6916a5669838169f4288ee2727ae80988242d281.msu"
        Direct_Link(AnzDirectLinks).x86 = "" ' no x86 for update

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3054251
        ' In this row x64 has the higher file number, 483703 against 483702 for x86. That is the
        ' reverse of the 3051475 row above, where x64 was lower. Which number belongs to which
        ' architecture can only be read from the _x64_ or _i386_ part of the name.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix528028/7600/free/483703_intl_x64_zip.exe"
        ' Every _zip.exe x86 link in this method ends in _intl_i386_zip.exe and never contains the
        ' text x86. A plain text search for "x86" in these links finds nothing.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix528028/7600/free/483702_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3054476

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/05/windows6.1-kb3054476-x64_19c4868fc6d05cc865490a9caf4ded6cb777750d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/05/windows6.1-kb3054476-x86_6557277a54318f9611e77bb3121e4e2718475b0e.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3055642

        ' Both 3055642 files sit in the c folder, while the 3054476 row above keeps its pair in d.
        ' The folder letter goes with each update, not with its position in the list.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/04/windows6.1-kb3055642-x64_cc13db5a18e3531c854e85263e66055cdd081678.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/04/windows6.1-kb3055642-x86_2f1ac561188e1af40796273ce672de6c73259202.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3056066

        ' This is another hotfix pair one number apart with x64 higher: 483748 for x64 and 483747
        ' for x86, inside the Fix folder shared by both links.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix532434/7600/free/483748_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix532434/7600/free/483747_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3057154

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3057154-x64_f56d55b66d432330ab08566b3afdfb4c85712a8f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3057154-x86_7baaa5c6fc7e53c92c4b60378eee30859433bb51.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3057839

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/05/windows6.1-kb3057839-x64_9cf660c7f39f07263bf3181add4e79d4da4ff98d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/05/windows6.1-kb3057839-x86_909328bdeab6e95a215900465ac76a927f14aaec.msu"

        '**************************************************

        AnzDirectLinks += 1
        ' Four rows share Nr 3058515 and differ only in ver and links. The IE8 file name has no
        ' browser prefix, while the IE9, IE10 and IE11 names start with ie9-, ie10- and ie11-.
        ' Building one of these links from another by adding or removing a prefix would give a
        ' wrong name for IE8.
        Direct_Link(AnzDirectLinks).Nr = 3058515
        Direct_Link(AnzDirectLinks).ver = "IE8"
        ' If ver were left empty on this row, none of the fields written here would tell it apart
        ' from an untagged row for 3058515. The links would not do it either, because they carry
        ' no browser prefix.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3058515-x64_fcfd2e13b5535fae3ca966f59fab18f7a244b498.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3058515-x86_3190caf641bb8fb441f36d93b23acb9744133a46.msu"

        ' The four 3058515 rows run IE8, IE9, IE10, IE11. Every other Nr here with all four
        ' browser rows keeps the same order: 3065008, 3065822, 3074886, 3078071, 3087038, 3087985
        ' and 3093983.
        AnzDirectLinks += 1
        ' Nr is written again on each browser row because every increment moves to a fresh slot.
        ' The value from the IE8 row does not carry over, and an omitted Nr would leave that
        ' slot's earlier contents in place.
        Direct_Link(AnzDirectLinks).Nr = 3058515
        Direct_Link(AnzDirectLinks).ver = "IE9"
        ' All eight 3058515 links sit in the d folder and the secu type folder. For this Nr the
        ' folders agree across browsers and architectures, unlike the 3078071, 3087038 and 3093983
        ' groups further down.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/ie9-windows6.1-kb3058515-x64_ffbed44cf752edc06b90bdec16901a6f28ad4c48.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/ie9-windows6.1-kb3058515-x86_9649867b947f8540564394f965d4ae608b810bf9.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3058515
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/ie10-windows6.1-kb3058515-x64_074d881499e99babf0b3c701371f3bce5a775fb9.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/ie10-windows6.1-kb3058515-x86_b41124cbdae76a25cfde928711f910725e8effd5.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3058515
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/ie11-windows6.1-kb3058515-x64_5ff86f28824d7dfef00db0d593000a7dd36e1c34.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/ie11-windows6.1-kb3058515-x86_344e1b8db994ff6c6e815671e2937aa5b0584043.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3059317

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/05/windows6.1-kb3059317-x64_b68db33239bddcb59e881252cfc7b79d58a2f26b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/05/windows6.1-kb3059317-x86_7dbad42dd71389bb65948b81220fc019d77c8b77.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3060716

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3060716-x64_49727bab5e712459ea1889422f17a847732ff8f1.msu"
        ' The x64 and x86 links sit under different one-letter folders. Copy each link as
        ' published rather than deriving it from its partner.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/07/windows6.1-kb3060716-x86_3343f0fc7f59da31f5fde1ef09acd148b59ba815.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3060738

        ' This pair is again one number apart with x64 higher, 484150 against 484149, and both
        ' files share the Fix folder.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530042/7600/free/484150_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530042/7600/free/484149_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3061518

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/05/windows6.1-kb3061518-x64_3cdd6f0185403c59fc4f6e40b3180dbd74b01051.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/05/windows6.1-kb3061518-x86_2fc5e70559834e4020002b3e3bc14e951f57e054.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3062577

        ' Nr 3062577 has only this row, so no second row supplies an x86 value for it. The
        ' trailing note on the x86 line matches the one on the 3054205 row.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/05/windows6.1-kb3062577-x64_286d03d65a2b2ef1b7c6119a41e36848f944d8b4.msu"
        Direct_Link(AnzDirectLinks).x86 = "" ' no x86 for update

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3062740

        ' The operating-system hotfix paths write Server2008 with no escaped space before the
        ' year. The browser hotfix paths further down write Server%202008. The two path families
        ' therefore cannot be built from one template by swapping only the product name.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix111973/7600/free/484435_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix111973/7600/free/484434_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3062741
        ' Both links are left empty here. This does not mean a missing architecture, as the empty
        ' x86 strings elsewhere do. The flag below is the only field that sets this row apart from
        ' a row without links.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' Only rows that need this flag assign it, and they always set it to True. Every other row
        ' leaves the slot's existing value.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        ' A second row for the same Nr, numbered "2". The unnumbered row above is server-only, and
        ' this numbered row is the one that carries the links.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 3062741
        ' The linked 3062741 row uses Fix112137, a different Fix folder from the 3062740 row just
        ' above, although the two Nrs differ by one. Its own pair is x64 485035 and x86 485034.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix112137/7600/free/485035_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix112137/7600/free/485034_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3063060

        ' Here the file numbers are 484334 for x64 and 484332 for x86. The gap between the two
        ' architectures is two in this row, not one.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix532663/7600/free/484334_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix532663/7600/free/484332_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3063109

        ' The cab file names begin with windows6.x instead of windows6.1, and their hex parts are
        ' upper case. A check that expects the windows6.1-kb prefix of the .msu rows would match
        ' neither link in this row.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/02/windows6.x-hypervintegrationservices-x64_13C0AC05B75B33666A27C1E4E316746E3324C2B6.cab"
        ' The x86 cab sits under the d folder while the x64 cab sits under c, so the two links
        ' differ in folder as well as in name.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/02/windows6.x-hypervintegrationservices-x86_0F004F7CAD3E8BAECEC0A45CA1D72EB9D5F7AB4B.cab"
        ' These .cab file names carry no kb number, and the same name stem appears again for
        ' 3071740. Nr is therefore the only field tying this row to its update. The cab flag is
        ' set to match the .cab extension of both links.
        Direct_Link(AnzDirectLinks).cab = True

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr 3063283 gets this single row. Both links are empty and both flags are set to True, so
        ' only Nr, the empty ver and the two flags describe it.
        Direct_Link(AnzDirectLinks).Nr = 3063283
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' This row sets cab although it has no links. It is the only row here that sets both cab
        ' and only_on_BRITENIX_server.
        Direct_Link(AnzDirectLinks).cab = True
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3063858

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/05/windows6.1-kb3063858-x64_4ffeb8f40849fda81188e3aad055a30fd9972bd5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/05/windows6.1-kb3063858-x86_3d821d3f47789e11dc3145f436e112762935f126.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3064209

        ' As with 3065987 below, both hex parts here are upper case while the windows6.1-kb prefix
        ' stays lower case. The letter case changes inside a single file name.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/06/windows6.1-kb3064209-x64_6111DF6A0E6CC96D7E2164FFE7E76BA443A8E555.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/06/windows6.1-kb3064209-x86_80220B19091101CC6BACE792714B17A078AA031E.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3064222

        ' Fix93238 has five digits after Fix, while other rows have six or seven, such as
        ' Fix530042 and Fix3338063. Fix folder names do not have a fixed length.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix93238/7600/free/484443_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix93238/7600/free/484442_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        ' Nr 3065008 is the only four-browser group here whose links are all _zip.exe hotfix
        ' files. The other four-browser groups all use .msu files.
        Direct_Link(AnzDirectLinks).Nr = 3065008
        Direct_Link(AnzDirectLinks).ver = "IE8"
        ' The IE8 row of 3065008 uses the operating-system hotfix path. The IE9, IE10 and IE11
        ' rows below each use a browser-specific path instead.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix115782/7600/free/484898_intl_x64_zip.exe"
        ' The IE8 pair goes through the sp2 and 7600 segments of the operating-system path, while
        ' the three browser rows below use sp1 and 0000. In this row x86 has the higher file
        ' number, 484899 against 484898 for x64.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix115782/7600/free/484899_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3065008
        Direct_Link(AnzDirectLinks).ver = "IE9"
        ' The x64 and x86 files of one browser variant have neighbouring file numbers, and which
        ' one is higher varies from row to row. Do not assume an order when editing.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%209%20for%20Windows%207%20or%20Server%202008%20R2/sp1/Fix114286/0000/free/485069_intl_x64_zip.exe"
        ' The IE9 pair is x64 485069 and x86 485068, so here x64 is the higher one, the opposite
        ' of the IE8 row above.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%209%20for%20Windows%207%20or%20Server%202008%20R2/sp1/Fix114286/0000/free/485068_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3065008
        Direct_Link(AnzDirectLinks).ver = "IE10"
        ' In the IE10 row x86 is higher again, 485067 against 485066 for x64. Within the 3065008
        ' group the order flips from row to row: IE8 and IE10 have x86 higher, IE9 and IE11 have
        ' x64 higher.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2010%20for%20Windows%207%20SP1%20or%20Server%202008%20R2%20SP1/sp1/Fix115780/0000/free/485066_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2010%20for%20Windows%207%20SP1%20or%20Server%202008%20R2%20SP1/sp1/Fix115780/0000/free/485067_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3065008
        Direct_Link(AnzDirectLinks).ver = "IE11"
        ' The IE11 folder name contains a slash after Windows%207, so this path has one more
        ' segment than the IE9 and IE10 paths. Splitting these links on "/" and reading a fixed
        ' segment would land on a different part for IE11. Every IE11 _zip.exe row below uses the
        ' same layout.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix115778/0000/free/485071_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix115778/0000/free/485070_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3065822
        Direct_Link(AnzDirectLinks).ver = "IE8"
        ' All eight links of 3065822 sit in the d folder and the secu type folder, as with
        ' 3058515. Only the ie9-, ie10- and ie11- prefixes and the hex parts change from row to
        ' row.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3065822-x64_e66d4720dfdb95efd76e6e65e80061a9c9858dbc.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3065822-x86_73b19a44858849458c46cd6b4f855b64ed2c2a87.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3065822
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie9-windows6.1-kb3065822-x64_e3f5bce38f1c2c5cb4b7090a6bf33fac9aa39bcd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie9-windows6.1-kb3065822-x86_f92aff29ab85e86c4a9d6fceb53c8d71134f20dc.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3065822
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie10-windows6.1-kb3065822-x64_f6c7ff7eacf64a3a75c0f777c472a7273edcef00.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie10-windows6.1-kb3065822-x86_7296d7a409dfcc302b8c1010b3d3a08e9d33c7f2.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3065822
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie11-windows6.1-kb3065822-x64_23a21be2947c7f25d95cab281d7879571537d8a5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie11-windows6.1-kb3065822-x86_ecfa22d013b54b1e0177b8ed47c68d39dd152e57.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3065979

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/06/windows6.1-kb3065979-x64_a7428bb7f58551b07b0ec573b82ba84bea400d6a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/06/windows6.1-kb3065979-x86_0b8145b47dc2db423b2db4b3c4acf03fdd053563.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3065987

        ' The hex parts of these two file names are upper case, unlike most links here. A
        ' case-sensitive comparison with a lower-case copy of the link would not match.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/07/windows6.1-kb3065987-x64_F799BC97DEE063F165D9FA24F6B9ADC97686EA21.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/07/windows6.1-kb3065987-x86_2E45BA8A84A90C7A3F16A5966D2A73DE94E9A06F.msu"

        AnzDirectLinks += 1
        ' ver holds text. The values "", "2", "3", "4", "IE8", "IE9", "IE10" and "IE11" all appear
        ' in this method, so any comparison on ver compares strings and never treats "2" as a
        ' number.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 3065987
        ' The "-v2-" in both file names matches ver "2". The unnumbered row above keeps its own
        ' plain file names, so each version of 3065987 has separate links.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/07/windows6.1-kb3065987-v2-x64_9ca3a0214b16471e950221f1b0fa83909547144f.msu"
        ' The v2 pair sits in the c folder while the unnumbered pair above sits in d. The two
        ' versions of 3065987 differ in folder as well as in file name.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/07/windows6.1-kb3065987-v2-x86_52b432a85aea3f6cf1bb047d4118a6d4be9bf5e5.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr 3066439 appears on this row only, and neither the cab flag nor the server-only flag
        ' is assigned here.
        Direct_Link(AnzDirectLinks).Nr = 3066439
        ' This literal text, not an empty string, fills both links. A test for "" or
        ' String.IsNullOrEmpty returns False for these fields, so this row does not look like the
        ' x64-only rows. Any comparison against the marker must use exactly this spelling.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3066710

        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix115274/7600/free/484747_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix115274/7600/free/484746_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3067505

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3067505-x64_6777ece48c8d3c7b305b16b7ff330768772520c8.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3067505-x86_b1d640de0b63aba1ca772decb2fc67a9c66d2767.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3067902

        ' Nrs 3067902, 3067903 and 3067904 follow each other on consecutive rows, yet their links
        ' use htfx with d, secu with c and secu with d. The folder of one Nr says nothing about
        ' the folder of its neighbour.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2015/09/windows6.1-kb3067902-x64_4910ed21d56923701d9be77fc1c95d83864c403a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2015/09/windows6.1-kb3067902-x86_42b6ca06875740e9e07494dee870530dde392f68.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3067903

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/07/windows6.1-kb3067903-x64_32ade96fc5ca8915c044307a24aaff2415931708.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/07/windows6.1-kb3067903-x86_da835b25f8fc030e272b8b20a6381fc1167b28d0.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3067904

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3067904-x64_d279daad72bcc328d7825d0ca6763a43d77638a6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3067904-x86_732b96ebfc5393ad550f15800f410b03d4214da3.msu"

        '**************************************************

        AnzDirectLinks += 1
        ' This is the only row for 3068364, so this method has no IE9, IE10 or IE11 row for that
        ' Nr.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 3068364
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3068364-x64_1f263d3a429f0fd696a0ec1afe79e635cfdd449e.msu"
        ' This IE8 row has an x64 link only. The empty x86 follows the same convention as the
        ' commented IE8 row for 3050941.
        Direct_Link(AnzDirectLinks).x86 = ""

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3068457

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3068457-x64_08099524a2de2710a6e5f34978a248d36483e5cc.msu"
        ' The x64 hex part is lower case and the x86 one upper case within the same row. Keep each
        ' link exactly as written.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3068457-x86_66ED7496DD7B3124A841BB42B8E3FD1AFA6D2BEC.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3068708

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/06/windows6.1-kb3068708-x64_1ce8daca73621d47367242d57f4a9fd702d31df9.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/06/windows6.1-kb3068708-x86_cb9e263f816e308857478f1c1adf02b370ab9841.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3069114

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3069114-x64_380cffc619454ec076daf6d00e14b4835da400ba.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3069114-x86_de523731c3d266fd5ef55566d51006b4cdcde2c2.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3069392

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3069392-x64_e1f202c930ef17b3eb67accc5e70c21c08b2a1d3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3069392-x86_96c32334b11098f74f6e03f4bb7e0eff32b997ad.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3069762

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3069762-x64_9486db51af7fca83a604576379b8d64db7db67e4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3069762-x86_d13d8015b1258a21a9b9e9877c1cdf4d32990a79.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3070102

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3070102-x64_26cb5b555f2085839f049d7f6716beda72e2cdd7.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3070102-x86_3912ff429134134c58372018456b0b849365aa91.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        ' Only version "3" of this update has a row, with no rows numbered "" or "2". The link
        ' itself carries no version mark, so ver is the only record of it.
        Direct_Link(AnzDirectLinks).Nr = 3070714
        ' This version-3 pair is x64 485181 and x86 485180, one apart with x64 higher, under the
        ' shared Fix110748 folder.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix110748/7600/free/485181_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix110748/7600/free/485180_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3070738

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3070738-x64_d025081d2ac4af608fcdc29cade03bb3901b66da.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3070738-x86_93f2e71a0839aaaa39e3a357261d2ad5727bf19e.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3071700
        ' This is the only row for 3071700, and it is tagged IE11. No rows exist for IE8, IE9 or
        ' IE10.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix114044/0000/free/485365_intl_x64_zip.exe"
        ' In this IE11 row x86 has the higher number, 485366 against 485365 for x64.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix114044/0000/free/485366_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3071740

        ' This file name stem matches the 3063109 row, but the hex part and folder differ. Each
        ' row must keep its own link, and neither can be reused for the other.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/07/windows6.x-hypervintegrationservices-x64_7D065C0070AB1BA68C6C868ED26BC65BD00D1343.cab"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/07/windows6.x-hypervintegrationservices-x86_032179110E0371484BE573A01FEA5E8FD871192D.cab"
        ' cab must be set again on this row. The flag set for 3063109 belongs to that earlier slot
        ' and does not carry over to this one.
        Direct_Link(AnzDirectLinks).cab = True

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3071756

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3071756-x64_b1aab0ef3752c52636409b50eb7853f645859e78.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3071756-x86_31bf25fd49f04f2397666a6ff45d5f676202efc9.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3072305

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3072305-x64_e1b0dcf4ffcd8101e2d191eff934b087ef1af806.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3072305-x86_8514a610fc87bf01cf239c8472a13f32bb63a894.msu"

        AnzDirectLinks += 1
        ' No separator line stands above this row, but it starts a new Nr, 3072449, rather than
        ' adding to 3072305. This update has rows for IE10 and IE11 only.
        Direct_Link(AnzDirectLinks).Nr = 3072449
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2010%20for%20Windows%207%20SP1%20or%20Server%202008%20R2%20SP1/sp1/Fix118657/0000/free/485514_intl_x64_zip.exe"
        ' The IE10 pair is x64 485514 and x86 485513 under Fix118657. The IE11 row below uses
        ' Fix118655 with x64 485510 and x86 485511. The two browser rows of one update therefore
        ' have separate Fix folders, and the x64/x86 order flips between them.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2010%20for%20Windows%207%20SP1%20or%20Server%202008%20R2%20SP1/sp1/Fix118657/0000/free/485513_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3072449
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix118655/0000/free/485510_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix118655/0000/free/485511_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3072595

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3072595-x64_f9900122921c9b9f28f3d7abaeb400df1bb38efc.msu"
        ' This row has an x64 link only, and x86 is left as an empty string.
        Direct_Link(AnzDirectLinks).x86 = ""

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3072630

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/06/windows6.1-kb3072630-x64_d5130670d4c9ce8618180fa8f2ce40401b9ca7e4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/06/windows6.1-kb3072630-x86_482a2eb17f3d5290b6224608a16533fce495e4e6.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3072633

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3072633-x64_1bbec5f5dc46c284e56a761279ca42e6f0d47b6d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3072633-x86_e801860fadd98003c0d7efb17168549bc26ca0b8.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3074543

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3074543-x64_142519be784f3d2b31327abf2636b3e5637cd4a4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3074543-x86_2c5e35baae5bfa1a4e4d49f55af2988cc4dac9ad.msu"

        '**************************************************

        AnzDirectLinks += 1
        ' All eight 3074886 links sit in the d folder and the secu type folder, the same uniform
        ' layout as 3058515 and 3065822.
        Direct_Link(AnzDirectLinks).Nr = 3074886
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3074886-x64_793a91431f1265e9340a0b06e0dbc6bde171a881.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3074886-x86_3eb2d31ea0b4e8431c9dae4b8c37053cdb4ed164.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3074886
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie9-windows6.1-kb3074886-x64_178d03d8815ed5068038c169ab936809073bb47e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie9-windows6.1-kb3074886-x86_dfd43ff15520e39ddac8cd089af0c7237b0824cb.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3074886
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie10-windows6.1-kb3074886-x64_e65db15b393fe6917a689d03baa81325bb67a1bb.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie10-windows6.1-kb3074886-x86_847febb8af4c3ff86fd768e6d0d37941ce9e7faa.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3074886
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie11-windows6.1-kb3074886-x64_402e27c98ba8ee2909d1269366446c8da0905cbd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie11-windows6.1-kb3074886-x86_6593ff8f920f69be409334cb22449e76400577d4.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3075220

        ' Nrs 3075220, 3075222 and 3075226 run on consecutive rows with both architectures in the
        ' d folder and the secu type folder. Only the kb digits and the hex parts differ between
        ' these rows.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3075220-x64_aa1f21337a50e431e65b348c4799b5ca2e9e636f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3075220-x86_1e46613aed15b1bba9fb37f2fddd391d41ff3e49.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3075222

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3075222-x64_a4fbefe464e6c9d4c3924516379a570f7884e289.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3075222-x86_f1ee54e30726e374d6a6673ea197fed8d39c8ef8.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3075226

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3075226-x64_edcaa1b72946b2894f0a3debf08adb059d5a254b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3075226-x86_4ac94a6fd2b0038520d9bdab3d98d3779f557f7f.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3075249

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/08/windows6.1-kb3075249-x64_b82a1bf3811a08f3451d1221f42c19ebb2c0daec.msu"
        ' The x86 file of 3075249 sits in the c folder while its x64 file is in d.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/08/windows6.1-kb3075249-x86_b91b7ce50510efb84a627a50af7184784779b620.msu"

        '**************************************************

        AnzDirectLinks += 1
        ' Nr 3075516 has only IE10 and IE11 rows, like 3072449 above. Here, though, the links are
        ' .msu files with ie10- and ie11- prefixes, not _zip.exe hotfix files.
        Direct_Link(AnzDirectLinks).Nr = 3075516
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie10-windows6.1-kb3075516-x64_a893bc50274a9c22c6a612b41c9113e30f35a45f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie10-windows6.1-kb3075516-x86_cd9cd2d1abb71d0d32ca793cc7e775a0302020e9.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3075516
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie11-windows6.1-kb3075516-x64_f64868843dd7ca0ad448aec6b936a646f819a22f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie11-windows6.1-kb3075516-x86_f3fbfe707bd1b74bfaa3a32549254edca33ed1c0.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3075623

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2015/08/windows6.1-kb3075623-x64_e2f7e86fba13b4a6f6dce7f4e7258425c6c475e0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2015/08/windows6.1-kb3075623-x86_000b48740ce2fe35d1c98591e55b18eea4175003.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3075851

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/08/windows6.1-kb3075851-x64_5a748d6f403e548c985c81778c1c8e5967bf7c58.msu"
        ' Here x64 is in the c folder and x86 in d, the reverse of the 3075249 row above.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/08/windows6.1-kb3075851-x86_8a98abe580e7b47657984de3be54eed9cb27e1fb.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3076895

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3076895-x64_6a8fb82fa391d09a078b7f6d63a070a481d0750b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3076895-x86_b4e92bb314404801d2816c2d53b6449e654ce6bc.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3076949

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3076949-x64_13cb56a9879ca98d6644e8357b3fc52c9acfb785.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3076949-x86_534060f9bddb4dba2c47cd36b9f277369ecd8beb.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3077657

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3077657-x64_86b4e4699119048c2cb3b2d0548fab440a1f7de1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3077657-x86_b81f32f04a061c0d1043ad1c55ca276a1224853a.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3077715

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/08/windows6.1-kb3077715-x64_7321892be291fde53ade103c82067f3d907728cd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/08/windows6.1-kb3077715-x86_755799fd6f9a7ba7b7a17f40a8d6962bf1178a72.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3078071
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/07/windows6.1-kb3078071-x64_f4d058a855321c347670ec078d83155dd861c3cf.msu"
        ' For 3078071 the four browser rows use a mix of the two one-letter folders. Sometimes x64
        ' and x86 of one row are in different folders, so no link here can be made by changing the
        ' folder of another.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/07/windows6.1-kb3078071-x86_1878ff8ce303b5432a43c255c273669fa4dc8f84.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3078071
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/07/ie9-windows6.1-kb3078071-x64_b267225aadce5fbccb5dde6ea02f9e8637bf9773.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie9-windows6.1-kb3078071-x86_781a8a2a3e33510578aac4ae6451cb2759fd2832.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3078071
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/07/ie10-windows6.1-kb3078071-x64_0556ce3209b96b44623dcba7656a4ab9f3d18309.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie10-windows6.1-kb3078071-x86_b5d8dc42728de62cf27a100aa9bf32268370d556.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3078071
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie11-windows6.1-kb3078071-x64_3df62c5b0c24b240ba8231d11d6cdc25bdee8626.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/ie11-windows6.1-kb3078071-x86_b2194447fdb47886be5d40e3658febd7731f5730.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3078412

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2015/08/windows6.1-kb3078412-x64_de191a64273217f7f60e120377c703810b9af8b2.msu"
        ' This row has an x64 link only, and x86 is left as an empty string.
        Direct_Link(AnzDirectLinks).x86 = ""

        '**************************************************

        ' wird nicht zum Download angeboten
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' VersionText is assigned only on the two 3078601 rows and the two 3097877 rows in this
        ' method. Every other row leaves the field as the slot already held it.
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.4"
        Direct_Link(AnzDirectLinks).Nr = 3078601

        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' The earlier VersionText row is server-only with no links, and the later one below
        ' carries the links.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        'Version 2
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.5"
        Direct_Link(AnzDirectLinks).Nr = 3078601

        ' These file names carry no -v2- mark even though the comment above names a second
        ' version. VersionText is the only field that records the difference from the row before.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3078601-x64_df86415b7464c74c360cc7d2f2d9a3e49509bcf1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3078601-x86_4f9dbab91f23d4f39f6594026a740c0ea8507a7b.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3078632

        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix3338063/7600/free/486341_intl_x64_zip.exe"
        ' This _zip.exe row has an x64 link only, and x86 is left as an empty string.
        Direct_Link(AnzDirectLinks).x86 = ""

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3078667

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/08/windows6.1-kb3078667-x64_7cbc9f4467945130fffbdb5aee4daf7e15f78ba7.msu"
        ' The x64 file of 3078667 sits in the d folder and its x86 file in c.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/08/windows6.1-kb3078667-x86_f17f709bae924d9866be78af4ce3f0dcd6cb81f9.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3079757

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3079757-x64_d236c9931d55adb2ae73f39d19e809c02718e140.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3079757-x86_e4663807a213882b72c55276f4542678be797aa3.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3079821

        ' These links use a different path layout with an upper-case "KB" in the file name. A
        ' case-sensitive search for "kb3079821" would miss them, unlike the lower-case names in
        ' most rows.
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/9/E/5/9E580650-1EF9-4939-8999-A4483207BE10/Windows6.1-KB3079821-x64.msu"
        ' These links end directly in -x64.msu and -x86.msu with no hex part, and each
        ' architecture has its own folder path. Neither link can be produced from the other.
        Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/5/7/6/57618A24-5F36-4E29-876D-F2C67B57B2F9/Windows6.1-KB3079821-x86.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3079904

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3079904-x64_718e5a108bc081b1bcc24fb6d5db89c9d46c51ba.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3079904-x86_f496b848c11be5a91737c2f8266d226fa6e3db85.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3080079

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/09/windows6.1-kb3080079-x64_2cb24acbc7ecbad33d452fdb00a57343e90dc3e5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/09/windows6.1-kb3080079-x86_1b0379e5731934f6f14456588348e9f371d0c4df.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3080140

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2015/09/windows6.1-kb3080140-x64_a97ca927a8075bed96becfec7c20b3912350f84b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2015/09/windows6.1-kb3080140-x86_e02cfb2221b87cac0995fae55c5e0af050d06d3f.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3080149

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/08/windows6.1-kb3080149-x64_f25965cefd63a0188b1b6f4aad476a6bd28b68ce.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/08/windows6.1-kb3080149-x86_3d35229a4f48ada7b2a0ef048dd424bc2eae63ca.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3080446

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/09/windows6.1-kb3080446-x64_d95d07f35284fa5cf9a15458ca0830313f1137aa.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/09/windows6.1-kb3080446-x86_ae97bba1015f8b3a819486b1c443ed2ecd21c72d.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3081320

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/10/windows6.1-kb3081320-x64_c439d01e4e8846931c13c523e36cd856d060026b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/10/windows6.1-kb3081320-x86_9bfa1cad6387b2e50d06dd704bf9f3bae02e0a7a.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3081377

        ' The two file numbers here are two apart: 486477 for x64 and 486475 for x86.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix3628648/7600/free/486477_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix3628648/7600/free/486475_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3081954

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/10/windows6.1-kb3081954-x64_e76a3b073adfd0488f6c5cead015646909dac4c1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/10/windows6.1-kb3081954-x86_6923f45cb40e2a5035941467866ca010b3618b39.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3082849
        Direct_Link(AnzDirectLinks).ver = "IE11"
        ' Nr 3082849 has a single IE11 row. Its pair is x64 486597 and x86 486596 under
        ' Fix3702937, using the extra-slash IE11 folder layout.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix3702937/0000/free/486597_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix3702937/0000/free/486596_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3083324

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/08/windows6.1-kb3083324-x64_41a7815350373ef71b6dd48562e9714ded29327a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/08/windows6.1-kb3083324-x86_655683b829416210080a05994259509d0503ef7d.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3083710

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/09/windows6.1-kb3083710-x64_ea0f8f130865c919eb7b8a679e7e502cf45a47c8.msu"
        ' The x64 and x86 files sit in different month folders. The x86 link cannot be made from
        ' the x64 one by swapping the architecture word.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/10/windows6.1-kb3083710-x86_55fa2107bdd97afe8bdcf5f77d0ccd8084da8d6d.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3083992

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3083992-x64_84e2ac0b4a9c6121796098979be2a62212ffa191.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3083992-x86_2d0dd7aa599d654aed7cac0ab66ca350c8a6aa2d.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3084135

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3084135-x64_b21bfce8e2040f26e54697235c1f6d0e18f5cf50.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3084135-x86_a0a069e6f9729e000a118faf6440629465315094.msu"

        '**************************************************

        AnzDirectLinks += 1
        ' Only version "4" has a row, and it matches the "-v4-" in both file names. No rows exist
        ' for earlier versions of 3084392.
        Direct_Link(AnzDirectLinks).ver = "4"
        Direct_Link(AnzDirectLinks).Nr = 3084392
        ' The v4 links are split across folders, with x64 under c and x86 under d, so the version
        ' mark is not the only difference between them.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/htfx/2015/11/windows6.1-kb3084392-v4-x64_cfca375ffc489f20996a8e131431feb0ce22f3fe.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2015/11/windows6.1-kb3084392-v4-x86_5c3c3d4a5a40570088b0b42d395c39b106ca1388.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3086255

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3086255-x64_cc45ada905486ae2545da1aa346aa4ee68b74bb4.msu"
        ' Here x64 is in the d folder and x86 in c.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/08/windows6.1-kb3086255-x86_2c6997a6be96e7542413a38af4c92c3aaa562393.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3087038
        Direct_Link(AnzDirectLinks).ver = "IE8"
        ' For 3087038 the IE8 row keeps both files in d. IE9 and IE11 have x64 in c and x86 in d,
        ' and IE10 has them the other way round.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3087038-x64_e66d41287092b900cd0b5ac55ffaa368c2c08f76.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3087038-x86_3e7c1855aa04929b6563d0e2929c74001c5acf52.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3087038
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/08/ie9-windows6.1-kb3087038-x64_991472c0d2d1cedf6b56f976b51bdb20d6874f51.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/ie9-windows6.1-kb3087038-x86_d281ef5ce820680b1b08fc1cc9d9ada870c4b543.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3087038
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/ie10-windows6.1-kb3087038-x64_07e0c21af92db03b1d7c2cf713642a1e950cebf7.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/08/ie10-windows6.1-kb3087038-x86_03c4e491c783cc0329079d4be1f266578d475a81.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3087038
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/08/ie11-windows6.1-kb3087038-x64_7d99f7233369b551cf230c168018fd8cf5e6e69e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/ie11-windows6.1-kb3087038-x86_abbb603bd0f631437e70016f941a411239f6811b.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr 3087039 comes right after the 3087038 group and has one untagged row, while 3087038
        ' has four browser rows. Nrs one apart can have a different row layout.
        Direct_Link(AnzDirectLinks).Nr = 3087039

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/09/windows6.1-kb3087039-x64_84e034e020f101d36398c0ad70813bdb8fe3a84c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/09/windows6.1-kb3087039-x86_6b7052d39cbb7aa4ce8eb4c14d833b08080acc15.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 3087873
        ' The ver "2" matches "-v2-" in both file names. No unnumbered row exists for 3087873.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2015/09/windows6.1-kb3087873-v2-x64_098e3dc3e7133ba8a37b2e47260cd8cba960deb8.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2015/09/windows6.1-kb3087873-v2-x86_6e63b2150058e51f8a601c7d09a32ba61ad3254a.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3087918

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3087918-x64_695a546fc6e6c211fe59a4ea93ff9cd59049b361.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/windows6.1-kb3087918-x86_21020bf7ecc617fff6c248a22e00c6c488a41416.msu"

        AnzDirectLinks += 1
        ' The second 3087918 row uses "-v2-" file names in a later folder, while the unnumbered
        ' row above keeps the plain names. Both rows stay in the table.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 3087918

        ' Both versions of 3087918 keep their files in the d folder. They are separated by the
        ' -v2- mark, the hex parts and the month folder.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/10/windows6.1-kb3087918-v2-x64_e840a08dfc45d29a9b63023c00d0f3df28f2eded.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/10/windows6.1-kb3087918-v2-x86_aff938d189153f0a9bac822fabacfd574288c828.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3087985
        Direct_Link(AnzDirectLinks).ver = "IE8"
        ' For 3087985 the IE8, IE9 and IE10 rows keep all their links in the c folder. Only the
        ' IE11 row has both links in d.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/08/windows6.1-kb3087985-x64_fc11f2fc234c60ce30efd7fd27bc205259921d9c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/08/windows6.1-kb3087985-x86_250e7a092906f0b054c31a56ed080af58a6ad466.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3087985
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/08/ie9-windows6.1-kb3087985-x64_96dc322cd7767bdf26cdf8e6f09c65d100bf9fb6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/08/ie9-windows6.1-kb3087985-x86_ccb6adab809e85435fe49b0e8d63b2159f99d7ad.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3087985
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/08/ie10-windows6.1-kb3087985-x64_404ab9b2614d33776eb864e690ba2f030e16f82d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/08/ie10-windows6.1-kb3087985-x86_1ba1c45833e2df83d4e8bb348816163582cbe945.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3087985
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/ie11-windows6.1-kb3087985-x64_0ffadd3a42038e073083dac45ac1f37ee8e2355e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/08/ie11-windows6.1-kb3087985-x86_fb42e9b7d260aa404bc15a1c11b21cf4b3f643eb.msu"

        '**************************************************

        ' nicht für Downloadkatalog
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Apart from the comment above it, this row sets no flag that records the note. In every
        ' field it looks the same as an ordinary row with two links.
        Direct_Link(AnzDirectLinks).Nr = 3088195

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/10/windows6.1-kb3088195-x64_27926d40ebab08a2716adaf8f719fce7ae446384.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/10/windows6.1-kb3088195-x86_290151376cfeac820aa5d7e7249332bf601e5506.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3088944

        ' This follows the same pattern as 3062741. An unnumbered server-only row with empty links
        ' comes first, then a row numbered "2" that carries the links.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 3088944
        ' This path holds an unescaped en dash, commas and parentheses next to %20 escapes.
        ' Passing the whole string through a URL encoder again would turn each %20 into %2520, so
        ' keep it exactly as stored.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1076822/30729.8693/free/488159_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1076822/30729.8693/free/488158_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3090045

        ' Both rows for 3090045, unnumbered and "2", carry the literal marker in both links.
        ' Neither is flagged server-only.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' Both 3090045 rows hold the same marker text in both links and the same Nr. ver is the
        ' only field assigned here that differs between them.
        Direct_Link(AnzDirectLinks).Nr = 3090045

        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3090303

        ' This pair is x64 486708 and x86 486707 under Fix4188302, again one apart with x64
        ' higher.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix4188302/7600/free/486708_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix4188302/7600/free/486707_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 3092384
        ' Only version "2" has a row. The _zip.exe link carries no version mark, so ver alone
        ' records it.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp1/DevDiv1082077/50727.8667/free/487399_intl_x64_zip.exe"
        ' This .NET Framework 2.0 path uses the sp1 segment, while the later .NET Framework 2.0
        ' row for 3096436 uses sp2. The sp segment changes even within one product path.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp1/DevDiv1082077/50727.8667/free/487398_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3092601

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/10/windows6.1-kb3092601-x64_3ec4ecb7257f5c703dd5f078fa50127cfa2c3c7d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/10/windows6.1-kb3092601-x86_c0c0038961ddc805b64725335e31c8986eaab270.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3092627

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/08/windows6.1-kb3092627-x64_f298b163520bae56e8b0770f24f1c140709877c6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/08/windows6.1-kb3092627-x86_2688c5599d1800d4bc23355b55fd737de084a4b6.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        ' Only version "3" has a row, and as with 3070714 the link carries no version mark.
        Direct_Link(AnzDirectLinks).Nr = 3093503

        ' This version-3 pair is x64 486956 and x86 486955 under Fix3948225.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix3948225/7600/free/486956_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix3948225/7600/free/486955_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3093513

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/09/windows6.1-kb3093513-x64_2c1e5ff88f5acbd93bb3d80b09731db3fb85eb1e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/09/windows6.1-kb3093513-x86_a4bd5e6e7933351d527aca55ff9eaf311e0592f2.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3093983
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/09/windows6.1-kb3093983-x64_e9516c5008b44215462b240e316dd05c46e3f54f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/09/windows6.1-kb3093983-x86_ce0a6036495130db57c0e80592b4456305910d41.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3093983
        Direct_Link(AnzDirectLinks).ver = "IE9"
        ' For 3093983 the IE8 and IE10 rows keep both files in d, the IE9 row has x64 in c, and
        ' the IE11 row has x86 in c.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/09/ie9-windows6.1-kb3093983-x64_e049c24789d876119fcd1f64d286ccf43da97c90.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/09/ie9-windows6.1-kb3093983-x86_f224539b662b77c468d01a2bd3cae88be72af175.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3093983
        Direct_Link(AnzDirectLinks).ver = "IE10"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/09/ie10-windows6.1-kb3093983-x64_0b9b58cb64104f9662935f56cb99b6a02323fa17.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/09/ie10-windows6.1-kb3093983-x86_a77226aaf41b8aa212ecb4e8b8b140b183d933d3.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3093983
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/09/ie11-windows6.1-kb3093983-x64_231dd57cb3730a001f830eea3406ffb77b90eea4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/09/ie11-windows6.1-kb3093983-x86_508ca3a62f6849a04f94356a0a166de06ba0eff2.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3094176
        ' This row is server-only with empty links, and unlike 3062741 and 3088944, no numbered
        ' row with links follows for this Nr.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3094412

        ' This pair is x64 487263 and x86 487262 under Fix4058326.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix4058326/7600/free/487263_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix4058326/7600/free/487262_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3094446

        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix3364294/7600/free/487237_intl_x64_zip.exe"
        ' This _zip.exe row has an x64 link only, and x86 is left as an empty string.
        Direct_Link(AnzDirectLinks).x86 = ""

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 3094995
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/09/windows6.1-kb3094995-x64_fcc8223960ece28e5b313a24c1222d02603a50e8.msu"
        ' This is the only row for 3094995, tagged IE8, with an x64 link only.
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        ' No separator line stands above this row, but it starts a new Nr, 3095316, with an IE11
        ' row only.
        Direct_Link(AnzDirectLinks).Nr = 3095316
        Direct_Link(AnzDirectLinks).ver = "IE11"
        ' The IE11 pair is x64 487283 and x86 487282 under Fix4526901, with the same extra-slash
        ' folder layout as the other IE11 _zip.exe rows.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix4526901/0000/free/487283_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Internet%20Explorer%2011%20for%20Windows%207/Windows%20Server%202008%20R2%20SP1/sp1/Fix4526901/0000/free/487282_intl_i386_zip.exe"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3095319

        ' The x64 file sits in the c folder and the x86 file in d, both under the htfx type
        ' folder.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/htfx/2015/12/windows6.1-kb3095319-x64_09aabab513614eb05e1e89fed46c37af37bcf967.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2015/12/windows6.1-kb3095319-x86_a86d795d0681d95c4f7e5039579d3da838bed9e7.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3095649

        ' The x64 file sits in the d folder and the x86 file in c, both under the updt type
        ' folder.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/10/windows6.1-kb3095649-x64_dcee54c6193e9ac03a4a416370047c00d3f012fa.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/10/windows6.1-kb3095649-x86_c1ec93d934b7a34ad5041ab2ac73baa0e59943ec.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3096436

        ' This path has the same unescaped en dash, commas and parentheses as the 3088944 links.
        ' Keep the string as stored rather than encoding it again.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1087087/50727.8669/free/488090_intl_x64_zip.exe"
        ' Like the 3092384 row, this .NET Framework 2.0 pair is one number apart with x64 higher,
        ' 488090 against 488089, here under DevDiv1087087.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1087087/50727.8669/free/488089_intl_i386_zip.exe"

        '**************************************************

        ' nicht für Downloadkatalog
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' As with 3088195, the note above is not recorded in any field. Both 3097877 rows carry
        ' links and neither sets the server-only flag. In the 3078601 pair, by contrast, the first
        ' VersionText row had no links.
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.1"
        Direct_Link(AnzDirectLinks).Nr = 3097877

        ' The first 3097877 pair has upper-case hex parts and the second pair lower case, and the
        ' two pairs sit in different month folders. Each VersionText row has to keep its own pair.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/10/windows6.1-kb3097877-x64_3C69B6FA053F7347E078B48981369980B2095AE9.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/10/windows6.1-kb3097877-x86_FBBFEAF4D5B4BDCBB832B7D9E69C80FE27871FE8.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.2"
        Direct_Link(AnzDirectLinks).Nr = 3097877

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/11/windows6.1-kb3097877-x64_2b6133381e9668babaa92d5f6dfc21eed74264c3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/11/windows6.1-kb3097877-x86_d1e87b12bf81f6c5e34b1654906ef878ec456a9d.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3097966

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/10/windows6.1-kb3097966-x64_330ec2b6634fa03f11475ef211d55383756b48ce.msu"
        ' The x64 file of 3097966 sits in the c folder and its x86 file in d.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/10/windows6.1-kb3097966-x86_04268c02d4343a89b049dd3e98d7f016b6ea5433.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3097989

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/10/windows6.1-kb3097989-x64_4b1ee651904fad58ec31dd9aa3f6de89b7577d47.msu"
        ' Here the order is reversed: the x64 file of 3097989 is in d and its x86 file in c.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/10/windows6.1-kb3097989-x86_6e8b76304c2a9530929b42676357472c034f06fb.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3098841

        ' The x64 file of 3098841 sits in the c folder and its x86 file in d, both under htfx.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/htfx/2015/11/windows6.1-kb3098841-x64_b85197f939970dcaf22b69e0a6689bc216fd0e87.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx/2015/11/windows6.1-kb3098841-x86_5ec2e68c59d05735fbe16ca2e5c28f92c3826318.msu"

        '**************************************************

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 3099862

        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3099862-x64_d24eec740d8a8333b7ecea2d2a948745e007db55.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/11/windows6.1-kb3099862-x86_fce020e8608692c48a26f443c674ca214f8d0e2d.msu"

    End Sub
End Module
