Partial Module DownloadLinks

    ''' <summary>
    ''' Appends 83 entries to Direct_Link, one per assignment block, and leaves AnzDirectLinks at
    ''' the index of the last one filled. Nothing here resets the counter, so each entry goes after
    ''' whatever was already listed. Calling the method twice adds every entry a second time.
    ''' Direct_Link must already have slots up to AnzDirectLinks + 83 on entry, or the later
    ''' assignments have nowhere to go.
    ''' </summary>
    Public Sub Get_Direct_Links_45()
        ' The counter is raised before the slot is written, so AnzDirectLinks is the index of the
        ' entry being filled, not the count before it. If it is 0 on entry, this first entry lands
        ' at index 1.
        AnzDirectLinks += 1
        ' An empty ver marks a plain system update, as opposed to "IE11" or "PCI". It is assigned
        ' explicitly, which overwrites any value the slot held before.
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr holds the update number as a plain integer, the same digits that follow "kb" in both
        ' file names below. Keep the two in step when editing an entry.
        Direct_Link(AnzDirectLinks).Nr = 4501226
        ' Both addresses are stored whole rather than built from Nr. The tail of each file name
        ' differs between the 64-bit and 32-bit file, so neither can be derived from the other.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2019/05/windows6.1-kb4501226-x64_e3f26935b5e79be846e9fbc60f0486a9781c5851.msu"
        ' Nothing inside a block reads the entry it is filling, so the order of the ver, Nr, x64
        ' and x86 assignments within a block does not matter as long as the counter step stays
        ' first. The order of the blocks does matter, because some later blocks read the slot
        ' written just before them.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2019/05/windows6.1-kb4501226-x86_af83bf48c884f336f4a4174fcba68a8ade4ff1a5.msu"

        ' Every block begins with this same step. If AnzDirectLinks holds n when the method
        ' starts, this second block fills index n + 2, and the k-th block fills n + k. For
        ' example, with n = 40 this entry lands at 42 and the final block at 123.
        AnzDirectLinks += 1
        ' "IE11" entries carry the browser update files, whose names start with "ie11-". They stay
        ' in the same list as the system updates and are told apart only by this field.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        ' The digits match the number after "kb" in both file names below. For "IE11" entries that
        ' number follows an "ie11-windows6.1-kb" prefix, while plain entries use "windows6.1-kb".
        ' Rebuilding a name from Nr alone would therefore give the wrong prefix for one of the two
        ' kinds, and ver would be needed to choose it.
        Direct_Link(AnzDirectLinks).Nr = 4503259
        ' The x64 and x86 addresses of one entry do not always share the same one-letter path
        ' segment after the host ("c" here, "d" on the next line). Swapping "x64" for "x86" in a
        ' copied address would therefore give a wrong link. Copy each address as published.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/05/ie11-windows6.1-kb4503259-x64_d951127fbf71cab3a2941b4042e9c1e7a07fafbb.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/ie11-windows6.1-kb4503259-x86_95ec994162fa0a0777b431cec8da3b18c4623f34.msu"

        ' This plain update is not followed by a companion. Which updates get the helper is not
        ' stored on the update entry at all. It follows only from whether a separate "PCI" block
        ' comes directly after it in this sequence.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4503269
        ' The segment after "software/" ("secu" here, "updt" or "uprl" in nearby entries) is part
        ' of each stored address and changes from entry to entry, even between neighbours whose
        ' numbers are close. It cannot be chosen from ver or Nr, so each address has to be copied
        ' whole.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/06/windows6.1-kb4503269-x64_d518b12868bb1202a03fbc33c2d716092ae9c2e2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/06/windows6.1-kb4503269-x86_525652cb7e59c7ec922ff4e7efc60426d10cbe14.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4503277
        ' Both addresses of this entry use the "updt" segment, while the 4503269 block just above
        ' uses "secu". Copying a neighbouring block as a template therefore needs every part of
        ' the address replaced, not only the number.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/06/windows6.1-kb4503277-x64_3fa1aa2a0c70de438d41d326a8dba5f2776d4287.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/06/windows6.1-kb4503277-x86_cac007965c131841e6b5f8ef566582ff497a3eeb.msu"

        ' A "PCI" entry is a companion to the update entry directly above it. It reuses that
        ' entry's Nr, so the helper is offered alongside that update.
        AnzDirectLinks += 1
        ' With n on entry, this companion is the fifth entry and fills index n + 5, directly after
        ' the 4503277 update at n + 4. Its ver is the only field that marks it as a helper rather
        ' than a second copy of that update.
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' This companion and the one after the 4503292 entry state the number as a literal. The
        ' later companions copy it from the previous slot instead. Either way, the value must
        ' equal the Nr of the entry directly above.
        Direct_Link(AnzDirectLinks).Nr = 4503277
        ' Every "PCI" entry in this method points to the same two helper files. The address pair
        ' is repeated once per update that needs the helper, rather than stored once. A change to
        ' the helper address has to be made in every such block.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        ' Unlike the .msu packages of the other entries, the helper is an .exe file. Whatever
        ' downloads or runs these entries receives both file types from the same list.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' The next companion writes 4503292 as a literal rather than copying it. Moving or
        ' renumbering this block would therefore leave the companion's Nr unchanged, and the
        ' helper would stay filed under the old number with nothing to flag the mismatch.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4503292
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/06/windows6.1-kb4503292-x64_a35bb4ea16d1d529fde9abfe8a0c16e9061f74cd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/06/windows6.1-kb4503292-x86_932f3cccb6343fa2339648b391b80d28f8134870.msu"

        ' Entries n + 6 and n + 7 form the second update-and-helper pair of the method. Like the
        ' first pair, this companion has no link to its update other than sitting next to it and
        ' holding the same Nr.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Because this value is a literal, changing the update number in the block above takes two
        ' edits: that block's Nr and this line. The copying form used by the later companions
        ' needs only the edit in the update block.
        Direct_Link(AnzDirectLinks).Nr = 4503292
        ' These two helper strings are the only addresses in the method that occur in more than
        ' one entry. All 16 companion entries carry exactly this x64 and x86 pair. Every .msu
        ' address appears once.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' Browser entries are interleaved with the plain updates by number rather than grouped at
        ' the end. 4505050 sits between 4503292 and 4506976, so a scan for one kind of entry has
        ' to test ver on every slot.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4505050
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/05/ie11-windows6.1-kb4505050-x64_510bbaf55c0948fdbda0c214994115396f707c99.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/05/ie11-windows6.1-kb4505050-x86_abd07aa147a14b07e2fb79d075a80d48bb15943f.msu"

        ' 4506976 and 4507004 are two plain updates in a row, and neither takes a companion. Each
        ' entry in the list stands on its own unless a "PCI" block is placed directly after it.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4506976
        ' Both addresses of this entry use "c". The one-letter segment matches between x64 and x86
        ' in some entries and differs in others, so no rule for it holds across the list.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/07/windows6.1-kb4506976-x64_1e2c90690ff689ae81cf14155edac3bca8790ab0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/07/windows6.1-kb4506976-x86_c830870bcbdbad6034da46e873f5f727e0efaf58.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4507004
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/07/windows6.1-kb4507004-x64_a7d988d65422c8cfbbed141c95aeea37a8743167.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/07/windows6.1-kb4507004-x86_625917bdc06b040d7c312e1b8d805a43ff31cf8b.msu"

        ' With n on entry, this browser entry is the eleventh block and fills index n + 11. It is
        ' followed by a plain update rather than a companion, and no companion in this method ever
        ' copies a browser entry's number.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4507434
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/06/ie11-windows6.1-kb4507434-x64_955e05a702ed04835bdb452d1411bf461dfb8a44.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/06/ie11-windows6.1-kb4507434-x86_099b1fa60746eea194b249ddae285eeca8b7fca6.msu"

        ' This is the first update whose companion copies Nr instead of writing it. Changing
        ' 4507449 here is enough to keep the helper in step, because the companion reads this slot
        ' when the method runs rather than holding its own copy of the number.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4507449
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/06/windows6.1-kb4507449-x64_6e41f8e0642fb3a87e99b8acd34b7541b9316d0b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/06/windows6.1-kb4507449-x86_c8980641e38eb7259673869fc1113306b3d4f91b.msu"

        ' Order matters from here on. The Nr of this companion is taken from the slot just filled
        ' (index AnzDirectLinks - 1). For example, it becomes 4507449, the number assigned in the
        ' block above. Inserting, removing or reordering a block between an update and its "PCI"
        ' companion would attach the helper to the wrong update number.
        AnzDirectLinks += 1
        ' Worked case: with n = 0 on entry, this companion is entry 13. It fills index 13 and
        ' copies Nr from index 12. If a copying companion were moved to the very top of the
        ' method, it would instead read index n, the last entry written before this method ran, or
        ' slot 0 when n is 0.
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' AnzDirectLinks has already been raised for this entry, so subtracting 1 reaches the
        ' update written in the previous block.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        ' Across all companions, only the position in the list and Nr tell one from another. The
        ' x64 and x86 strings are identical in every one of them, and so is ver.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' The list is not strictly ascending by Nr: 4507437 follows 4507449 and its companion.
        ' Nothing reading these entries may assume sorted order or stop a search at the first
        ' larger number.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4507437
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/07/windows6.1-kb4507437-x64_c174174acfd41648bccfdc13cee1f17c922c7608.msu"
        ' Here the x64 address uses "d" and the x86 address uses "c", the reverse of the 4507449
        ' entry. Both directions of mismatch occur in this list, so neither letter can be assumed
        ' for either platform.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/07/windows6.1-kb4507437-x86_b69ebd37213980a3532cea5f8013debe3df5b21f.msu"

        ' Entries n + 12 through n + 15 form two back-to-back update-and-helper pairs: 4507449,
        ' its helper, 4507437, its helper. Splitting either pair by inserting a block between the
        ' update and its companion would change the number the companion copies.
        AnzDirectLinks += 1
        ' Same copy rule as above: this companion takes 4507437 from the entry directly before it.
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' This reads index n + 14, the 4507437 slot. The earlier companion at n + 13 is not
        ' involved, because the copy only ever reaches one slot back, whatever kind of entry that
        ' slot holds.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' Neither 4507456 nor the next plain update 4507704 gets a companion. Between the pairs
        ' above and the next one, four plain and three browser entries pass with no helper entry.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4507456
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/06/windows6.1-kb4507456-x64_6aa110cb2d01b8f291d1ea2c3cdc5e82204686ed.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/06/windows6.1-kb4507456-x86_41556c1452fcaadce2984d9e4ee9fe6068f38e29.msu"

        ' The "uprl" segment occurs in exactly three entries of this method: 4501226, this one and
        ' 4519108. Entries that share a segment are not grouped together, and nothing in this
        ' method depends on the segment.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4507704
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2019/07/windows6.1-kb4507704-x64_c79431bd517b2a6728fe1315893e250f00266be6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2019/07/windows6.1-kb4507704-x86_f759e80f628a4b86c57a6ceceac7e8cdc3478881.msu"

        ' This browser entry uses "updt" rather than "secu" on both addresses. The category
        ' segment is independent of ver, so a browser entry cannot be recognised from its address
        ' path alone except by the "ie11-" file name prefix.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4508646
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/06/ie11-windows6.1-kb4508646-x64_49549cda5a15b8ab241d681bf66ea976974cccc1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/06/ie11-windows6.1-kb4508646-x86_f621d2647a56ee251115b41a6acf6df9e29f216c.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4508772
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/06/windows6.1-kb4508772-x64_34a91f1177babd1d28069ebbdb3a5bc37f45bc57.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/06/windows6.1-kb4508772-x86_b852e3552dbca976ceb92b5cbbfeb240f2fe5eb6.msu"

        ' Two browser entries follow one another here (4510979 and 4511872). No "PCI" block
        ' follows a browser entry anywhere in this method. Each companion sits right after a plain
        ' update, and that placement is what keeps every copied Nr pointing at a plain update.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4510979
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/07/ie11-windows6.1-kb4510979-x64_6ebb69cc6da9ff075cd9d2ee87db35f2ba31bb07.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/07/ie11-windows6.1-kb4510979-x86_0a61d446e6b81c7cb9f7d5657ddc0658bf763ccf.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4511872
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/08/ie11-windows6.1-kb4511872-x64_3f58d73f51b00b2007702526c0d9a7835dc9baf4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/08/ie11-windows6.1-kb4511872-x86_c3fb6c63c8c8b182559232b9bffcfb8d1d9c3830.msu"

        ' 4512486 is the plain update right before a companion pair but has none of its own. The
        ' companion that follows 4512506 could not serve this entry, since it only takes the
        ' number of its direct predecessor.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4512486
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/08/windows6.1-kb4512486-x64_547fe7e4099c11d494c95d1f72e62a693cd70441.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/08/windows6.1-kb4512486-x86_4c88f71af8e9d07e5fb141d7aed0bcc7f532781e.msu"

        ' 4512506 and 4512514 each take a companion, giving the sequence update, helper, update,
        ' helper in entries n + 23 to n + 26. Each helper is a separate slot, so the two updates
        ' do not share one entry.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4512506
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/08/windows6.1-kb4512506-x64_84e26e414da5d56991c15de19a93824d23b82e89.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/08/windows6.1-kb4512506-x86_12e5961df2895fc5d45f19910702f2a49fcb08a9.msu"

        AnzDirectLinks += 1
        ' Takes 4512506 from the preceding block. The block for 4512486 above has no companion, so
        ' not every plain update is followed by one.
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' With n on entry, this reads index n + 23 (4512506) and writes n + 24. The read happens
        ' after the counter step, which is why the subtraction of 1 lands on the update and not on
        ' this slot.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4512514
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/08/windows6.1-kb4512514-x64_c2fcc8dabd49d28b2b8ccb8c645f50286a4d24e7.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/08/windows6.1-kb4512514-x86_5ace8f167dc14eeaa06347a21acef809196c6179.msu"

        AnzDirectLinks += 1
        ' Takes 4512514 from the block just above it. Two "PCI" entries can thus sit a single
        ' update apart; each one is tied only to its own predecessor.
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' 4516033 is a plain update without a companion. The next plain update, 4516048, does get
        ' one, after the browser entry 4516046 that sits between them.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4516033
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/09/windows6.1-kb4516033-x64_976486f9defe12ce403bdacfd932cb6f97540f0e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/09/windows6.1-kb4516033-x86_a6edd53b7a26c1dd6f74e10a57554dd082e7b4ae.msu"

        ' This browser entry lies between two plain updates. The companion after the next block
        ' copies 4516048, the slot directly above it, so this 4516046 number is never picked up by
        ' a helper.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4516046
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/08/ie11-windows6.1-kb4516046-x64_58cac9692fd89d6c502a7b78369fc993cb2bda7f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/08/ie11-windows6.1-kb4516046-x86_db07434ee4fbab99dc3522f02bef58b8a2cc30d3.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4516048
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/09/windows6.1-kb4516048-x64_2897e22fcfda39d6c9a45e418cf0a35c2727088b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/09/windows6.1-kb4516048-x86_d8a8f11686afef4ba96242bf646d02f8f90bef6e.msu"

        ' With n on entry, this companion fills n + 30 and copies from n + 29, the 4516048 slot.
        ' The browser entry at n + 28 is two slots back and is not read.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Since each companion repeats a plain update's Nr, Nr alone does not identify a single
        ' entry. Looking up 4516048 finds both the update and its helper, and only ver tells them
        ' apart.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' Another update-and-helper pair follows directly. 4516048 and 4516065 therefore each end
        ' up with their own helper entry rather than sharing one, which adds two identical helper
        ' address pairs to the list.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4516065
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/09/windows6.1-kb4516065-x64_40a6dff87423268e55a909d40a310ac66386be0d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/09/windows6.1-kb4516065-x86_662c716c417149d39d5787b1ff849bf7e5c786c3.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Copies 4516065 from index n + 31 into n + 32.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' Four plain updates follow in a row, from 4516655 to 4519972. Only the last of them
        ' receives a companion, and the three before it have no helper entry.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4516655
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/09/windows6.1-kb4516655-x64_8acf6b3aeb8ebb79973f034c39a9887c9f7df812.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/09/windows6.1-kb4516655-x86_47655670362e023aa10ab856a3bda90aabeacfe6.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4517297
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/08/windows6.1-kb4517297-x64_6c27bad12668a2552e36b1753e913e10d61e88ad.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/08/windows6.1-kb4517297-x86_9321421c6bda4a3a3471fb01521f1ef283eeb9e3.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4519108
        ' This is the third and last "uprl" entry. The segment here is the same on both addresses,
        ' unlike the letter after the host in some other entries.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2019/10/windows6.1-kb4519108-x64_2cfb9e93fb0ebcbc46df6102b95d252e995480be.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2019/10/windows6.1-kb4519108-x86_ede782c09ad8c452f914d4d695a21e3729313b44.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4519972
        ' The x64 address uses "d" and the x86 address uses "c" in this entry. Each string is
        ' stored as a separate literal and is never derived from the other.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/10/windows6.1-kb4519972-x64_bb76b8abcb09f8078bc788f7ff245bc55198920a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/10/windows6.1-kb4519972-x86_be41aaa307e76f7858bff9a1f07f4c4f20ecd588.msu"

        AnzDirectLinks += 1
        ' Takes 4519972 from the preceding block. If a browser entry were placed between the two,
        ' the helper would be filed under the browser update number instead.
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Reads index n + 36 (4519972) and writes n + 37. The browser entry 4519974 comes right
        ' after this companion, so it does not sit between the update and its helper.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' This browser entry sits between two updates that each have a companion. Its own Nr,
        ' 4519974, is never copied, because the block after it is a plain update and not a helper.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4519974
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/10/ie11-windows6.1-kb4519974-x64_03bde81d0ad842890fa3ac66669324461bac1167.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/10/ie11-windows6.1-kb4519974-x86_174b2fc855c9f435e943b53b711c0397c6f28a8d.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4519976
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/10/windows6.1-kb4519976-x64_58dae3b116e5c3f2e3d8e2623fd50d561601e145.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/10/windows6.1-kb4519976-x86_b84a5b1d36f705e196237df278f62e758e675d7c.msu"

        AnzDirectLinks += 1
        ' Takes 4519976 from the preceding block. The "IE11" entry for 4519974 lies before that
        ' block and does not affect the copy.
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Reads index n + 39 (4519976) and writes n + 40.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' 4520003 ends a run of pairs. Neither it nor the browser entry 4522007 after it is
        ' followed by a companion, so entries n + 41 to n + 45 contain no helper.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4520003
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/10/windows6.1-kb4520003-x64_8abb11ba896edd5efc66dbfdec40d16773f82398.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/10/windows6.1-kb4520003-x86_86ac80d58f564c48502a7e2e65b64f7fd1fd2c10.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4522007
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/09/ie11-windows6.1-kb4522007-x64_052e2af5292fce7302e2bf5bc61361859fc5de99.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/09/ie11-windows6.1-kb4522007-x86_3965a87d7f1b35a1f63b4674f207d981eeb8c178.msu"

        ' 4523206 is a plain update with no companion. It is placed between two browser entries,
        ' which keeps it out of reach of any copying companion.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4523206
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/11/windows6.1-kb4523206-x64_c5d5005c02c76fc021c99d2d1d0c38ab7af87971.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/11/windows6.1-kb4523206-x86_5efc2eaf33955ed993641cbb70c5f2ef688b6359.msu"

        ' Browser entries appear at irregular gaps. With n on entry, this one fills n + 44, and
        ' the plain entry after it is the next update to get a helper.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4524135
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/10/ie11-windows6.1-kb4524135-x64_962d9f47621e5a28e5beffeba86b4c2b779b671f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/10/ie11-windows6.1-kb4524135-x86_eccf43f0313c079907784c07d3452a5a5259e38a.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4524157
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/10/windows6.1-kb4524157-x64_0735a83d6d6849dc09c6bc430a8d0b1404b01dd3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/10/windows6.1-kb4524157-x86_422970e6ce3ab31cb101e1b8bc38294b4d2ebee2.msu"

        AnzDirectLinks += 1
        ' Takes 4524157 from the preceding block.
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Writes n + 46 and reads n + 45. If the browser block above were swapped with the 4524157
        ' block, this copy would pick up 4524135 instead.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' This is the only entry in this method whose addresses use the "crup" segment. Like the
        ' other segments, it is written out inside the literal, so nothing here has to recognise
        ' it.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4524752
        ' The x64 address uses "c" and the x86 address uses "d" here. The platforms of one entry
        ' are independent strings.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2019/10/windows6.1-kb4524752-x64_a068c4fd8df70ad25d9136e0a42cd7dfd3c21c66.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2019/10/windows6.1-kb4524752-x86_9d4129b2193bfdc21410dcd5859e4e60fd6bb614.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4525106
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/10/ie11-windows6.1-kb4525106-x64_9ce6fdbf27b117e63ead59c9721dfb37c634b764.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/10/ie11-windows6.1-kb4525106-x86_167b607da357cf4416a38a5a8af4512b6cd13f65.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4525233
        ' The x64 address uses "d" and the x86 address uses "c" in this entry. Copying one address
        ' and swapping only the platform tag would give a wrong link.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/11/windows6.1-kb4525233-x64_48aa33c778e3b612e8bcf65085536f7e329ef2b8.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/11/windows6.1-kb4525233-x86_53b4c81f12784e2c13f3d1edd3cb639d339ec65e.msu"

        ' 4525235 and 4525251 both receive companions. Entries n + 50 to n + 53 therefore
        ' alternate update and helper again, with each helper tied to the slot right above it.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4525235
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/11/windows6.1-kb4525235-x64_0fae5fa7d4539650261fb338ff134dfb68867f9c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/11/windows6.1-kb4525235-x86_3c86151df8caf27e93eb837d156679ca003278f0.msu"

        AnzDirectLinks += 1
        ' Takes 4525235 from the preceding block. The entry for 4525233 just before it gets no
        ' companion.
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4525251
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/11/windows6.1-kb4525251-x64_79d8803f97dab73d56708581ca4f561b403fd5c3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2019/11/windows6.1-kb4525251-x86_cd71c5ab62828b21acdffbab931d59010ad86fcc.msu"

        AnzDirectLinks += 1
        ' Takes 4525251 from the preceding block.
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' 4528069 is a plain update with no companion, followed by a browser entry. The next
        ' helper belongs to 4530734, two plain updates further on.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4528069
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/10/windows6.1-kb4528069-x64_b00bef3c3a13b8bc65bfaea63426386dbb54c336.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/10/windows6.1-kb4528069-x86_82fedea7537b64f6b147070f53bb95e4bf27d3a5.msu"

        ' This browser entry fills index n + 55 when the method starts with n.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4530677
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/11/ie11-windows6.1-kb4530677-x64_2b3566d7d62d0a6e4ea9ad5535cf9c35291cc165.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/11/ie11-windows6.1-kb4530677-x86_7954674c075b232d1979abd3f6cc484e5907d413.msu"

        ' 4530692 and 4530734 are consecutive plain updates, and only the second takes a
        ' companion. The copy reaches it because it is the slot directly above the helper, and the
        ' earlier update is two slots back.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4530692
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/12/windows6.1-kb4530692-x64_511527c76fedbddc1a95b554300392f9b79f7193.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/12/windows6.1-kb4530692-x86_3cf61cbfabb6a62909f5b856c8e41907ffbb4639.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4530734
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/12/windows6.1-kb4530734-x64_4aa5440abd6c88a8101f069d0799ff5466048cc2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/12/windows6.1-kb4530734-x86_50de8505fd3dd8c3b4100b294ff1de88aef0939d.msu"

        AnzDirectLinks += 1
        ' Takes 4530734 from the preceding block.
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Reads n + 57 (4530734) and writes n + 58.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' Three plain updates follow with no companion: 4531786, 4532945 and 4532960. The next
        ' entry after them is a browser update.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4531786
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/12/windows6.1-kb4531786-x64_fc7c2bb89d312c8184e367d2169d0c8fdcb97bf4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/12/windows6.1-kb4531786-x86_f5e77b10701603f4c2fd9ee9e817e5cd3057915d.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4532945
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/01/windows6.1-kb4532945-x64_d070fb06c4c56f70e4d2e891181028fa7c35694d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/01/windows6.1-kb4532945-x86_0438d1eece17622a078b0d08dd6e812a67a09f37.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4532960
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2020/01/windows6.1-kb4532960-x64_f99f406b14c6cb4a501cdff53728c8631330fc08.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2020/01/windows6.1-kb4532960-x86_ef650860586c2c1b76f15a1143d778caacafbb69.msu"

        ' This is the thirteenth and last browser entry, at index n + 62. Every "IE11" Nr in this
        ' method lies between 4503259 and 4534251.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4534251
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/12/ie11-windows6.1-kb4534251-x64_91ee2d40871aba94d4c13eaaa623c7f4b6577e46.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2019/12/ie11-windows6.1-kb4534251-x86_6841cf7fda1f2b47d237fa66837c155ffa45c688.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4534310
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/01/windows6.1-kb4534310-x64_4dc78a6eeb14e2eac1ede7381f4a93658c8e2cdc.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/01/windows6.1-kb4534310-x86_887a5caab59437e8f23aa5a4608950455bb37537.msu"

        AnzDirectLinks += 1
        ' Takes 4534310 from the preceding block.
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Copies 4534310 from index n + 63 into n + 64.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' Five plain entries follow with no companion, including both 4538483 entries. The next
        ' helper belongs to 4539601.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4534314
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2020/01/windows6.1-kb4534314-x64_634139bc9fc7d079c56fb845601a80ce3ef102d8.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/01/windows6.1-kb4534314-x86_8db043d6362034a2235a5f10f62c907d5f09668c.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4536952
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/01/windows6.1-kb4536952-x64_87f81056110003107fa0e0ec35a3b600ef300a14.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2020/01/windows6.1-kb4536952-x86_f3b49481187651f64f13a0369c86ad7caa83b190.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4537829
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/02/windows6.1-kb4537829-x64_b4f4c2cd38b45a81fe9278e97e72fc3f8dc1bb70.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/02/windows6.1-kb4537829-x86_6043573e1ad978eacd304089604a36ad5ee92731.msu"

        ' The two 4538483 entries fill n + 68 and n + 69. They share both Nr and ver, so a search
        ' on those two fields alone cannot tell them apart. Only VersionText and the addresses do.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4538483
        ' VersionText is assigned only in these two blocks. Every other entry in this method
        ' leaves the field as the slot already held it.
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.0"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/02/windows6.1-kb4538483-x64_5c1336947b1d530b1d7adc2c1fe966edb71aed6b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/02/windows6.1-kb4538483-x86_ad01b9ae3388f75bf3280a5b7574a66e319c43bc.msu"

        ' The second file for 4538483 comes from a different path month than the first and has its
        ' own file names. Both entries are kept, not replaced, so both versions stay in the list.
        AnzDirectLinks += 1
        ' ver is written again for this slot, so the second 4538483 entry is a plain update like
        ' the first and not a browser entry or helper.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4538483
        ' Differs from the previous entry only in this label and in the two addresses.
        Direct_Link(AnzDirectLinks).VersionText = "6.1.1.2"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2020/05/windows6.1-kb4538483-x64_3e861ae5fe3f6b3c9d185decbd96a436ca0c5035.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2020/05/windows6.1-kb4538483-x86_f77ee698928fb42232b70b01f53a4c5f68553323.msu"

        ' This is the update that takes the final companion, at index n + 70, with its helper at n
        ' + 71.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4539601
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2020/01/windows6.1-kb4539601-x64_fb3f59fb0b1d3a4abf4a35230aa88a06996c4a4a.msu"
        ' The x64 address uses "c" and the x86 address uses "d" in this entry.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2020/01/windows6.1-kb4539601-x86_89f30861c9a5d65b68ed1e029a68cf59be39fc13.msu"

        AnzDirectLinks += 1
        ' Takes 4539601 from the preceding block. This is the last "PCI" companion in the method;
        ' the entries after it are plain updates only.
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' Same previous-slot copy as the other companions. Moving the 4539602 block above this one
        ' would tie the helper to 4539602 instead.
        Direct_Link(AnzDirectLinks).Nr = Direct_Link(AnzDirectLinks - 1).Nr
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_d243a607b50db10ed50f03cff570498018c61a59.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2019/05/pciclearstalecache_7f0c5cff499688bc34fdf52d5a6af3d97881d801.exe"

        ' All twelve remaining entries, 4539602 through 4592510, are plain updates with ver "" and
        ' no companion. They fill n + 72 to n + 83.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4539602
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2020/01/windows6.1-kb4539602-x64_977d8a5421d03ba7ddd992ddf79175dddcfb90d4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2020/01/windows6.1-kb4539602-x86_88331dcdecd5f05d23921d1dc26cf5715099a927.msu"

        ' From 4539602 to the end of the method, each Nr is larger than the one before it. The
        ' earlier part of the list does not keep that order.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4550735
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/03/windows6.1-kb4550735-x64_18117664b4a0482c3d34a2f05f70c6819296240f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/03/windows6.1-kb4550735-x86_5811def508a4d12403ecd1cb4bbb5c9922c792ea.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4550738
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2020/04/windows6.1-kb4550738-x64_5d74d1035b6700c74ffa3b9a789d5d36e2bec497.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2020/04/windows6.1-kb4550738-x86_5afa448172c7380ebfc17ad5b85723fdd5954986.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4555449
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/04/windows6.1-kb4555449-x64_92202202c3dee2f713f67adf6622851b998c6780.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/04/windows6.1-kb4555449-x86_36683b4af68408ed268246ee3e89772665572471.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4562030
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/05/windows6.1-kb4562030-x64_bdaf160cd4ae7ff65ce1cfb01fcd645bfb2d75bd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/05/windows6.1-kb4562030-x86_fca683b6a6538a3ae5d14068d30c01ee96c6124a.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4565354
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/07/windows6.1-kb4565354-x64_a2441fced46324071e6211bb08f749ef430c0ed2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/07/windows6.1-kb4565354-x86_fac420b9390d515341e4899a3944d42ad2000fec.msu"

        ' The hash part of these two file names is written in upper case, unlike the rest of the
        ' list. The addresses are kept character for character as given.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4567409
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2020/06/windows6.1-kb4567409-x64_CCCD4E44B9AC10BD928AD68F74B15D9561A41428.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2020/06/windows6.1-kb4567409-x86_26FD610B423ACC7D9A5FC170897BA3E54026456D.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4570673
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/07/windows6.1-kb4570673-x64_046157fddc9a0c1c80f27a59cec94a3be9c9aa31.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2020/07/windows6.1-kb4570673-x86_75fa20dcb4754873dd997bfe22249c73ad1acb16.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4575903
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2020/07/windows6.1-kb4575903-x64_b4d5cf045a03034201ff108c2802fa6ac79459a1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2020/07/windows6.1-kb4575903-x86_5905c774f806205b5d25b04523bb716e1966306d.msu"

        ' Both addresses of this entry use "d" and the "updt" segment.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4578847
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2020/08/windows6.1-kb4578847-x64_f77848cd054872e0c8e46510e88714196bcae045.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2020/08/windows6.1-kb4578847-x86_b08b605dbaa5f43ce4107b03fcfd811e717d3c05.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4580970
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2020/10/windows6.1-kb4580970-x64_2616e0b0014f1b7db14ce7a8b0603dfdd0a9bf50.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2020/10/windows6.1-kb4580970-x86_d06dd259a796c864929f573a451ebd011132879a.msu"

        ' Last entry of this method. After it, AnzDirectLinks has grown by exactly 83 since entry.
        ' Every Nr written here lies between 4501226 and 4592510.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4592510
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2020/11/windows6.1-kb4592510-x64_2798f0d248e08c292076980d2b954e6e1f2c8f99.msu"
        ' After this assignment the method returns with AnzDirectLinks at n + 83. Anything that
        ' appends further entries continues from index n + 84, as long as Direct_Link has room for
        ' it.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2020/11/windows6.1-kb4592510-x86_6d69f2bf51cacf9638c9fc9b24502b4380b4f677.msu"

    End Sub

End Module
