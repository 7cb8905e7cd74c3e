Partial Module DownloadLinks

  ''' <summary>
  ''' Appends 84 rows to the shared Direct_Link table, one per installer pair: x64 holds the 64-bit
  ''' address and x86 the 32-bit one. Each row goes to the index AnzDirectLinks reaches after being
  ''' raised by one. On return, AnzDirectLinks is 84 higher than on entry and points at the last row
  ''' written. Nothing here grows Direct_Link, so it must already have a slot at every index this
  ''' method reaches. Nothing here checks whether an Nr is already in the table, so running the
  ''' method twice appends the same 84 rows a second time.
  ''' </summary>
  Public Sub Get_Direct_Links_44()

    ' The counter is raised before the fields are set, never after. Reversing that order would
    ' overwrite the last row already in the table and leave an empty slot at the end.
    AnzDirectLinks += 1
    ' All four fields are assigned for every row, even when ver is empty. A slot that held an
    ' earlier row therefore keeps nothing from it.
    Direct_Link(AnzDirectLinks).ver = ""
    ' Nr is an integer literal, and the file names in this row carry the same digits after "kb".
    ' Nothing here compares the two, so a changed Nr needs both addresses edited by hand, and a
    ' typo in either goes through unnoticed.
    Direct_Link(AnzDirectLinks).Nr = 4457008
    ' Worked index: if AnzDirectLinks is 100 on entry, the increment above makes it 101, so this
    ' row fills slot 101. Row k of the method lands in slot 100 + k, and the last row lands in
    ' slot 184.
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/09/windows6.1-kb4457008-x64_02a6446f26bcdc813e4a15ed97327398ce42beb6.msu"
    ' All four fields of a row go to the one slot picked by the increment before them. Their order
    ' inside a block therefore does not change the result; only their place after the increment
    ' matters.
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/09/windows6.1-kb4457008-x86_2b0d9a4dd63b14eb26f67931fac855b75ef7dd4a.msu"

    ' Every block has the same five-line shape: one increment, then ver, Nr, x64 and x86. Adding
    ' or removing a row means copying or deleting the whole block, and the row total and the end
    ' value of AnzDirectLinks shift by one with it.
    AnzDirectLinks += 1
    ' An empty ver marks the plain package for its Nr. Variant rows for the same Nr use "PCI",
    ' "IE11" or a revision digit instead.
    Direct_Link(AnzDirectLinks).ver = ""
    ' 4457044 gets only a plain row. A Nr here has one of three shapes: a single plain or IE11
    ' row, a plain row plus a PCI row, or a plain row followed by numbered revisions, as with
    ' 4493132.
    Direct_Link(AnzDirectLinks).Nr = 4457044
    ' The folder after software/ is secu here and updt in the row above, and uprl appears further
    ' down. It comes only from the literal address and is not tied to ver, so two plain rows can
    ' sit in different folders.
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/09/windows6.1-kb4457044-x64_83ce67142af8ed4af2aabba31bc48c32c82d6e41.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/09/windows6.1-kb4457044-x86_b91e0b7616ea8d6e1a2f7a893a8d6badd8436f77.msu"

    ' 4457055 is the third row, so it lands in slot entry value plus 3. With an entry value of
    ' 100, that is slot 103.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4457055
    ' The two addresses of a row differ in the architecture tag and in the suffix after the
    ' underscore. If the two literals were swapped, the 32-bit file would be stored in x64, and
    ' nothing in this method would catch it.
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/09/windows6.1-kb4457055-x64_05fccc5de8328add02c69b2bdd87f74c4db94656.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/09/windows6.1-kb4457055-x86_8f9a8a99386bdde111101ea6d215f9cae84aec8d.msu"

    ' 4457139 is the first plain row here to be followed by a PCI row. Every PCI row in this
    ' method comes directly after the plain row with the same Nr, never apart from it.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4457139
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/09/windows6.1-kb4457139-x64_8f4648b8759db4d12ba83479f686ed8e27bf9345.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/09/windows6.1-kb4457139-x86_96971fbcd82a2c4ea9aab612f1c424fdc330b3ba.msu"

    ' A "PCI" row has the same Nr as the package row just above it. It points at a separate
    ' pciclearstalecache executable instead of an .msu package. The shared Nr is the only field
    ' that ties it to that package, so the Nr must stay identical when either row is edited.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4457139
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/09/pciclearstalecache_4e96d0be11c302cf8b7255dfe60dddbe2c6cc095.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/09/pciclearstalecache_020438b30a5b0b8a50b8ffc3699ac6dddbb088b1.exe"

    ' For 4457144 the package and the PCI row below both come from the secu folder, while for
    ' 4457139 above both come from updt. Within each of these pairs the folder agrees, though the
    ' code does not require it.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4457144
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/09/windows6.1-kb4457144-x64_5ca467d42deadc2b2f4010c4a26b4a6903790dd5.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/09/windows6.1-kb4457144-x86_d2d9bc4f25b27fe28b11b2cd18df9b7835f22df3.msu"

    ' The suffixes of these two executables differ from the ones given for 4457139, so each of the
    ' two Nr values points at its own pair of PCI files.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4457144
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/09/pciclearstalecache_7e856b95c514e1ec18de7263030237e8ef0160a8.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/09/pciclearstalecache_822d8bd1c49eb980976fd243f4dfdc39bca9210f.exe"

    ' 4457145 gets no PCI row, although 4457139 and 4457144 just above both have one. Which Nr
    ' values get a PCI row is set entry by entry in this list, not by any rule in the code.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4457145
    ' Within one row the two addresses can sit under different host path letters: c for x64 here,
    ' d for x86. Every file name also ends in its own hex suffix. So neither address can be built
    ' from Nr or from its sibling, and each must be copied whole.
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/09/windows6.1-kb4457145-x64_b9404d9790106da7b6ee732a406f9d15a1b5242e.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/09/windows6.1-kb4457145-x86_7b0fbc85360a4117eaae84c7088ccd09eac7527f.msu"

    AnzDirectLinks += 1
    ' "IE11" marks the browser packages, whose file names begin with ie11-. They carry their patch
    ' number in Nr like any other row, so IE11 and plain rows for different numbers sit side by
    ' side.
    Direct_Link(AnzDirectLinks).ver = "IE11"
    Direct_Link(AnzDirectLinks).Nr = 4457426
    ' The ie11- prefix on the file name is part of the literal and is not added from ver, so ver
    ' and the file name have to be kept in step by hand.
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/08/ie11-windows6.1-kb4457426-x64_af8ecee61650207845e53234807ac7202b6fa3aa.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/08/ie11-windows6.1-kb4457426-x86_834404348b8623c9f85f10e9b7449aa2bb62546e.msu"

    ' 4459934 is the tenth row, so it lands in slot entry value plus 10. Both of its addresses use
    ' letter d and the updt folder.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4459934
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/10/windows6.1-kb4459934-x64_6b64103d45d78666b73d70a002c610f4d8d4c112.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/10/windows6.1-kb4459934-x86_735c47777fcf4a649f44d81cc33b22934206d5ca.msu"

    ' 4462915 is a plain row whose two addresses both use host letter c. The first seven rows of
    ' the method used d for both architectures.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4462915
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/09/windows6.1-kb4462915-x64_63d42d3fb635f643f43e87d762b6077998735469.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/09/windows6.1-kb4462915-x86_bfcfa4c0997862cd2c0f8cd3df6f38bdacf6d07b.msu"

    ' 4462923 is followed by its PCI row. Its slot is entry value plus 12, and the PCI row takes
    ' plus 13.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4462923
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/09/windows6.1-kb4462923-x64_5c4506692214692bf846da33052edb1dc5752156.msu"
    ' This x86 address uses letter c while the x64 one above uses d. The PCI row that follows
    ' keeps the same d and c split, but nothing here enforces that.
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/09/windows6.1-kb4462923-x86_6b5cbfdad6ad48284e5f5ff896edb030f5392949.msu"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4462923
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/09/pciclearstalecache_f9e6352a8a36bd5304229012049c66ab267923f2.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/09/pciclearstalecache_a5c75498c30e010de19880b4faaf647f0afc8add.exe"

    ' Both 4462927 rows, the package and the PCI row below, use the updt folder and letter c for
    ' both architectures.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4462927
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/10/windows6.1-kb4462927-x64_0e48346bec6a613756c7ae898959f4a1d2a7d789.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/10/windows6.1-kb4462927-x86_ccefd90f830cc37f3d14d9086268b42ade1a5677.msu"

    ' 4462923 and 4462927 are neighbouring Nr values, yet each has its own pair of PCI executables
    ' with different suffixes.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4462927
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/10/pciclearstalecache_2a6a0bfcff5703a28a27fec64a88607baa8e9574.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/10/pciclearstalecache_eee4c734735356b6c7512880b5f46538de9bd490.exe"

    ' Three IE11 rows follow one another here: 4462949, 4463376 and 4466536. IE11 rows are not
    ' gathered in one place; each sits among the plain rows next to the Nr values around it.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "IE11"
    Direct_Link(AnzDirectLinks).Nr = 4462949
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/09/ie11-windows6.1-kb4462949-x64_135a2501673b9b877de0153adb3a4f3add43508a.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/09/ie11-windows6.1-kb4462949-x86_1f4f41093410d9995ea9649a2376bc8b69e7a367.msu"

    ' This IE11 row comes from the updt folder, while the IE11 rows on either side come from secu,
    ' so ver says nothing about the folder.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "IE11"
    Direct_Link(AnzDirectLinks).Nr = 4463376
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/09/ie11-windows6.1-kb4463376-x64_0e93d9b233d25da2c1599783db32baedec276318.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/09/ie11-windows6.1-kb4463376-x86_74144efcc880b34847a494a0d0f4e9c01a3149b7.msu"

    ' 4466536 is row 18, at slot entry value plus 18. Its x64 address uses d and its x86 address
    ' uses c, the same split as the two IE11 rows above.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "IE11"
    Direct_Link(AnzDirectLinks).Nr = 4466536
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/10/ie11-windows6.1-kb4466536-x64_87332927dda17afbd7ef282d102154375e922bac.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/10/ie11-windows6.1-kb4466536-x86_26bc60e405f5202a96e32c3462c866e92aece51c.msu"

    ' 4467106 has a plain row only, while its neighbours 4467107 and 4467108 each get a PCI row as
    ' well.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4467106
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/11/windows6.1-kb4467106-x64_ee54f25e11ccbb5d9eea964bbed2838583169ee5.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/11/windows6.1-kb4467106-x86_e50f03c417cbe4ec2acbdcd6cd609c23bbc656fc.msu"

    ' 4467107 and 4467108 have consecutive Nr values but separate rows, each with its own package
    ' and PCI pair. Nothing here merges rows whose numbers are close.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4467107
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/11/windows6.1-kb4467107-x64_1b77580629590e3fab05e08710e04be358a1f765.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/11/windows6.1-kb4467107-x86_5514e74cefbba86e8cd070906ab26e661aa56ca1.msu"

    ' This PCI row uses the secu folder like its package above. The PCI row for 4467108 below uses
    ' updt, again matching its own package.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4467107
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/11/pciclearstalecache_d15d8557057c817e8ba136882c7bc92338d9f9ec.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/11/pciclearstalecache_f57dfdb003a2b9d38188766d510be68755670006.exe"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4467108
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/11/windows6.1-kb4467108-x64_04b46c7053270ab2b03e66b9b667e46f9e3f6edc.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/11/windows6.1-kb4467108-x86_1122b77277c7c15205e28c7c7ca0e6b1e276ec6e.msu"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4467108
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/11/pciclearstalecache_7175fdcc6198872c2d1a7dbd1e8173254be847e8.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/11/pciclearstalecache_875cb7634833a87ad592b2b88611a24e917b24b2.exe"

    ' 4468323 is the first row taken from the uprl folder. Its x64 address uses letter d and its
    ' x86 address uses letter c.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4468323
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2018/11/windows6.1-kb4468323-x64_c844e0e6e0c00a95e43e71dbfe53aa2c354786f3.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2018/11/windows6.1-kb4468323-x86_30dd313ff0d410a523b43ba2ac497117f57cc3da.msu"

    ' 4470199 is an IE11 row at slot entry value plus 25. By Nr it sits between the plain rows
    ' 4468323 and 4470600.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "IE11"
    Direct_Link(AnzDirectLinks).Nr = 4470199
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/11/ie11-windows6.1-kb4470199-x64_0b0cffa80c0a982d569e17feeebba692f7f991ea.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/11/ie11-windows6.1-kb4470199-x86_00cde4e8c03cc549eedcf21e9a447ab7bbcb1c0c.msu"

    ' Here x64 uses letter c and x86 uses d, the reverse of the split seen for 4462923. Either
    ' architecture can sit under either letter.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4470600
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/12/windows6.1-kb4470600-x64_0b8e908773f4532c805a62d41f4d887f11589594.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/12/windows6.1-kb4470600-x86_7c48e9a4f485db60f0c10e2215908d95770eff21.msu"

    ' 4470641 keeps letter d for both addresses and has no PCI row.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4470641
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/12/windows6.1-kb4470641-x64_df7a93f4459c0da613526a80f751b801e19aa2ed.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/12/windows6.1-kb4470641-x86_3e7897c7d3c0ae0b1c9b89455b7b546746fdf7d6.msu"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4471318
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/12/windows6.1-kb4471318-x64_b4c39ec96309b1e457d76f2294664b9068044d38.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/12/windows6.1-kb4471318-x86_bbbcd30c74c6b1eaf7585ef0fc124ffc18a11e3b.msu"

    ' The PCI row for 4471318 keeps the same split as its package row above: c for x64 and d for
    ' x86.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4471318
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/12/pciclearstalecache_894a9c0b14f6a67e7054494ea06e02fe55bd7513.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/12/pciclearstalecache_2946113d2195b264e55ef41297d5b53203c0196f.exe"

    ' 4471328 is row 30 and has no PCI row, although 4471318 just above has one.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4471328
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/12/windows6.1-kb4471328-x64_f9ae741bb45b98421d159469e57d765451a4d950.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/12/windows6.1-kb4471328-x86_bf41fb711ea06d24ac27361bba39d3bee0aa56a2.msu"

    ' Worked slots for the three 4474419 rows: with an entry value of 100, the plain row goes to
    ' 131, the "2" row to 132 and the "3" row to 133.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4474419
    ' The plain 4474419 file names carry no -v tag, matching the row's empty ver. The tag lives
    ' inside the literal, so ver and the file name must be changed together.
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/03/windows6.1-kb4474419-x64_6acf139f1eb84f60fcdeef3d4f81285e1edb45f9.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/03/windows6.1-kb4474419-x86_b531905efe3aabdd95037d84672b126c65133335.msu"

    ' Nr alone does not identify a row. 4474419 appears three times, with ver "", "2" and "3", and
    ' the file names carry matching -v2 and -v3 tags. Only the pair of Nr and ver tells these rows
    ' apart, so a new revision gets a row of its own and does not replace the older one.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "2"
    Direct_Link(AnzDirectLinks).Nr = 4474419
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/08/windows6.1-kb4474419-v2-x64_160414186799f7a367cc6083da216cb49aa66e04.msu"
    ' The two architectures of one revision may again use different host path letters, so the v2
    ' addresses cannot be derived from the v1 pair above.
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/08/windows6.1-kb4474419-v2-x86_6461a8e4e61dddd4426f4755c1f1a85aa86fc355.msu"

    ' The "3" revision comes right after "2" for the same Nr. Both addresses of this row use
    ' letter c.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "3"
    Direct_Link(AnzDirectLinks).Nr = 4474419
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/09/windows6.1-kb4474419-v3-x64_b5614c6cea5cb4e198717789633dca16308ef79c.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/09/windows6.1-kb4474419-v3-x86_0f687d50402790f340087c576886501b3223bec6.msu"

    ' 4480063 is row 34, at slot entry value plus 34, with letter d for both addresses.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4480063
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/01/windows6.1-kb4480063-x64_fa96098bc81237fb45ad887706094c2e0c7a73eb.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/01/windows6.1-kb4480063-x86_c64e7ddb94146889b2414a276562c68b8d3038d3.msu"

    ' 4480085 uses d for x64 and c for x86, and it has no PCI row.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4480085
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/01/windows6.1-kb4480085-x64_db30a8058583260feee8e81059e005935cc8cb12.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/01/windows6.1-kb4480085-x86_1e9ca23cd2b1c303b28ce1e89fac18c0f967a602.msu"

    ' 4480955 and its PCI row below both come from the updt folder under letter c.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4480955
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/01/windows6.1-kb4480955-x64_c2c27984d8f46a0aed1f714a00c6ee83b8ec0f4d.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/01/windows6.1-kb4480955-x86_a7ae6a37dd0040bc23e6d5ba46f357ad43ab5a42.msu"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4480955
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/01/pciclearstalecache_64cd855babd2c0209940b3579f78e9b971ebcfc1.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/01/pciclearstalecache_a7a4d5002a9da21b05f1b77c44d4a0b975c87b2a.exe"

    ' 4480960 gets a plain row only. It sits between 4480955 and 4480970, which each get a PCI
    ' row.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4480960
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/01/windows6.1-kb4480960-x64_bd23adfd0d82403d58aa8cd649636d136cf77700.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/01/windows6.1-kb4480960-x86_dc89957c2ba506cef74cdf6760dc73237a067b9a.msu"

    ' 4480970 is row 39 and its PCI row is row 40. The IE11 row for 4480965 follows as row 41,
    ' even though its Nr is lower.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4480970
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/01/windows6.1-kb4480970-x64_a97919028931dcf220036af7c582a37f83f0d819.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/01/windows6.1-kb4480970-x86_934c9c86b3e10b01396814c92b8eba84600cd457.msu"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4480970
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/01/pciclearstalecache_d184a72109a380c13f3e70c14abacd0a01b3f5fd.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/01/pciclearstalecache_053b8d4fd748b8ae27e33b50541ca8cf3dff1f75.exe"

    ' The table is not strictly in Nr order. This row, 4480965, comes after 4480970, and further
    ' down 4489873 follows 4489885.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "IE11"
    Direct_Link(AnzDirectLinks).Nr = 4480965
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/12/ie11-windows6.1-kb4480965-x64_6ca6ae50fda936730aa595e3d5d2f9f66e957b78.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/12/ie11-windows6.1-kb4480965-x86_525b21251f0d6ee99ff3df13ac7b87334ca41f59.msu"

    ' 4483187 is a second IE11 row straight after 4480965. Both come before the plain row 4483458.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "IE11"
    Direct_Link(AnzDirectLinks).Nr = 4483187
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/12/ie11-windows6.1-kb4483187-x64_f57683541da12b2646ee182a8a84b7a03b9ed076.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/12/ie11-windows6.1-kb4483187-x86_8b3486b7d1630461150ff63108a614b716ad36ee.msu"

    ' 4483458 uses letter d for both addresses, while 4483483 below uses c for both.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4483458
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/02/windows6.1-kb4483458-x64_2e534c379d1ba72d5b2ea5771abd4fbdd0ad3e98.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/02/windows6.1-kb4483458-x86_ab9aec3410e464d9e3e388419e50626c0d8298d5.msu"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4483483
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/02/windows6.1-kb4483483-x64_4b5b9d903814bdedec8be27aba68e950f1f8a30b.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/02/windows6.1-kb4483483-x86_5a7aa121d517d4b91c9b8c356a0c425d77d8e344.msu"

    ' This row keeps ver "" even though its files are .exe installers rather than .msu packages,
    ' so ver does not mark the file type.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4484071
    ' This row's files are .exe installers, and the 64-bit one is named amd64 rather than x64. It
    ' still goes in the x64 field, because the field follows the target architecture, not the file
    ' name. The windows6.1-kb naming used by most rows does not hold here either.
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/03/wsus-kb4484071-amd64_77bef57d0c6e1ae6244d5b5b1fb28ffcf62fabdb.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/03/wsus-kb4484071-x86_0a25765829874097128f372bdf0a3b71058a4a4c.exe"

    ' 4486459 comes from the uprl folder, the second row in this method to do so after 4468323.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4486459
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2019/02/windows6.1-kb4486459-x64_4298214701ba31c95c22efc8a1c0687e93138a43.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2019/02/windows6.1-kb4486459-x86_f3e68b1dd8ce55fa3ffb0c2215cde419ef317105.msu"

    ' 4486474 is an IE11 row at slot entry value plus 47.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "IE11"
    Direct_Link(AnzDirectLinks).Nr = 4486474
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/01/ie11-windows6.1-kb4486474-x64_0db975cb4b533ee4236f9042a8b8980fbddfda0f.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/01/ie11-windows6.1-kb4486474-x86_8a5c13004bd550f9b3cf35100b611e6179c8c700.msu"

    ' 4486563 and its PCI row below both use the secu folder and letter c.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4486563
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/01/windows6.1-kb4486563-x64_d327324815ed5bfbabb5ffb860b80b9f59b25a70.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/01/windows6.1-kb4486563-x86_acd5206432777e0b9e3596b847fdc92037b24497.msu"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4486563
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/01/pciclearstalecache_18e1ed872ee0c02212987e995c501c11561e124b.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/01/pciclearstalecache_5f77d9baaa9c3de6d3c3e9e375132eb9356342ee.exe"

    ' 4486564 has a plain row only. It sits between 4486563 and 4486565, which each have a PCI
    ' row.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4486564
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/01/windows6.1-kb4486564-x64_ad686ee44cfd554e461c55d1975d377b68af5eca.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/01/windows6.1-kb4486564-x86_4b0702863cf9aeea96f06ebb99778922019b7ff4.msu"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4486565
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/02/windows6.1-kb4486565-x64_b7bc930bb9b4f77d9d3af7a19a77909bd011c8da.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/02/windows6.1-kb4486565-x86_266bd5512400ef0e38d74cb04abf1c141220ab5c.msu"

    ' The PCI row for 4486565 keeps the split used by its package row above: d for x64 and c for
    ' x86.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4486565
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/02/pciclearstalecache_96828e0da4b00c4676a5bbbaf68e52c0bbd28930.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/02/pciclearstalecache_8d948e9db882f837bf981eb19eed997848a4999d.exe"

    ' 4487345 and 4488662 below are plain rows with no PCI row, both in the updt folder under
    ' letter d.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4487345
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/01/windows6.1-kb4487345-x64_da58b42046d814a0eaf00bef6925a2fbab81243a.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/01/windows6.1-kb4487345-x86_969c84c3ecce97691c5870f9e22b0869779d1ece.msu"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4488662
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/03/windows6.1-kb4488662-x64_6c483c4681671fe41682a4a6a8750cc6cb170a54.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/03/windows6.1-kb4488662-x86_62eeb52d281e33950c5cce5cbc94909fdcf1e9e2.msu"

    ' 4489878 is row 55 and its PCI row is row 56, both from secu under letter c.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4489878
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/03/windows6.1-kb4489878-x64_ad02ba6500855333621fecf1b95cc15a8950f2e8.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/03/windows6.1-kb4489878-x86_4850c313f7149cbebe5cd718d4efa0e426aebc81.msu"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4489878
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/03/pciclearstalecache_282bf401806e84b3cd6012b8e0417553ac8428fb.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/03/pciclearstalecache_2cce8d8f493b829de9059e06d65907abbdd21018.exe"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4489885
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/03/windows6.1-kb4489885-x64_3456932a9c8da3cde6a436d26f502126188332a0.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/03/windows6.1-kb4489885-x86_8078e687b908bf6319d77d48fc2f70e0f67dfcf5.msu"

    ' 4489873 comes after 4489885, so a lookup that assumes ascending Nr and stops once it passes
    ' the target would miss this row.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "IE11"
    Direct_Link(AnzDirectLinks).Nr = 4489873
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/03/ie11-windows6.1-kb4489873-x64_07caacfb70126906354f1528cbcce1d2ec76c80b.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/03/ie11-windows6.1-kb4489873-x86_042144ddb97d0e416c249610c15fe72855119a10.msu"

    ' 4489892 and its PCI row below are rows 59 and 60, both from the updt folder under letter d.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4489892
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/03/windows6.1-kb4489892-x64_d56b066725eeb4cd58a4f0e18cc18253818b588a.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/03/windows6.1-kb4489892-x86_1df0b3b390350f48ceaa749a8420b3f82257e6f0.msu"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4489892
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/03/pciclearstalecache_079523f3bf8f89b68af8173b8c1e999c34470217.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/03/pciclearstalecache_1d4eb8790c3a5c8d76363ae5cd48372db0f3f592.exe"

    ' 4490128 is the third and last row in this method taken from the uprl folder.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4490128
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2019/03/windows6.1-kb4490128-x64_3b9c2931f141200807bfe68c803b7a20856a09a2.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2019/03/windows6.1-kb4490128-x86_e346a0c9d117fdff24f868c9677ab53154018cd2.msu"

    ' 4490511 and 4490628 below have plain rows only, both under letter c.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4490511
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/02/windows6.1-kb4490511-x64_f30a9bbab3099f84b6e77df24e233b5999de1651.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/02/windows6.1-kb4490511-x86_f8db0cc258282db5de1701234ee07ed1323fe1bd.msu"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4490628
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/03/windows6.1-kb4490628-x64_d3de52d6987f7c8bdc2c015dca69eac96047c76e.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/03/windows6.1-kb4490628-x86_3cdb3df55b9cd7ef7fcb24fc4e237ea287ad0992.msu"

    ' 4491113 is an IE11 row from the updt folder, like 4463376 earlier.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "IE11"
    Direct_Link(AnzDirectLinks).Nr = 4491113
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/02/ie11-windows6.1-kb4491113-x64_1f42251790ac3135d3df8a0d956c88746113e1b5.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/02/ie11-windows6.1-kb4491113-x86_04e75b275f82ba4fa39b78f5acfacb6b6e9a0e73.msu"

    ' Worked slots for 4493132: with an entry value of 100, the plain row goes to 165, "2" to 166,
    ' "3" to 167 and "4" to 168.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4493132
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/03/windows6.1-kb4493132-x64_95d18a06d6144703ef6f60a56035ae178c236953.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/03/windows6.1-kb4493132-x86_a49d9eb72dc1f39ec0f6ceeb955d920b74df9f07.msu"

    ' In the "2" row x64 uses letter d and x86 uses letter c, while the "3" row below uses d for
    ' both. Each revision's letters come only from its own literals.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "2"
    Direct_Link(AnzDirectLinks).Nr = 4493132
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/03/windows6.1-kb4493132-v2-x64_f1341383b846ea28d8185aca14cf4432a45665e2.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/03/windows6.1-kb4493132-v2-x86_d335307b12d1405f690638ac8aa64e2cb5fc177a.msu"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "3"
    Direct_Link(AnzDirectLinks).Nr = 4493132
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/04/windows6.1-kb4493132-v3-x64_4f9788262d6c2df7556047bca4cabb3c8a7840e9.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/04/windows6.1-kb4493132-v3-x86_8380f29457703e01e1905d2be18213308a535879.msu"

    ' 4493132 ends up with four rows in a row: ver "", "2", "3" and "4". Each revision keeps its
    ' own pair of addresses, and the earlier ones stay in the table.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "4"
    Direct_Link(AnzDirectLinks).Nr = 4493132
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/07/windows6.1-kb4493132-v4-x64_c4f7eb60b4959586ea7fcf3b2aa2ba8deab6049a.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/07/windows6.1-kb4493132-v4-x86_7ec61738ed3317a503bf0c3807ef386896415473.msu"

    ' 4493435 is an IE11 row at slot entry value plus 69, straight after the last 4493132
    ' revision.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "IE11"
    Direct_Link(AnzDirectLinks).Nr = 4493435
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/03/ie11-windows6.1-kb4493435-x64_03ab4eac93d98b436dd1824ea43fde8f6a598896.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/03/ie11-windows6.1-kb4493435-x86_e0b35f526a3b5db570e8a1a1802eae3bf1c0fee4.msu"

    ' 4493448 has a plain row only, under letter d for both architectures.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4493448
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/04/windows6.1-kb4493448-x64_26274aef6de2f6b66e71f4a8ae51539238d1ec2d.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/04/windows6.1-kb4493448-x86_187831a12093488fb2fc5be81af26f8f8d0fb386.msu"

    ' 4493453 comes from the updt folder, and the PCI row after it also points into updt.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4493453
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/04/windows6.1-kb4493453-x64_1c3ae76c69a227b1f149f947a6f2beeee5591c51.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/04/windows6.1-kb4493453-x86_4bce020164a25155bc4c174fb0ab9a98ff027e96.msu"

    ' These two addresses are the same ones given for the PCI row of 4489892, including their
    ' folder. The PCI row of 4493472 repeats them too, so changing those files means editing all
    ' three rows.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4493453
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/03/pciclearstalecache_079523f3bf8f89b68af8173b8c1e999c34470217.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/03/pciclearstalecache_1d4eb8790c3a5c8d76363ae5cd48372db0f3f592.exe"

    ' The package for 4493472 comes from the secu folder, but its PCI row below points into updt,
    ' so this pair does not share a folder.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4493472
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/04/windows6.1-kb4493472-x64_8c89a0b8b74adf3630301e9ff4c071ff56644014.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/04/windows6.1-kb4493472-x86_4315f00d51c820eb1cd13c3af7669aeb80f87d06.msu"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4493472
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/03/pciclearstalecache_079523f3bf8f89b68af8173b8c1e999c34470217.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/03/pciclearstalecache_1d4eb8790c3a5c8d76363ae5cd48372db0f3f592.exe"

    ' 4495606 uses d for x64 and c for x86, while 4495612 below uses c for both.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4495606
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/windows6.1-kb4495606-x64_689f245559ffc28ba33ad3675287eff1a014174b.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/05/windows6.1-kb4495606-x86_72fe2dc1d7908f8c537398dbb13d9b379bfd3e4d.msu"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4495612
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/05/windows6.1-kb4495612-x64_61245f7a7dd9a8e7939f31eb2be1e288713764b8.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/05/windows6.1-kb4495612-x86_be5b9ea578acbd9cfebebc050cb639a635546d3d.msu"

    ' 4496880 comes from the updt folder under letter c and has no PCI row.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4496880
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/04/windows6.1-kb4496880-x64_1270b9a0d8f8486a3fba333a2354d4cad9bb9cda.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/04/windows6.1-kb4496880-x86_e9d01e130c9cf2e4fff6e191c537ba89a5461bdf.msu"

    ' 4498206 is the last IE11 row in this method, at slot entry value plus 78.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "IE11"
    Direct_Link(AnzDirectLinks).Nr = 4498206
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/ie11-windows6.1-kb4498206-x64_645716f1891e15f8f1b42a3083329957f4768190.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/ie11-windows6.1-kb4498206-x86_fbdce1b9eb9ff6f5991c87992c0267dff2abd51a.msu"

    ' The last six rows are three plain and PCI pairs, in slots entry value plus 79 through plus
    ' 84.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4499164
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/windows6.1-kb4499164-x64_21696444837b433df698a5bc73b0cc23df17bd58.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/windows6.1-kb4499164-x86_0c190847e1570aa3c930187d9f55010a4f711fc4.msu"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4499164
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4499175
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/windows6.1-kb4499175-x64_3704acfff45ddf163d8049683d5a3b75e49b58cb.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/windows6.1-kb4499175-x86_6f1319c32d5bc4caf2058ae8ff40789ab10bf41b.msu"

    ' This row repeats, address for address, the PCI row of 4499164 just above. Two Nr values
    ' point at the same pair of executables.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4499175
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

    ' 4499178 is the last plain row. Its package comes from the updt folder under letter c.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = ""
    Direct_Link(AnzDirectLinks).Nr = 4499178
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/05/windows6.1-kb4499178-x64_29dca65c8972dfb3fdf726af59205092687ce440.msu"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/05/windows6.1-kb4499178-x86_9bdf681e23689fa3019cc7712dd72e1e85045ada.msu"

    ' A third row with the same PCI addresses as 4499164 and 4499175, taken from the secu folder.
    ' The package row just above it is taken from updt, so the folder in a PCI address does not
    ' have to match its package.
    AnzDirectLinks += 1
    Direct_Link(AnzDirectLinks).ver = "PCI"
    Direct_Link(AnzDirectLinks).Nr = 4499178
    Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
    Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

  End Sub

End Module
