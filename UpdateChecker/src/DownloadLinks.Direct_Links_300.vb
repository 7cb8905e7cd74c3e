' Fills the shared Direct_Link table with download addresses for numbered update packages, one
' slot per package, using AnzDirectLinks as the shared counter of slots in use. Each block first
' raises the counter and then writes the fields of the slot it now points at inside a With block,
' so the counter's value on entry decides where the whole list lands. When several packages are
' filed under one Nr, the ver text tells them apart, and VersionText does so where ver repeats. An
' empty address string marks an architecture with no package, cab accompanies the links that name
' .cab files, and only_on_BRITENIX_server appears only on entries whose x64 and x86 are both
' empty.
Partial Module DownloadLinks
    ''' <summary>
    ''' Appends one Direct_Link entry per update, or per variant of an update. Nr values run in
    ''' ascending order from 3000056 to 3049946, and variants of one number sit next to each other.
    ''' Every entry assigns Nr, ver, x64 and x86. VersionText, cab and only_on_BRITENIX_server are
    ''' assigned only where an entry needs them; otherwise they keep whatever the slot already held.
    ''' AnzDirectLinks is never reset here, so each call appends the whole list after the slots
    ''' already in use, and a second call lists every entry twice.
    ''' </summary>
    Public Sub Get_Direct_Links_300()
        ' Raising the counter before the With block is what sends each block to an unused slot. If
        ' the count is 40 on entry, this first entry goes to slot 41, and slot 40 keeps what was
        ' stored there before. Moving an increment below its End With would instead make the first
        ' block overwrite slot 40. The routine makes 232 of these increments, so a call that
        ' starts at 40 leaves the count at 272. Every index from 41 to 272 must therefore already
        ' be a valid slot of Direct_Link before the call.
        AnzDirectLinks += 1
        '+ Win7 + ESU 3
        With Direct_Link(AnzDirectLinks)
            ' ver holds text, not a number, so "3" here and "" in most other blocks are both
            ' strings. "" is what an entry writes when its update has one unlabelled package. In
            ' this first entry, the hotfix file names below carry no revision mark. ver is
            ' therefore the only place the 3 is recorded.
            .ver = "3" : .Nr = 3000056
            ' Hotfix links carry separate package numbers for the two architectures: 479203 here
            ' and 479202 on the next line. In other entries the x64 number is below the x86 one
            ' (478438 against 478440 for 3000064) or far from it (483307 against 483263 for
            ' 3036155). Neither link can be built from the other, so both are stored in full.
            .x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/devdv1049797/50727.8643/free/479203_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/devdv1049797/50727.8643/free/479202_intl_i386_zip.exe"
        End With
        ' Every block repeats the same two steps: increment, then With. The With evaluates
        ' Direct_Link(AnzDirectLinks) once, at its start, and nothing inside a block changes the
        ' counter. All lines of one block therefore write the same slot, and a new block never
        ' touches the slot of the block before it.
        AnzDirectLinks += 1
        '+ Win7
        With Direct_Link(AnzDirectLinks)
            ' ver = "" is written explicitly rather than left out. The slot may already hold text
            ' from an earlier fill, and without this line that text would survive and label
            ' 3000061 with a variant it does not have.
            .ver = "" : .Nr = 3000061
            ' Links of this form name a .msu file whose name holds the update number in lower case
            ' (kb3000061) and the architecture. The same number is readable both from Nr and from
            ' the file name. In every such entry here the two agree, and a new entry of this form
            ' should keep them equal, since nothing in this routine compares them.
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/windows6.1-kb3000061-x64_63c8f292459d8d545a81b7f98ecda296deab0364.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/windows6.1-kb3000061-x86_c72cd0f9f00ac76a13f1361f2e1139eb148aa08a.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            ' The '+ tag line above each block is only a comment. None of the listed systems is
            ' written into the slot, so Nr, ver, the two links and any flags are all the slot
            ' records. For example, 3000064 is tagged without Win7 SP1 and 3000406 with it, yet
            ' their blocks write the same fields in the same way.
            .ver = "" : .Nr = 3000064
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix521871/7600/free/478438_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix521871/7600/free/478440_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .VersionText = "6.1.1.101" : .Nr = 3000406
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/WindowsServer%202008%20R2/sp1/Fix522270/7600/free/478427_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/WindowsServer%202008%20R2/sp1/Fix522270/7600/free/478426_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        ' KB3000406 contains more files than the file of KB3179842
        ' We need this file to uninstall KB3179842
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .VersionText = "6.1.1.2" : .Nr = 3000406
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix522270/7600/free/479263_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix522270/7600/free/479264_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3000435
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix521916/7600/free/478395_intl_x64_zip.exe"
            ' x86 is set to "" explicitly. Leaving the line out would let this slot keep whatever
            ' x86 text it held before, pairing 3000435 with an unrelated 32-bit address. The table
            ' marks a missing architecture with an empty string, not with Nothing, and every block
            ' writes both x64 and x86 for that reason.
            .x86 = ""
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3000483
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3000483-x64_67cdef488e5dc049ecae5c2fd041092fd959b187.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3000483-x86_75144dcda30ca0ffd061e21af306519304abc954.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3000869
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/09/windows6.1-kb3000869-x64_46bd18c2ac14067fe5447911b1bc20345670ccb3.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/09/windows6.1-kb3000869-x86_9d569e4f9f42e29df1f8f4904740a8ab79c39472.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3000988
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/10/windows6.1-kb3000988-x64_0a8148f52720d524225d408cf448e456f2d20d83.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/10/windows6.1-kb3000988-x86_b5cf28f7a338cebc8dbb27fe570b5c19003e6476.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3001232
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix522755/7600/free/478588_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix522755/7600/free/478587_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3001264
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix522508/7600/free/478527_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix522508/7600/free/478526_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3001265
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix522768/7600/free/478541_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix522768/7600/free/478540_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3001267
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526386/7600/free/480000_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526386/7600/free/479993_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3001526
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524004/7600/free/478923_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524004/7600/free/478921_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3001554
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/09/windows6.1-kb3001554-x64_cd3974dae38a98a8458d5926ff831b834e057fa1.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/09/windows6.1-kb3001554-x86_64735252fbe96831df75b22fb0e429a9dbf30ef7.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3002286
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523322/7600/free/478688_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523322/7600/free/478687_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            ' ver "2" stands alone for 3002288: no unlabelled slot for this number sits beside it,
            ' and this routine lists only the second revision. The hotfix file name below carries
            ' no revision mark, so without the label nothing in the slot would show which revision
            ' the link fetches. x86 is empty because only a 64-bit package is listed.
            .ver = "2" : .Nr = 3002288
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524351/7600/free/479149_intl_x64_zip.exe"
            .x86 = ""
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3002297
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523316/7600/free/478682_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523316/7600/free/478680_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            ' 3002301 is another lone ver "2" entry, this time with both architectures. As with
            ' 3002288, the revision appears only in ver, because hotfix zip file names never carry
            ' one.
            .ver = "2" : .Nr = 3002301
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523311/7600/free/478679_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523311/7600/free/478678_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3002650
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523267/7600/free/478581_intl_x64_zip.exe"
            ' 3002650 lists only an x64 package and is tagged Win7 and ESU 1 alone. The shorter
            ' tag list is a comment, so this entry's fields look just like those of 3002657 below,
            ' which has the longer tag list.
            .x86 = ""
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3002657
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/windows6.1-kb3002657-x64_ca278ff26fee767122c641b57b70a6796e386122.msu"
            .x86 = ""
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            ' 3002861 is labelled "2" with two hotfix links and has no unlabelled partner. The
            ' only unlabelled slots in this routine are those written with ver = "", and none of
            ' them carries 3002861.
            .ver = "2" : .Nr = 3002861
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix528686/7600/free/481973_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix528686/7600/free/481972_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3002885
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/11/windows6.1-kb3002885-x64_a3b8db515b98402bf9225b17056eb4ea7cb261c5.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/11/windows6.1-kb3002885-x86_3be952a47e653cafe650803b893db6c83bfbedc5.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            ' From here, ver holds a browser label instead of a revision number. 3003057 fills six
            ' adjacent slots: IE8, IE8 v2, IE9, two IE10 entries and IE11. Nr is the same in all
            ' six, so the label is what tells them apart. The file names follow the label: the IE9
            ' to IE11 files start with ie9-, ie10- or ie11-, while the IE8 files start with
            ' windows6.1- like the plain Windows packages.
            .ver = "IE8" : .Nr = 3003057
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/11/windows6.1-kb3003057-x64_6d809c44820f029c82e0e6f5e0855582eeefa7be.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/11/windows6.1-kb3003057-x86_ef5053d77a51044e79fb32c0c779a93f61e459bf.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            ' "IE8 v2" packs a browser label and a revision into one text, matching the -v2- in
            ' both file names. An exact comparison of ver with "IE8" will not select this slot. A
            ' comparison on the first three characters alone would match both IE8 slots.
            .ver = "IE8 v2" : .Nr = 3003057
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/11/windows6.1-kb3003057-v2-x64_e216e99289b48498605974b8ef6d6573ab7f5240.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/11/windows6.1-kb3003057-v2-x86_72d5148cd26a7966adbe2325af568d1aac9d1b24.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "IE9" : .Nr = 3003057
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/ie9-windows6.1-kb3003057-x64_75e059fec987c136903d20488eca76d78515c1c2.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/10/ie9-windows6.1-kb3003057-x86_f40143d5f7bfb0733a05bfc622297a63ceb650e8.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "IE10" : .VersionText = "10.2.1.0" : .Nr = 3003057
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/ie10-windows6.1-kb3003057-x64_fb2469ae40a56e12738df3e35e51948b60a3321e.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/ie10-windows6.1-kb3003057-x86_744798ae0059dc601aaf77494d086043a513b486.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "IE10" : .VersionText = "10.2.1.1" : .Nr = 3003057
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/11/ie10-windows6.1-kb3003057-x64_da80a0ba38bb6dd25631af1c6926000982360b6e.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/11/ie10-windows6.1-kb3003057-x86_fcdae4f91c7501423c69905bd98a41418ba74760.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "IE11" : .Nr = 3003057
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/11/ie11-windows6.1-kb3003057-x64_7f4fae04879f00ca018f9e3c87b51ffca7a83359.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/11/ie11-windows6.1-kb3003057-x86_168085509e06ec316617db18b91a3169665a498a.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3003381
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/windows6.1-kb3003381-x64_7e58d5b2f610b47f93fd5741841caa1ce9d7b926.msu"
            ' 3003381 has only an x64 package. It is one of 16 entries in this routine with a
            ' 64-bit address and an empty x86. A single entry, 3009197, has the reverse
            ' arrangement.
            .x86 = ""
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3003385
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524098/7600/free/478989_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524098/7600/free/478986_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3003743
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/10/windows6.1-kb3003743-x64_8eccaa54eab26dda30369d118b9cf3aa4a42bc3a.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/10/windows6.1-kb3003743-x86_398b1957ae11eda043ef4f40e1e9a96a2222c54d.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3004075
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523653/7600/free/478761_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523653/7600/free/478759_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3004100
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523644/7600/free/478698_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523644/7600/free/478699_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3004145
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523671/7600/free/478758_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523671/7600/free/478756_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3004182
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523730/7600/free/478733_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523730/7600/free/478732_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3004361
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/12/windows6.1-kb3004361-x64_aa0d59a0aca5f637296e30bca4c193e90efc321f.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/12/windows6.1-kb3004361-x86_f33440377cd26659995813d31dd454f97a1387c4.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            ' ver "3" agrees with the -v3- in both file names. No ver "" or "2" slot for 3004375
            ' exists here, so only the third revision is listed and the label is its only revision
            ' record outside the links.
            .ver = "3" : .Nr = 3004375
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3004375-v3-x64_c4f55f4d06ce51e923bd0e269af11126c5e7196a.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3004375-v3-x86_822f779b87d3cd4ef4de004c344abce202a8aac6.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3004383
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523720/7600/free/478887_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix523720/7600/free/478886_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3004394
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/11/windows6.1-kb3004394-x64_589d73287eaab5e2466188869fd6a868f5bf0d7a.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/11/windows6.1-kb3004394-x86_83e7d7105138c7f043948527fe6935a99d0fda75.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            ' 3004394 has two slots: the unlabelled package just above and this ver "2" one, whose
            ' file names carry -v2-. The two share Nr and tags and differ in ver and links. A
            ' lookup that matches Nr alone and stops at the first hit returns the earlier package,
            ' not this revision.
            .ver = "2" : .Nr = 3004394
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/01/windows6.1-kb3004394-v2-x64_054491C1BD6C78BC3098B883D3EE8F48DB29BF35.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/01/windows6.1-kb3004394-v2-x86_6B6B3A1B9E6DC70135C324199975E67A823AC96C.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3004543
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524158/7600/free/479206_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524158/7600/free/479205_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3004908
            ' The cabinet files for 3004908 are named without the update number, unlike the .msu
            ' files around them. Nr is therefore the only field that ties this slot to its number.
            ' The names differ only in the architecture and the suffix after it, so x64 and x86
            ' must still be stored separately.
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2014/11/windows6.x-hypervintegrationservices-x64_2bcfcb6f502892e4c2d525781c5ea568f70fa2c6.cab"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2014/11/windows6.x-hypervintegrationservices-x86_d0f323822ece6b901a4f19b8566ae9efb814e02d.cab"
            ' cab = True is written after the links. Order inside the With block does not matter,
            ' since each line sets a separate field of the same slot. The flag stays in this slot
            ' and does not carry over to 3005607, which uses a new slot and does not write cab at
            ' all.
            .cab = True
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3005607
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/10/windows6.1-kb3005607-x64_a9909b274fdc4eada409de4a839e0122cb6fbab9.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/10/windows6.1-kb3005607-x86_06662462ff85470099eec386d1b1decdad1aeda6.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3005770
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix522770/7600/free/483010_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix522770/7600/free/483009_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3005781
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524169/7600/free/479067_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524169/7600/free/479064_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3005788
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/01/windows6.1-kb3005788-x64_4e95724c10b40884025c65cb66f52e96ccd53f32.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/01/windows6.1-kb3005788-x86_3697a6e742e343eff61204dc66161f114ba681c8.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3006112
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526428/7600/free/479998_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526428/7600/free/479990_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3006121
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/11/windows6.1-kb3006121-x64_d9ad026bab00d54edc786a1195ee69f54cf4f40e.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/11/windows6.1-kb3006121-x86_7c105f97e67172fb07b1f9b19695e8953c7dca9b.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3006137
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/02/windows6.1-kb3006137-x64_3e0f0b8edfd6cda0c37fba3575724c6e829cdda3.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/02/windows6.1-kb3006137-x86_4a93f03431d6f85334822910e585bc32d5f261d0.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3006139
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524357/7600/free/479147_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524357/7600/free/479146_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3006226
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/windows6.1-kb3006226-x64_7c003e36a2c1ccd47e1f536d717948ba3db7367c.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/windows6.1-kb3006226-x86_d50619efd3dd38f5d8b2ac5f5616416e9f0453a8.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3006499
            ' 3006499 is the only entry here with https links. It is also the only one whose file
            ' names start in upper case (Windows6.1-KB3006499-x64.msu) and end right after the
            ' architecture. The folder part of the path differs between x64 and x86, so here too
            ' neither link can be derived from the other.
            .x64 = "https://download.microsoft.com/download/4/B/9/4B93DD00-0869-48E9-9B38-441CCF79C448/Windows6.1-KB3006499-x64.msu"
            .x86 = "https://download.microsoft.com/download/6/F/2/6F2A0ED4-0E49-4CB1-8E59-A41FDD49FCB9/Windows6.1-KB3006499-x86.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3006625
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/11/windows6.1-kb3006625-x64_85e45d5d9c98f46b65f3536ae3192e6c280f4b12.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/11/windows6.1-kb3006625-x86_d16f84c7824ee14953f633474a112e693f348495.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3007006
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524162/7600/free/479041_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524162/7600/free/479040_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3007196
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524100/7600/free/479044_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524100/7600/free/479043_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3007207
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix525644/7600/free/479270_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix525644/7600/free/479268_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3007593
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524102/7600/free/479186_intl_x64_zip.exe"
            ' 3007593 and, in the next block, 3008193 are consecutive x64-only hotfix entries.
            ' Each writes "" to x86 so that the slot cannot keep a leftover 32-bit address.
            .x86 = ""
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3008193
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524265/7600/free/479068_intl_x64_zip.exe"
            .x86 = ""
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3008558
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix525714/7600/free/479408_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix525714/7600/free/479407_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3008627
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/11/windows6.1-kb3008627-x64_04b0a978901fb16a8ddbb5a48b131c8b12989045.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/11/windows6.1-kb3008627-x86_bd3a868d3739fd8739fb4667f16d90a60a2c5453.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            ' 3008923 has four slots, labelled IE8, IE9, IE10 and IE11, all tagged Win7 and Win7
            ' SP1 only. Unlike 3003057, no label repeats here, so Nr together with ver picks out
            ' exactly one slot and VersionText is not written.
            .ver = "IE8" : .Nr = 3008923
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/11/windows6.1-kb3008923-x64_057b496e12ce8c50c7007ffff1883d6a77401025.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/11/windows6.1-kb3008923-x86_7b9ddf07c89930a5a0fef95d3d50f7d7e60990cd.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            .ver = "IE9" : .Nr = 3008923
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/11/ie9-windows6.1-kb3008923-x64_22969cfd803561f9b335e6aae7a0e65fffa87fd2.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/11/ie9-windows6.1-kb3008923-x86_2cf72cba0266e981581713327de4a9361c6f0bf5.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            .ver = "IE10" : .Nr = 3008923
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/11/ie10-windows6.1-kb3008923-x64_8c5f5829f75802c9a23be4eb20809e74124d01c1.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/11/ie10-windows6.1-kb3008923-x86_1980c1d67378762f3bd87a870045cde6601e3558.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            .ver = "IE11" : .Nr = 3008923
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/12/ie11-windows6.1-kb3008923-x64_a7448bb4b91e82b718f30f5ecb142edb8d2f72ec.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/12/ie11-windows6.1-kb3008923-x86_14d97300b25a99e6f8f0c3b481784386ef0e6c64.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3009197
            ' This is the reverse of the x64-only entries: x64 is "" and only an x86 hotfix link
            ' is given. No other slot in this routine has an empty x64 alongside a filled x86.
            ' Reading x64 alone for 3009197 therefore yields nothing, even though a package is
            ' listed.
            .x64 = ""
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524373/7600/free/479180_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3009350
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526136/7600/free/479660_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526136/7600/free/479659_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            ' x86 is assigned before x64 here, the reverse of every other block. Inside a With
            ' block each line writes its own field of the one slot, so the result is the same as
            ' in the usual order.
            .ver = "" : .Nr = 3009621
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix525660/7600/free/479273_intl_i386_zip.exe"
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix525660/7600/free/479272_intl_x64_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3009736
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/11/windows6.1-kb3009736-x64_45a95e83f103d9b064afbda1a7a1cc4ab83e3700.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/11/windows6.1-kb3009736-x86_f09f54f6629f74a5b6f393e5590bf11990fd5fa0.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7
        With Direct_Link(AnzDirectLinks)
            ' Both links are set to empty text and the entry is marked only by
            ' only_on_BRITENIX_server. Code that downloads from x64 or x86 without testing that
            ' flag gets an empty address. The ver "3" entry below reuses this Nr and does carry
            ' both links.
            .ver = "" : .Nr = 3009980 : .x64 = "" : .x86 = "" : .only_on_BRITENIX_server = True        '(ALLOWED WIN7)
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            ' The ver "3" slot follows the flagged 3009980 slot. A search that stops at the first
            ' slot with Nr 3009980 lands on the flagged one, whose links are empty. The addresses
            ' below are reached only when ver "3" is matched as well.
            .ver = "3" : .Nr = 3009980
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526563/7600/free/480130_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526563/7600/free/480129_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3009986
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix58363/7600/free/484377_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix58363/7600/free/484378_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3010024
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix509605/7600/free/479811_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix509605/7600/free/479810_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3010788
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/windows6.1-kb3010788-x64_ff5ca48d247b91e246262af5f27c381e7652ece5.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/10/windows6.1-kb3010788-x86_de223a1be099fb87d0ed7bdde34b4c9a556fbec7.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3011780
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/11/windows6.1-kb3011780-x64_fdd28f07643e9f123cf935bc9be12f75ac0b4d80.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/11/windows6.1-kb3011780-x86_49e91e1439694e38d117aa0a1da8ee65c3c3b849.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3011843
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix525688/7600/free/479438_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix525688/7600/free/479437_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            ' 3012176 has a single IE8 slot. No IE9, IE10 or IE11 slot for this number exists
            ' here, so a request for any of those labels under 3012176 finds nothing in this
            ' routine.
            .ver = "IE8" : .Nr = 3012176
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/11/windows6.1-kb3012176-x64_85c7300babad86613a76771b42d8584bdca74ef1.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/11/windows6.1-kb3012176-x86_4ccf4ddfb83c06ac9340a7accf2c8c144ff7d351.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "2" : .Nr = 3012644
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526162/7600/free/481588_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526162/7600/free/481587_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3012660
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix525740/7600/free/481922_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix525740/7600/free/481921_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3012696
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526448/7600/free/479922_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526448/7600/free/479921_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3013102
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix525755/7600/free/479502_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix525755/7600/free/479501_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3013126
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/11/windows6.1-kb3013126-x64_804d84f150dbc1e2868069d90374c6fb8d64cbf3.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/11/windows6.1-kb3013126-x86_3c52a3888bb2bbbeae778a3d70c14f042523fa75.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "2" : .Nr = 3013174
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527666/7600/free/481136_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527666/7600/free/481135_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3013370
            ' .Net Framework hotfixes such as 3013370 come from a different folder layout than the
            ' Windows 7 hotfixes. Their slot still has the same four fields and no flag. Nothing
            ' but the link text records which product a package belongs to, and the slot's
            ' position follows Nr order, not product.
            .x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv2_1040865/50727.8646/free/480290_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv2_1040865/50727.8646/free/480289_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3013410
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/11/windows6.1-kb3013410-x64_439df3d28bcbe5c3f6c554007393122a6c0af74b.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2014/11/windows6.1-kb3013410-x86_3e09d5f31936d01f364e3f7dd3a1eb4e43150e4d.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3013455
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/01/windows6.1-kb3013455-x64_c528a8207379e61bc65f30283af8205feaa4e457.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3013455-x86_de19ba47815d793bb71021f49050ee19b772ce1b.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            ' 3013531 has one slot labelled "2", and its .msu file names carry -v2-. Here the
            ' label and the file name agree, unlike the hotfix entries where only ver records the
            ' revision.
            .ver = "2" : .Nr = 3013531
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/03/windows6.1-kb3013531-v2-x64_1d6e98a0d77c0614b130dc19bd033d3f359d601b.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/03/windows6.1-kb3013531-v2-x86_5f598310f9ac1b0ca0ea63a2394d8d7665af5367.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3014029
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/12/windows6.1-kb3014029-x64_29c3c54f6d9aa4e7a0e9d1b6521aba14a628ede8.msu"
            .x86 = ""
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3014300
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526381/7600/free/479852_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526381/7600/free/479851_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3014406
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/11/windows6.1-kb3014406-x64_b5ce35516a4989248019c24b3ac2d2d3738e8c93.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2014/11/windows6.1-kb3014406-x86_6817005f959b1befe8e30d3998dd4a712f6ff2ca.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "3" : .Nr = 3014783
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527870/7600/free/481189_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527870/7600/free/481187_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3014793
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526441/7600/free/479997_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526441/7600/free/479994_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3015692
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix516166/7600/free/479797_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix516166/7600/free/479798_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3015999
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526393/7600/free/479840_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526393/7600/free/479839_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3016331
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526445/7600/free/479989_intl_x64_zip.exe"
            ' 3016331 has the full tag list used by most two-link entries, yet only an x64
            ' address. This routine never checks the tag line and the links against each other;
            ' the links alone show which architectures have a package.
            .x86 = ""
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "3" : .Nr = 3016350
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526429/7600/free/480008_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526429/7600/free/479995_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3016375
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526431/7600/free/480003_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526431/7600/free/479999_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3018238
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/11/windows6.1-kb3018238-x64_a8abfb302c814db104e6c0f987dd4b887899b54a.msu"
            .x86 = ""
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3019215
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3019215-x64_4be4cae2927d224586ce73d471bd3a6f72814e04.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3019215-x86_33a2d54f2306208aae5e43605b63d6db7e8ae47f.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3019224
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527062/7600/free/480530_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527062/7600/free/480527_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3019282
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527640/7600/free/480885_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527640/7600/free/480884_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3019978
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3019978-x64_af5e338495c9cd753793f90da0b7082eb67eea50.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3019978-x86_b6845afc1c86a99e8d663036215df67eadd83ec1.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3020338
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/01/windows6.1-kb3020338-x64_35121f40845e4222eda282808de60999a50b21e6.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/01/windows6.1-kb3020338-x86_07c4e2ba0a58ea4a3e7f10226d5aa5d22d7c95a1.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3020369
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/04/windows6.1-kb3020369-x64_5393066469758e619f21731fc31ff2d109595445.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/04/windows6.1-kb3020369-x86_82e168117c23f7c479a97ee96c82af788d07452e.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3020370
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/04/windows6.1-kb3020370-x64_a74028002726fe234b6cdfef2af41f4c4819b19a.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/04/windows6.1-kb3020370-x86_089ec8da1f8ac3efc80e3d85268dd058749c0067.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3020387
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/12/windows6.1-kb3020387-x64_6380045ee51b5aae2727415a3c17dea1175df5f7.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/12/windows6.1-kb3020387-x86_294999cd4ab3d07f282e8881c1d9ffc55e07b908.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3020388
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/12/windows6.1-kb3020388-x64_1627cf039f34cdbc63078c61e9fa7f1a78b284c0.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/12/windows6.1-kb3020388-x86_837e0478bce5d45a7e483ae2ab65056c74a7940d.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3020393
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/12/windows6.1-kb3020393-x64_2d98b41288b8791dd2656fcef96b0b6055aa2aa0.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/12/windows6.1-kb3020393-x86_35d02bdf66b857877a64e797eacfa13f301ac0ef.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3020398
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527795/7600/free/481111_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527795/7600/free/481095_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3021064
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526869/7600/free/480340_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526869/7600/free/480341_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3021169
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526886/7600/free/480489_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526886/7600/free/480488_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3021674
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/12/windows6.1-kb3021674-x64_1193b28116109ec0ce1d47c1b0cfa89727c71ce3.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2014/12/windows6.1-kb3021674-x86_1d01fc69427400c8f7de387dea48fb9d1acd05f4.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3021917
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/01/windows6.1-kb3021917-x64_d516fd2300ae1077ab2a5d899e31d795a52c2da0.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/01/windows6.1-kb3021917-x86_ff5000442a7483421b061ba9b01ddd3cfafbaf6c.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            ' Nr is written before ver here, the reverse of most blocks. Both are plain field
            ' assignments on one slot, so the order has no effect. 3021952 then takes four
            ' adjacent slots, IE8 to IE11, all written in this Nr-first form.
            .Nr = 3021952 : .ver = "IE8"
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3021952-x64_b88447a78d5e9fef210b402a4ca62d41c0a05c59.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3021952-x86_4ad9fabc6d297499eb3aefcc7b397fb91cbcec19.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .Nr = 3021952 : .ver = "IE9"
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/ie9-windows6.1-kb3021952-x64_815e55f1f54a2c6fa814fddeca9c0cf2d208ca0d.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/01/ie9-windows6.1-kb3021952-x86_cb524b3e18b177fc9d48df94853ef2656eb7a8a1.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .Nr = 3021952 : .ver = "IE10"
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/ie10-windows6.1-kb3021952-x64_cef295fa07d94c053d62359380f29535201ff99d.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/ie10-windows6.1-kb3021952-x86_f8bb523821f394ce0163ef56e9ec8cc5b739328c.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .Nr = 3021952 : .ver = "IE11"
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/ie11-windows6.1-kb3021952-x64_33ae2c3ac484a0ee9ba13597938f7ad0fa210f7a.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/ie11-windows6.1-kb3021952-x86_34c3e214f853ce20e8e787276893fe210ebacbd6.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3022332
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/htfx/2015/01/windows6.1-kb3022332-x64_e06ffab5a477b5615b28dbcbd3d3acfb7dc3ed13.msu"
            ' 3022332 is the only link here whose path uses the htfx category instead of secu,
            ' updt or crup. It is also x64 only, so x86 is written empty.
            .x86 = ""
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3022345
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/05/windows6.1-kb3022345-x64_A7284375095C9EA288C7AA5D4E5629F7B4ED9AD8.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/05/windows6.1-kb3022345-x86_C074CD0D81482258DF749C0CB83FAFDEC75E3076.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3022777
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/12/windows6.1-kb3022777-x64_1f9fa42295fbf91316b386e7f73841ce0b951e54.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2014/12/windows6.1-kb3022777-x86_8f68cad0fdcf82b019582c0fdf1eecd1cba672cd.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3022780
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526501/7600/free/480589_intl_x64_zip.exe"
            ' 3022780 is a hotfix zip entry with only a 64-bit package. It keeps the rule that an
            ' absent architecture is written as "" rather than left alone.
            .x86 = ""
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3023161
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527066/7600/free/480544_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527066/7600/free/480548_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3023215
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/04/windows6.1-kb3023215-x64_dc454c9dff1a95ad36982a94c15ba2ea98533e6d.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/04/windows6.1-kb3023215-x86_5a3149242c9361da3ec722cd1ecaf91337c262a0.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3023266
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/01/windows6.1-kb3023266-x64_847c19f222738fa6fe61cb193cd36a834f0e8ede.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/01/windows6.1-kb3023266-x86_6bbeacfbd0730760657d906a3fbe16f453a1b2e8.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3023557
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527168/7600/free/480650_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527168/7600/free/480648_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3023562
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3023562-x64_b1c4a025afe6a9cc6ea0155ef824bbdb42ddbbf4.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/01/windows6.1-kb3023562-x86_d58ce1a110f8be66edf07fa1ef296ffe84407461.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3023569
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527104/7600/free/480652_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527104/7600/free/480651_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3023607
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3023607-x64_cfdc9171dc78c679a3daf3b33aa2a9e362c292b2.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3023607-x86_3c9470731ff6128b8ff2b24e06dc01bcd031ef60.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3024260
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527430/7600/free/480782_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527430/7600/free/480781_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3024777
            ' 3024777 links to .exe files rather than .msu or zip packages, and the 64-bit file
            ' name says amd64 instead of x64. The field, not the file name, decides the
            ' architecture: x64 holds the amd64 file.
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2014/12/kb3024777-amd64_74755ac18f057a456f596da0610abb67ded07b70.exe"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2014/12/kb3024777-x86_42c6f69fe36624880cba5292c3962e3f08993390.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7
        With Direct_Link(AnzDirectLinks)
            ' The only entry that sets cab to True while both links are empty. It also sets
            ' only_on_BRITENIX_server, so code reading cab cannot assume a cabinet address is
            ' present.
            .ver = "" : .Nr = 3024995 : .x64 = "" : .x86 = "" : .cab = True : .only_on_BRITENIX_server = True        '(ALLOWED WIN7)
        End With
        ' 3025101 follows the cab-flagged 3024995 slot but writes no cab. The flag set there stays
        ' in that slot, and this slot's cab is whatever it held before.
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3025101
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526080/7600/free/480787_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526080/7600/free/480786_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            ' 3025390 has only an IE11 slot, and its files sit in the crup category rather than
            ' secu or updt. ver still carries the IE11 label, so Nr and ver together pick this
            ' single slot.
            .ver = "IE11" : .Nr = 3025390
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2014/12/ie11-windows6.1-kb3025390-x64_9DB8560429D086C31D1D4170DCB504788A34241D.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2014/12/ie11-windows6.1-kb3025390-x86_71278ED22AFABC109658EAB08A2A80F4991A82C7.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            ' 3025945 is a lone IE9 slot with files in the updt category. No IE8, IE10 or IE11
            ' slot for this number appears in this routine.
            .ver = "IE9" : .Nr = 3025945
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/01/ie9-windows6.1-kb3025945-x64_6566d74c6f14e6d4b120d2b07d91711f2e4c7dc9.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/01/ie9-windows6.1-kb3025945-x86_ba77aa242aa4a0991c8879f9a04aaedd4c4b67c0.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3025980
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527547/7600/free/480831_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527547/7600/free/480830_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            ' ver "2" on a hotfix zip link. As with 3002288, nothing in the file name shows the
            ' revision, so the label is its only record.
            .ver = "2" : .Nr = 3026286
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527659/7600/free/480910_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527659/7600/free/480911_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3026679
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix513156/7600/free/480886_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix513156/7600/free/480887_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3026771
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527649/7600/free/480907_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527649/7600/free/480908_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3026773
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527664/7600/free/480905_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527664/7600/free/480904_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3027127
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527711/7600/free/480944_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527711/7600/free/480943_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7
        With Direct_Link(AnzDirectLinks)
            ' Both links are empty and the entry is flagged only_on_BRITENIX_server. The next entry
            ' reuses this Nr with ver "2" and carries direct addresses.
            .ver = "" : .Nr = 3027577 : .x64 = "" : .x86 = "" : .only_on_BRITENIX_server = True        '(ALLOWED WIN7)
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            ' ver "2" separates this slot from the flagged 3027577 slot above, whose links are
            ' empty. That slot wrote only_on_BRITENIX_server = True, and this one does not write
            ' the flag at all. This slot's flag is whatever the slot held before, not a copy of
            ' the value above.
            .ver = "2" : .Nr = 3027577
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530466/7600/free/482249_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530466/7600/free/482248_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7
        With Direct_Link(AnzDirectLinks)
            ' No links and marked only_on_BRITENIX_server, yet labelled ver "2". This routine has
            ' no other entry for 3027578, so there is no unlabelled sibling to pair it with.
            .ver = "2" : .Nr = 3027578 : .x64 = "" : .x86 = "" : .only_on_BRITENIX_server = True        '(ALLOWED WIN7)
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3029432
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530622/7600/free/482273_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530622/7600/free/482271_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3029604
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524456/7600/free/481540_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix524456/7600/free/481541_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3029944
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3029944-x64_b3a2a7da2597a6d504ebd167c2197f4d71b99017.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3029944-x86_ab199bbe1b5e05b866fbcb20441736410c972365.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3030039
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix528369/7600/free/482123_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix528369/7600/free/482121_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3030377
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/02/windows6.1-kb3030377-x64_84403e576de8606703954e00abcc573f24663def.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/02/windows6.1-kb3030377-x86_8e7aeadba26fd06f5c2c98d8481d96278333094f.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7
        With Direct_Link(AnzDirectLinks)
            ' 3030630 has an IE8 slot only, and that slot has only an x64 address. It is the one
            ' browser-labelled entry here with an empty x86. Nr is again written before ver, which
            ' changes nothing.
            .Nr = 3030630 : .ver = "IE8"
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/windows6.1-kb3030630-x64_6e3b21d1196c6b50d78169e07c789146096db05e.msu"
            .x86 = ""
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3030736
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix531717/7600/free/482739_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix531717/7600/free/482737_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3031085
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526973/7600/free/481773_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526973/7600/free/481774_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3031311
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix528214/7600/free/481520_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix528214/7600/free/481519_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3031432
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3031432-x64_e648abe279c8b0095a57271ffbab5d5d376da558.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/windows6.1-kb3031432-x86_6ba33eba05ec8fe744e2786f6b72965d119274d8.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3031987
            ' 3031987 comes from the .Net Framework 3.5 hotfix folder, whose path uses nosp where
            ' the .Net 2.0 links use sp2. Like those entries, it fills the same four fields and
            ' sets no flag.
            .x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.5%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/nosp/DevDiv1057567/30729.8655/free/482234_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.5%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/nosp/DevDiv1057567/30729.8655/free/482233_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3032323
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/windows6.1-kb3032323-x64_0bc37c2455719c6214a45dee478795a383c41e2d.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/02/windows6.1-kb3032323-x86_0dd4e0107c9ed0091e4406c8ec2804fa187cb2ee.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            ' 3032359 fills four slots, IE8 to IE11, written Nr first as in 3021952. Apart from
            ' the links, ver is the only field that differs among the four.
            .Nr = 3032359 : .ver = "IE8"
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/02/windows6.1-kb3032359-x64_0d730d35c8187dcb09c62dbe20b19d748eb5cac8.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/02/windows6.1-kb3032359-x86_04b37d3d5ddcd15703910e4d3ebc0662727c0ded.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            .Nr = 3032359 : .ver = "IE9"
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/ie9-windows6.1-kb3032359-x64_14a351ee228122e5074f61a67de16666f9b6cd80.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/ie9-windows6.1-kb3032359-x86_ca37138196cbe4adbb23a11e126892bf43b7f44c.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            .Nr = 3032359 : .ver = "IE10"
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/02/ie10-windows6.1-kb3032359-x64_10b07911643e4820402366cc84156c75b7376a5c.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/ie10-windows6.1-kb3032359-x86_1e99472f824b14eeb79f67438eed0fe9bd81c417.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            .Nr = 3032359 : .ver = "IE11"
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/ie11-windows6.1-kb3032359-x64_d44b4c6297f1887390dcde7bfe626611be3928db.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/ie11-windows6.1-kb3032359-x86_224f76cabcc70c6139ae284dae9acf09c0c21297.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3032655
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/04/windows6.1-kb3032655-x64_8d03ebb4229f9eeb8b16f56e8b23b08e39cab41e.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/04/windows6.1-kb3032655-x86_dad78d5313818db61b146803d574b6f9c1c1c6c6.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3033889
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/windows6.1-kb3033889-x64_0773a65b6b0fe55c6d32708d14bc4eeec835a879.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/windows6.1-kb3033889-x86_e1abdf4d7e853c52aeadee731f2f537a691805b2.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3033890
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/05/windows6.1-kb3033890-x64_9f24e29a774050c40804c50f52226bcf021a1b01.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/05/windows6.1-kb3033890-x86_e106b72a4d5a4022ac7cf7fc7a91bd2d640e080b.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3033918
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix526958/7600/free/481771_intl_x64_zip.exe"
            .x86 = ""
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3033929
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/windows6.1-kb3033929-x64_5c56222b0caf43030addc9ad262633fcbddfcd41.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/02/windows6.1-kb3033929-x86_927e018113fe51250c57029635d46b89bf235920.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            ' 3034196 starts at IE9, with no IE8 slot for this number. It fills three slots, IE9
            ' to IE11, so a request for 3034196 with ver "IE8" finds no slot in this routine.
            .Nr = 3034196 : .ver = "IE9"
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/01/ie9-windows6.1-kb3034196-x64_d8d5a9fcb0442a34c907843951a737ed0e14537b.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/01/ie9-windows6.1-kb3034196-x86_a4bf295fbe0a42527ee81669d67e0ffc9499e637.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            .Nr = 3034196 : .ver = "IE10"
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/01/ie10-windows6.1-kb3034196-x64_f5be3766a5f5b35036ce42078dee6c4ccc475f70.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/01/ie10-windows6.1-kb3034196-x86_40e239b10f2b843871c7ec38466e03bc3fbf964f.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            .Nr = 3034196 : .ver = "IE11"
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/01/ie11-windows6.1-kb3034196-x64_0769ea8b6b180f3a48bb776621127db7a33ceb56.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/01/ie11-windows6.1-kb3034196-x86_cd89fdb520ca5601f1a8aa5988ba2fbbe9d9fdb9.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3034344
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/03/windows6.1-kb3034344-x64_c311babe34f4660037b501f938932df7c7859e6a.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/03/windows6.1-kb3034344-x86_6371e7d93f79d37e64e42dc51e02f4ca2d54d980.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3035017
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/windows6.1-kb3035017-x64_55c640c841c40159d46c023e72e2442b36a6a88b.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/windows6.1-kb3035017-x86_e31388faf790f0077ff536cb22fb6000c7e4b6ba.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3035126
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/02/windows6.1-kb3035126-x64_ba6bf5118bc60be7f824c4dba9131185e4755646.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/windows6.1-kb3035126-x86_65e46b3d10323cee458b2ed8906b4395a3407e55.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3035131
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/windows6.1-kb3035131-x64_7ceb673d3c06791e9016a947196ed0566f40af0f.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/windows6.1-kb3035131-x86_ff99bfd70c714429e6312ec5be0758ebc0bf9678.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3035132
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/windows6.1-kb3035132-x64_1ef445a9a03384942899a97a6477082859334f21.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/02/windows6.1-kb3035132-x86_f2c988d14747fd720c6e307e970d298d17bd49b1.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "2" : .Nr = 3035446
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix531600/7600/free/482585_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix531600/7600/free/482584_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .VersionText = "6.1.1.13" : .Nr = 3035583
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/03/windows6.1-kb3035583-x64_7fd8b294fc445ef0a2cfd626e46009ece049d693.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/03/windows6.1-kb3035583-x86_457fc816e5855c206303bfe9ed14240eb701e5d2.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .VersionText = "6.1.1.20" : .Nr = 3035583
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/05/windows6.1-kb3035583-x64_D6308E28C41FCBD15695343D83709ED1C4BF5812.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/05/windows6.1-kb3035583-x86_49E0E36DCB304E365D00C016FBE8B79F6F2FBA76.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .VersionText = "6.1.1.29" : .Nr = 3035583
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/07/windows6.1-kb3035583-x64_064250ac098e19c70ceacf4ef8a293fbacdad888.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/07/windows6.1-kb3035583-x86_f6483e62581762dbf91c41c995d15014f0d5d243.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7
        With Direct_Link(AnzDirectLinks)
            .ver = "2" : .VersionText = "6.1.2.13" : .Nr = 3035583
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/10/windows6.1-kb3035583-v2-x64_a8ecfd275efca923478e63a1a07543f92df9667a.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/10/windows6.1-kb3035583-v2-x86_d116a5353244335db5deaff088b62cf6e9f80a23.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7
        With Direct_Link(AnzDirectLinks)
            .ver = "2" : .VersionText = "6.1.2.17" : .Nr = 3035583
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/12/windows6.1-kb3035583-v2-x64_983fa5d3e97640558947d0e1353105df7da21799.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/12/windows6.1-kb3035583-v2-x86_00fe1c4c3538c2b4e747fedc5d3db96b3331da5a.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1
        With Direct_Link(AnzDirectLinks)
            .ver = "3" : .VersionText = "6.1.3.2" : .Nr = 3035583
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/02/windows6.1-kb3035583-v3-x64_5ada1442a1de639bf120241cf59de3441bcec9a2.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/02/windows6.1-kb3035583-v3-x86_337e209de92225a555a3fab26192b2d4c00afe54.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1
        With Direct_Link(AnzDirectLinks)
            .ver = "3" : .VersionText = "6.1.3.4" : .Nr = 3035583
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/03/windows6.1-kb3035583-v3-x64_0108599ff8e93e65b14433215965fc4c42eee0da.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/03/windows6.1-kb3035583-v3-x86_e03741fc738a3c060cdd4b5eec379c38e8b2641c.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1
        With Direct_Link(AnzDirectLinks)
            .ver = "3" : .VersionText = "6.1.3.7" : .Nr = 3035583
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/04/windows6.1-kb3035583-v3-x64_A72ACE5C92F708995E9DEFAF77132B8FAE307BD1.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/04/windows6.1-kb3035583-v3-x86_7902A98DEFC1CC2E77E7F45AC740EF1ABD87A3AB.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1
        With Direct_Link(AnzDirectLinks)
            .ver = "3" : .VersionText = "6.1.3.10" : .Nr = 3035583
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2016/05/windows6.1-kb3035583-v3-x64_77a4135ca7ab92c579cb14b8ff4021fd045c75bd.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/05/windows6.1-kb3035583-v3-x86_8015022258a68556937a4c74b037a5027a55f40c.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1
        With Direct_Link(AnzDirectLinks)
            .ver = "4" : .VersionText = "6.1.4.1" : .Nr = 3035583
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/07/windows6.1-kb3035583-v4-x64_6953c82b7e740a3b1cb84bdea347fe6911234f5e.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2016/07/windows6.1-kb3035583-v4-x86_ae46d90d482527e5f1dc94d252d11f86f5e868bc.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3036149
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix528579/7600/free/482010_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix528579/7600/free/482008_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3036150
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530012/7600/free/482104_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530012/7600/free/482105_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3036155
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530013/7600/free/483307_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530013/7600/free/483263_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3036493
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/windows6.1-kb3036493-x64_fc312f6bc2a8b9f5e15bbb2f4782bad387688dc6.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/02/windows6.1-kb3036493-x86_8a2dfda55272f2e7119a3002698196fac447c35d.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3036965
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix529944/7600/free/482109_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix529944/7600/free/482110_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3037574
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/03/windows6.1-kb3037574-x64_c9b0b83765a45811a4ab6f3f73b984a479a85732.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/03/windows6.1-kb3037574-x86_76628701022bc09846327d2ce164f07411869a5a.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3 + ESU 4 + ESU 5
        With Direct_Link(AnzDirectLinks)
            ' This tag line is the only one here that lists ESU 4 and ESU 5. Like every tag line,
            ' it adds nothing to the slot, which holds the same fields as the other cabinet entry.
            .ver = "" : .Nr = 3037623
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2015/03/windows6.x-hypervintegrationservices-x64_7b31c825bd7e0c9c5adb0172f82a28c8b78cb107.cab"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2015/03/windows6.x-hypervintegrationservices-x86_1288048efb110e0ba42a2e823cd3a0a753916d9e.cab"
            ' This is the second cabinet entry. Like 3004908, its files are named without the
            ' update number, and both entries' file names share the same stem up to the
            ' architecture. Only Nr tells which update each of the two slots belongs to.
            .cab = True
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3037941
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530117/7600/free/482126_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530117/7600/free/482124_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            ' 3038031 is labelled IE11 although its links are hotfix zip packages, not ie11- .msu
            ' files. Here the label in ver, not the file name, marks it as the IE11 package.
            .ver = "IE11" : .Nr = 3038031
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530285/7600/free/482260_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530285/7600/free/482261_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            ' 3038314 fills four slots, IE8 to IE11, with Nr written first as in 3021952; the
            ' order has no effect. Its IE8 file starts with windows6.1- and the others with the
            ' browser prefix, the same naming seen for 3003057.
            .Nr = 3038314 : .ver = "IE8"
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/04/windows6.1-kb3038314-x64_f7c1473c59c4adb364651d1b8fae5dd61831f5f6.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/04/windows6.1-kb3038314-x86_33c4b15b813f97283de9e4a1178f36eb5c099d5d.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            .Nr = 3038314 : .ver = "IE9"
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/03/ie9-windows6.1-kb3038314-x64_9cfd56c7a088b5b5a115676479a84d66c8074ec1.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/03/ie9-windows6.1-kb3038314-x86_96dd14fd139fb475d933c214a8fd5bd24b3f085a.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            .Nr = 3038314 : .ver = "IE10"
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/03/ie10-windows6.1-kb3038314-x64_b9c57a719ce8de51dac787bff8a5d20ea01c0f92.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/03/ie10-windows6.1-kb3038314-x86_9cfc23ba52ea8fa2ceac72e9df5d6472792f4443.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            .Nr = 3038314 : .ver = "IE11"
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/04/ie11-windows6.1-kb3038314-x64_dc161a120888d54b754a30909377201c96f92cda.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/04/ie11-windows6.1-kb3038314-x86_5b4876547ecec281edb1e33bd109dfa488af8a97.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3039024
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530697/7600/free/482346_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530697/7600/free/482344_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3039066
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/03/windows6.1-kb3039066-x64_8b2e32b60ec91bcd20ec513d38a248f6c0233cfd.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/03/windows6.1-kb3039066-x86_da6ecbeb4de7188ecb059a32b838da9e37c62d3a.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7
        With Direct_Link(AnzDirectLinks)
            ' Both links are empty and the entry is flagged only_on_BRITENIX_server. No other entry
            ' here carries 3040017, so this routine offers no direct address for it.
            .ver = "" : .Nr = 3040017 : .x64 = "" : .x86 = "" : .only_on_BRITENIX_server = True        '(ALLOWED WIN7)
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3040272
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/06/windows6.1-kb3040272-x64_4dd441915d4eb4aea9fac454a0c5804abaabd4f8.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/06/windows6.1-kb3040272-x86_1975460c61ac8e3200108686793c6796d161739f.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3042058
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/09/windows6.1-kb3042058-x64_4e7e044dbb5c095851bd1c28c9d8eb5c17975e10.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/09/windows6.1-kb3042058-x86_43f903af3a098660965bb60c7f870a2b80b656a4.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3042553
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/03/windows6.1-kb3042553-x64_5692cc4ea7937ecd6053c76d705c1c3d9f58afdb.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/03/windows6.1-kb3042553-x86_7b7046b3f0c498579b9c9fc2c6f4f774b052d8f8.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            ' Both links are empty and the entry is flagged only_on_BRITENIX_server; no other entry
            ' here carries 3042816.
            .ver = "" : .Nr = 3042816 : .x64 = "" : .x86 = "" : .only_on_BRITENIX_server = True        '(ALLOWED WIN7)
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 3
        With Direct_Link(AnzDirectLinks)
            ' 3042826 is tagged Win7 and ESU 3 only, yet carries both links. Like every tag line,
            ' this one does not limit which addresses the slot holds.
            .ver = "" : .Nr = 3042826
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix522519/7600/free/483589_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix522519/7600/free/483586_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7
        With Direct_Link(AnzDirectLinks)
            ' 3042839 and 3042842 below are tagged Win7 alone and still carry both architectures.
            ' A shorter tag list and missing links are independent here; only the x86 and x64 text
            ' shows which packages exist.
            .ver = "" : .Nr = 3042839
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix516977/7600/free/483753_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix516977/7600/free/483743_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3042842
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix531297/7600/free/483083_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix531297/7600/free/483082_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3043762
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix527910/7600/free/482938_intl_x64_zip.exe"
            ' 3043762 is another x64-only hotfix entry, with x86 written as "" so that no earlier
            ' address survives in the slot.
            .x86 = ""
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3044428
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix514290/7600/free/482943_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix514290/7600/free/482941_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3045171
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/04/windows6.1-kb3045171-x64_7bc15709a49983d14f746e7141ec1edcdc71adb5.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/04/windows6.1-kb3045171-x86_9aedf5ceda7f456acd15f9ff8e7659d3c7e1dee9.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3045645
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/04/windows6.1-kb3045645-x64_2c15ddbf4c71248025b57a85330c553e906fcf47.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/04/windows6.1-kb3045645-x86_ee918450fb754311f1dbabd3e5ed8e56aaf19035.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3045682
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix532925/7600/free/483636_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix532925/7600/free/483635_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3045685
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/03/windows6.1-kb3045685-x64_c43565170f9830aaa10a790d0c13122a75e8172c.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/03/windows6.1-kb3045685-x86_4fd2c3120125222145adff12d4c3d5d4966c28b2.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3045882
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix521076/7600/free/483111_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix521076/7600/free/483113_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3045999
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/03/windows6.1-kb3045999-x64_18ccfc0e12b525d2897003c476875579d342d4d6.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/03/windows6.1-kb3045999-x86_c1b3ffe9729705276abf7d369b81c734e62f5884.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3046002
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/04/windows6.1-kb3046002-x64_5dc67406091e19c02210ff98f70215691511ede4.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/04/windows6.1-kb3046002-x86_b8317ffef09d4c89889d8f3f9c34c4f9012f3877.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3046017
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3046017-x64_5451208ccc96f656f55f35fca5997801e1676bcb.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/07/windows6.1-kb3046017-x86_3488cdf522e5efab03c0f9325bfd40d4f1c8b0e6.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3046049
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/03/windows6.1-kb3046049-x64_6883ac399d844fc7a97fa43cc00aaa8bc41bd2a7.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/03/windows6.1-kb3046049-x86_3e67c4751ed8c73f2a8dbee77a412025b280121e.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3046269
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/03/windows6.1-kb3046269-x64_9cdabeb9c2a859414c27c4f981d6b1334aee0ad5.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/03/windows6.1-kb3046269-x86_dad279443dc5e3446bb2b478252c90d5f115faf1.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3046306
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/03/windows6.1-kb3046306-x64_bb6995e77c3f4834848a3e3c593bc0b473c73d16.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/03/windows6.1-kb3046306-x86_6295a4018a08fdc867ded6cba66b0efd8dfc7bf1.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3046339
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/06/windows6.1-kb3046339-x64_97a48bd2c7e72451b238af1438d25ae288822012.msu"
            ' 3046339 is the last x64-only entry in the routine, and the sixteenth. Its x86 is
            ' written as "" like those of the fifteen before it.
            .x86 = ""
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3046480
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/04/windows6.1-kb3046480-x64_a8a96659f292ce4d85aa1370fdfe8ee58c6194fc.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/04/windows6.1-kb3046480-x86_1388d0113ba0257f005ca8a2c18532b6430ee487.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3046482
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/03/windows6.1-kb3046482-x64_3ab00699a17c6f819c4935548abd820b0d5279b6.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/03/windows6.1-kb3046482-x86_3b5c086cfd04938461b1e630bdbd886c93e1ae6c.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3048070
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/05/windows6.1-kb3048070-x64_2c43a0c94978f1e264fed6af0750d78bf9fc0a67.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/05/windows6.1-kb3048070-x86_e7229326b153f423d221b32af2ffe465a6e2a9a2.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3048761
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/04/windows6.1-kb3048761-x64_4b1140ce424b152991c0ea0519b1b525452ce510.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/04/windows6.1-kb3048761-x86_14b8bfbd8c63f8dd13a1849823279ddf3440331f.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3048795
            ' 3048795 (.Net 2.0) and 3048801 below (.Net 3.0) sit among Windows entries purely by
            ' number. Slots follow Nr order, not product, and nothing in the slot records the
            ' product.
            .x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1060557/50727.8659/free/483856_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1060557/50727.8659/free/483855_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3048801
            .x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1060562/30729.8664/free/483865_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv1060562/30729.8664/free/483864_intl_i386_zip.exe"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            ' 3049563 fills the last browser group, IE8 to IE11. The IE groups here vary in size:
            ' 3003057 has six slots; 3008923, 3021952, 3032359, 3038314 and this one have four;
            ' 3034196 has three; and 3012176, 3025390, 3025945, 3030630 and 3038031 have one each.
            .Nr = 3049563 : .ver = "IE8"
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/04/windows6.1-kb3049563-x64_82a0e98fc87b900d0fe777ede6c82abc14f6e357.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/04/windows6.1-kb3049563-x86_0812f476e5c6b9ba27f542df2546e94734ef9538.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            .Nr = 3049563 : .ver = "IE9"
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/04/ie9-windows6.1-kb3049563-x64_1fb90a9e0667065d2e501b401be559736f067d58.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/04/ie9-windows6.1-kb3049563-x86_c83f0c67058ba66eeac0a1d78b69bc36a5d79dc7.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            .Nr = 3049563 : .ver = "IE10"
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/04/ie10-windows6.1-kb3049563-x64_070e695c5b39cf5d32e436496e8d59b17c399ba4.msu"
            .x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2015/04/ie10-windows6.1-kb3049563-x86_f0957cf324b2a366f115b9c2fa8cbbc8fb2fb917.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1
        With Direct_Link(AnzDirectLinks)
            .Nr = 3049563 : .ver = "IE11"
            .x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/04/ie11-windows6.1-kb3049563-x64_34f2ef7e3d94a20986920e9724bf4d2a36456e1f.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2015/04/ie11-windows6.1-kb3049563-x86_664b67225c59561b66db0706490e4d5a9824a403.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            .ver = "" : .Nr = 3049874
            .x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2015/03/windows6.1-kb3049874-x64_eae1a251d671e6db263db2aeae4498a2ce406c52.msu"
            .x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2015/03/windows6.1-kb3049874-x86_1633877bbd6dfd8691906701fdc3365ee79be081.msu"
        End With
        AnzDirectLinks += 1
        '+ Win7 + Win7 SP1 + ESU 1 + ESU 2 + ESU 3
        With Direct_Link(AnzDirectLinks)
            ' 3049946 is the last slot written. After this block the counter stands 232 above its
            ' value on entry. Nothing here reports or resets that count, so any code that claims
            ' further slots the same way continues at the next index.
            .ver = "" : .Nr = 3049946
            .x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix528052/7600/free/484041_intl_x64_zip.exe"
            .x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix528052/7600/free/484040_intl_i386_zip.exe"
        End With

    End Sub

End Module
