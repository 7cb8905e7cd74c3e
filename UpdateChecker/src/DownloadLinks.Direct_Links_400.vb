Partial Module DownloadLinks

    ''' <summary>
    ''' Appends 58 rows to Direct_Link, starting one past the current AnzDirectLinks. For example,
    ''' with AnzDirectLinks at 100 on entry, the rows go to slots 101 to 158 and the counter ends at
    ''' 158. This sub never resizes Direct_Link, so those slots must already exist or the indexing
    ''' fails. Nothing here checks for rows already present, so a second call adds the same 58 rows
    ''' again. Rows run in ascending Nr order, from 4012204 to 4049068, and rows sharing an Nr sit
    ''' next to each other.
    ''' </summary>
    Public Sub Get_Direct_Links_400()

        ' The counter is raised before each row is filled, so it always holds the index of the
        ' last written slot. Writing first and raising afterwards would overwrite the last row
        ' left by an earlier call and leave the final row's slot unfilled.
        AnzDirectLinks += 1 ' 1

        ' The number after each counter line is the row's position within this sub, not its index
        ' in Direct_Link. The index is the count on entry plus that number. ver holds the variant
        ' tag; rows without one get an empty string.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        ' Nr holds only the digits. In the file names below, the same digits follow a kb prefix,
        ' so matching a row to a file name means adding or removing that prefix.
        Direct_Link(AnzDirectLinks).Nr = 4012204
        ' The two addresses of a row are separate strings and do not always share a path prefix
        ' (rows 3 and 5 differ between x64 and x86), so one cannot be built from the other. The
        ' update number inside each file name matches Nr; keep the two in step when editing a row.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/03/ie11-windows6.1-kb4012204-x64_aae120b92b516044b82e6462288521e8974f8e2e.msu"
        ' Apart from the architecture marker, the x86 address differs from the x64 one in the
        ' suffix after the underscore. That suffix is different for every file, so each address
        ' has to be copied whole.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/03/ie11-windows6.1-kb4012204-x86_2b838f796df8df5580ba59d41b54ba6a86d6a84a.msu"

        ' Every block repeats the same five steps in the same order: raise the counter, then write
        ' ver, Nr, x64 and x86 into the slot the counter now names. Leaving out the counter line
        ' for a new row would send its writes into the previous row's slot and replace that row.
        AnzDirectLinks += 1 ' 2

        ' ver is assigned even when it is empty, so a slot that held a tag from earlier loses it.
        ' An untagged row is one whose ver equals the empty string, not one whose ver was skipped.
        Direct_Link(AnzDirectLinks).ver = ""
        ' 4012212 follows 4012204 from the row above. Keeping this rising order keeps the ordering
        ' stated for the sub, so a new row belongs between the two neighbours whose numbers
        ' enclose its own, not at the end of the list.
        Direct_Link(AnzDirectLinks).Nr = 4012212
        ' Both addresses are stored exactly as written. Nothing in this sub parses, checks or
        ' fetches them, so a typing error in one stays in the table unseen.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/02/windows6.1-kb4012212-x64_2decefaa02e2058dcd965702509a992d8c4e92b3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/02/windows6.1-kb4012212-x86_6bb04d3971bb58ae4bac44219e7169812914df3f.msu"

        ' With AnzDirectLinks at 100 on entry, this third increment makes it 103, so row 3 is
        ' written to slot 103.
        AnzDirectLinks += 1 ' 3

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4012215
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/03/windows6.1-kb4012215-x64_a777b8c251dcd8378ecdafa81aefbe7f9009c72b.msu"
        ' x64 and x86 sit in different folders here, as in several later rows; copy both addresses
        ' as they are rather than editing one into the other.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/03/windows6.1-kb4012215-x86_e5918381cef63f171a74418f12143dabe5561a66.msu"

        ' Rows 4, 6 to 10 and most others keep both addresses in the same folders, so a row that
        ' differs is the exception, not the rule.
        AnzDirectLinks += 1 ' 4

        Direct_Link(AnzDirectLinks).ver = ""
        ' 4012218 comes before 4012864 although both begin with 4012. The order follows the full
        ' integer value, not the order in which rows might have been gathered.
        Direct_Link(AnzDirectLinks).Nr = 4012218
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/03/windows6.1-kb4012218-x64_590943c04550a47c1ed02d3a040d325456f03663.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/03/windows6.1-kb4012218-x86_2e280dc514ccd1ce23a15df0417a48183a7506b9.msu"

        ' Row 5 is the second row whose two addresses sit under different single-letter folders.
        ' The split here runs the opposite way from row 3, so there is no fixed letter per
        ' architecture.
        AnzDirectLinks += 1 ' 5

        Direct_Link(AnzDirectLinks).ver = ""
        ' The folder segment after software varies from row to row. This sub treats it only as
        ' part of the stored string and nothing depends on which segment a row uses.
        Direct_Link(AnzDirectLinks).Nr = 4012864
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2017/03/windows6.1-kb4012864-x64_1c4c90506210d3db14b0b698fa8e2c9306fde45d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2017/03/windows6.1-kb4012864-x86_d40e3c9ad3331a854adf8f800487cddc418bf4ac.msu"

        AnzDirectLinks += 1 ' 6

        ' Rows 6 to 10 carry no tag. Each of their Nr values appears only once in the sub, so for
        ' them Nr alone picks out a single row.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4014504
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/04/windows6.1-kb4014504-x64_8ff7cfc3a121bf705c52c19403b5626148eafffd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/04/windows6.1-kb4014504-x86_19943397671b6e639eaa94f91ecc506de823496b.msu"

        ' With an entry count of 100, rows 6 to 10 fill slots 106 to 110. In general, row k of
        ' this sub lands at the entry count plus k.
        AnzDirectLinks += 1 ' 7

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4014565
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/03/windows6.1-kb4014565-x64_5ec5c4f1020e0c7aa56bd6dd59e9b7b6124df809.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/03/windows6.1-kb4014565-x86_a8749d60fb61f5558fbb501d4ca68b978e3742c3.msu"

        AnzDirectLinks += 1 ' 8

        Direct_Link(AnzDirectLinks).ver = ""
        ' The suffix after the underscore differs between x64 and x86, as in every row with
        ' addresses. It cannot be shared or computed from the other address, so it has to be
        ' copied from the x86 file name itself.
        Direct_Link(AnzDirectLinks).Nr = 4014573
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/03/windows6.1-kb4014573-x64_12e4991474e5150382f317efd3fcbd8a13090ce5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/03/windows6.1-kb4014573-x86_79f87c281b6d35face513f821df86a161ebd2eab.msu"

        AnzDirectLinks += 1 ' 9

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4014579
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/04/windows6.1-kb4014579-x64_897dda33ba1eab4ff67d8ff52fff9982ee12694d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/04/windows6.1-kb4014579-x86_0d5bb46a5f5e0c00330e0ee14590ae20565051b9.msu"

        ' Row 10 is the last untagged row before the next IE11 row. Tagged and untagged rows are
        ' interleaved by Nr and are not kept in separate blocks.
        AnzDirectLinks += 1 ' 10

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4014596
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/05/windows6.1-kb4014596-x64_0268b1dede5abd2c1d3c8bd9fb49d799bae68a1e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/05/windows6.1-kb4014596-x86_6cf907ea76be85305e767b0ea42559e48c772f70.msu"

        AnzDirectLinks += 1 ' 11

        ' The second IE11 row. Every IE11 row's file names begin with the ie11- prefix, so the tag
        ' and the file name agree. Keep the two matching when adding a tagged row.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4014661
        ' Row 11 also keeps x64 and x86 in different single-letter folders, so being an IE11 row
        ' says nothing about whether its two addresses share a folder.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/04/ie11-windows6.1-kb4014661-x64_6538ca325f6fd30c72c8fa375cbaf47a9adbab5b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/04/ie11-windows6.1-kb4014661-x86_9e0ff2bd7ddac6f159c84b44da900b34da4ecae4.msu"

        AnzDirectLinks += 1 ' 12

        ' Row 12 is untagged again. It is also one of the rows whose two addresses differ in the
        ' single-letter folder.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4015193
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2017/04/windows6.1-kb4015193-x64_2a3116963a65ca559f0e22409ecbfdbd2693c88f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2017/04/windows6.1-kb4015193-x86_3d906c8605197bcad428de3e23f19f84c2856842.msu"

        AnzDirectLinks += 1 ' 13

        ' Rows 13 to 15 are three untagged rows with distinct Nr values. Each stands on its own
        ' and takes one slot.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4015546
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/03/windows6.1-kb4015546-x64_4ff5653990d74c465d48adfba21aca6453be99aa.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/03/windows6.1-kb4015546-x86_a753365290d940872860776113f226436a18ca9b.msu"

        AnzDirectLinks += 1 ' 14

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4015549
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/04/windows6.1-kb4015549-x64_59cf25073f2e8615b01d9719a0a2e2a0a9a92937.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/04/windows6.1-kb4015549-x86_6d9f286d4e855de6cf9ed2e60ab76247c0c6b422.msu"

        ' Raising the counter here makes row 15 the entry count plus 15, which is slot 115 when
        ' starting from 100.
        AnzDirectLinks += 1 ' 15

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4015552
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/04/windows6.1-kb4015552-x64_6b8d31220d6539ebd6c3c1e057215649e3974748.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/04/windows6.1-kb4015552-x86_23b0027dbe1773e2b7825a4e01b33f536ad9ad29.msu"

        AnzDirectLinks += 1 ' 16

        ' IE11 rows do not all use the same folder segment after software. This one and row 37 use
        ' a different segment from most IE11 rows, so the tag cannot be inferred from the folder.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4016446
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/03/ie11-windows6.1-kb4016446-x64_2e25ccf97f66241fa16cdf08da65f773e849f651.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/03/ie11-windows6.1-kb4016446-x86_ebbcc1e81f44525eaa22fcaf1ab60041477b5634.msu"

        AnzDirectLinks += 1 ' 17

        ' Row 17 is the last single-Nr row before the group of four rows that share one Nr.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4016754
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/03/windows6.1-kb4016754-x64_8cea9ab7adc356b2b0aaa10d5932793559d4f732.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/03/windows6.1-kb4016754-x86_12f893aeaa5b0e2638bde51876492561c49b400a.msu"

        ' From here the next four increments give slots 118 to 121 when the entry count is 100.
        ' All four slots hold 4018271 and differ in ver and in their addresses.
        AnzDirectLinks += 1 ' 18

        ' 4018271 appears four times in a row, told apart only by ver: "IE11", "IE10", "IE9" and
        ' "IE8". Nr alone is therefore not unique in this table; a row is identified by Nr
        ' together with ver.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        ' The IE11 row of the 4018271 group takes the lowest of the four slots. Its addresses use
        ' the same folder form as the other IE11 rows, unlike the three custom rows after it.
        Direct_Link(AnzDirectLinks).Nr = 4018271
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/04/ie11-windows6.1-kb4018271-x64_7c8d8beb9999d65c8db17001c697e82a9a0bb1d1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/04/ie11-windows6.1-kb4018271-x86_3eb0c93394fca87f3de52ae200a57e1770e741d6.msu"

        ' The second of the four 4018271 rows. Without this increment, the IE10 values would
        ' replace the IE11 row just written in the same slot.
        AnzDirectLinks += 1 ' 19

        Direct_Link(AnzDirectLinks).ver = "IE10"
        ' Nr repeats the value of the row above on purpose. Only ver tells the two rows apart, so
        ' changing one row's ver to match another would leave two indistinguishable rows.
        Direct_Link(AnzDirectLinks).Nr = 4018271
        ' The IE10, IE9 and IE8 rows point to -custom packages in a different folder from the IE11
        ' row, so their addresses cannot be derived from the IE11 ones.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/csa/csa/secu/2017/04/ie10-windows6.1-kb4018271-x64-custom_c2f675697533946cc4efda6cff43808a8c8bf9d4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/csa/csa/secu/2017/04/ie10-windows6.1-kb4018271-x86-custom_780b0b5cd02832b5ab657dc24edfe5622d8fdc07.msu"

        AnzDirectLinks += 1 ' 20

        Direct_Link(AnzDirectLinks).ver = "IE9"
        ' The IE9 row's folder differs from the one shared by the IE10 and IE8 rows, so none of
        ' the three custom addresses can be built from another.
        Direct_Link(AnzDirectLinks).Nr = 4018271
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/csa/csa/secu/2017/05/ie9-windows6.1-kb4018271-x64-custom_0bfc37f826165ffe42eb0a2bbc3c8beae4683d1f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/csa/csa/secu/2017/05/ie9-windows6.1-kb4018271-x86-custom_d155136c396543d287317a7fddfe4d479b9c1fea.msu"

        AnzDirectLinks += 1 ' 21

        ' IE8 is the last of the four tags on 4018271. This is the only place in the sub where the
        ' IE10, IE9 and IE8 tags occur, each on a single row.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 4018271
        ' Unlike the other tagged rows, this row's file names carry no browser prefix, so only ver
        ' marks it as the IE8 package.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/csa/csa/secu/2017/04/windows6.1-kb4018271-x64-custom_33a66978d36f16a33b042b2abea45cdddf90c17f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/csa/csa/secu/2017/04/windows6.1-kb4018271-x86-custom_0aaca7d3a92b3030bca78a44281ce86ec7cd5dab.msu"

        AnzDirectLinks += 1 ' 22

        ' Row 22 returns to an empty tag, so the group of 4018271 rows ends here.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4019263
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/05/windows6.1-kb4019263-x64_d64d8b6f91434754fdd2a552d8732c95a6e64f30.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/05/windows6.1-kb4019263-x86_e978e662d844d13ccf726944c39e4b678159bcde.msu"

        AnzDirectLinks += 1 ' 23

        ' 4019263, 4019264 and 4019265 are consecutive integers, yet each gets its own full row.
        ' Nothing in the sub groups or derives rows by numeric closeness.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4019264
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/05/windows6.1-kb4019264-x64_c2d1cef74d6cb2278e3b2234c124b207d0d0540f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/05/windows6.1-kb4019264-x86_aaf785b1697982cfdbe4a39c1aabd727d510c6a7.msu"

        AnzDirectLinks += 1 ' 24

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4019265
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/05/windows6.1-kb4019265-x64_c21fb9314da54cf6bd7972581da3159535f55aec.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/05/windows6.1-kb4019265-x86_b1b6e5f54a4581ea395c7dc38097901541d57082.msu"

        AnzDirectLinks += 1 ' 25

        Direct_Link(AnzDirectLinks).ver = ""
        ' Row 25 is another row whose two addresses share every folder. It differs from rows 24
        ' and 26 only in its values, not in its form.
        Direct_Link(AnzDirectLinks).Nr = 4019990
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/05/windows6.1-kb4019990-x64_35cc310e81ef23439ba0ec1f11d7b71dd34adfe5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/05/windows6.1-kb4019990-x86_1365fb557d5e5917cbf59b507eac066ad89ea3f7.msu"

        AnzDirectLinks += 1 ' 26

        Direct_Link(AnzDirectLinks).ver = ""
        ' 4020322 uses the same folder segment as rows 5, 12 and 33. As elsewhere, that segment is
        ' simply stored as part of the string.
        Direct_Link(AnzDirectLinks).Nr = 4020322
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2017/06/windows6.1-kb4020322-x64_bc685cf331cb08fac30f3210bdfbacc55087b041.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2017/06/windows6.1-kb4020322-x86_87dc0fed0ee67bf970373026b2aa5245d392f7a5.msu"

        AnzDirectLinks += 1 ' 27

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4020513
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/04/windows6.1-kb4020513-x64_e4a8489586a75ed4f6878906417cc73673c8d091.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/04/windows6.1-kb4020513-x86_8b40f8108f94ef9b8fdd839d11936334258398b2.msu"

        AnzDirectLinks += 1 ' 28

        ' Row 28 is an IE11 row just before the only row without addresses. The two rows are
        ' unrelated and only sit next to each other because of their Nr order.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4021558
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/05/ie11-windows6.1-kb4021558-x64_ac613bb21b5ba702d60367b5db8c35ada8e65c50.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/05/ie11-windows6.1-kb4021558-x86_8d07a642e0f193fbd2e40ebe95ff3f3467c21c14.msu"

        AnzDirectLinks += 1 ' 29

        ' This is the only row without download addresses. x64 and x86 are left empty, and the row
        ' is marked server-hosted with cab set instead.
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr is still set on the address-less row, so it keeps its place in the rising order and
        ' can be found by Nr like any other row.
        Direct_Link(AnzDirectLinks).Nr = 4021918
        ' Writing empty strings explicitly keeps this slot from carrying addresses left over from
        ' anything the slot held before the call.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' Only this row writes only_on_BRITENIX_server and cab. Every other row in this sub leaves
        ' both fields as the slot already held them, so a new row that needs either flag has to
        ' set it explicitly.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True
        ' cab is the only flag of this kind written in the sub. Here it is set on the one row
        ' whose x64 and x86 are empty, while all 57 other rows carry two .msu addresses.
        Direct_Link(AnzDirectLinks).cab = True

        AnzDirectLinks += 1 ' 30

        ' Row 30 writes only the four usual fields. The two flags set just above belong to the
        ' previous slot and do not carry over to this one.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4022168
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/06/windows6.1-kb4022168-x64_1d69279af440d9fa7faa87df1eda7c55fc31f260.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/06/windows6.1-kb4022168-x86_18b6b852695c0043f9cba61a968769436a989dab.msu"

        AnzDirectLinks += 1 ' 31

        Direct_Link(AnzDirectLinks).ver = ""
        ' Rows 31 and 32 both keep x64 and x86 in different single-letter folders, in the same
        ' direction as row 3.
        Direct_Link(AnzDirectLinks).Nr = 4022719
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/06/windows6.1-kb4022719-x64_127dc7228b2d9278db81121a92471feda59461bb.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/06/windows6.1-kb4022719-x86_96c8c3169bc84e4ed464fe8ad1df7f2b71571af0.msu"

        AnzDirectLinks += 1 ' 32

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4022722
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/06/windows6.1-kb4022722-x64_ee5b5fae02d1c48dbd94beaff4d3ee4fe3cd2ac2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/06/windows6.1-kb4022722-x86_28f72705aa3aa2a52994bda4600cc6bbc3a2bca6.msu"

        AnzDirectLinks += 1 ' 33

        Direct_Link(AnzDirectLinks).ver = ""
        ' Row 33 is the last row in this stretch whose Nr begins 402. The next row jumps to
        ' 4025252, and the order still only needs each Nr to be at least the one before.
        Direct_Link(AnzDirectLinks).Nr = 4023136
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2017/05/windows6.1-kb4023136-x64_b67c21a7878799a2a1cc4681602d26f3a2d9773b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2017/05/windows6.1-kb4023136-x86_f0ac8e16fb68ccb5b8084a933919a56720f389b3.msu"

        AnzDirectLinks += 1 ' 34

        ' Row 34 is IE11 with its two addresses in one folder, the same form as row 1.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4025252
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/07/ie11-windows6.1-kb4025252-x64_80edf86dd6b82f99214b6de9230c481b70995bd1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/07/ie11-windows6.1-kb4025252-x86_3de9d0d26b6ca09932c07b8889988b936278c999.msu"

        AnzDirectLinks += 1 ' 35

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4025337
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/07/windows6.1-kb4025337-x64_c013b7fcf3486a0f71c4f58fc361bfdb715c4e94.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/07/windows6.1-kb4025337-x86_81a37e4187f7d9137159ba11ed24459dcc482895.msu"

        AnzDirectLinks += 1 ' 36

        ' In row 36 the x64 address has the other single-letter folder, the reverse of rows 31 and
        ' 32. Copy each address exactly as given.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4025341
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/07/windows6.1-kb4025341-x64_e2518cc83b86902d20302f114a7ebe4249efbe9c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/07/windows6.1-kb4025341-x86_13034fc05179eb9a77c9302b42ef40f85e71b29b.msu"

        AnzDirectLinks += 1 ' 37

        ' Row 37 is an IE11 row whose addresses share the segment used by rows 4, 10 and 16. It
        ' confirms that the tag and the folder segment vary independently.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4032782
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/06/ie11-windows6.1-kb4032782-x64_cdbf2e7fc4bd6a38eb6330498546d025d301b09f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/06/ie11-windows6.1-kb4032782-x86_24bf5810314d61a8b23ca48580960f3de9e27574.msu"

        AnzDirectLinks += 1 ' 38

        ' Row 38 splits its addresses between the two single-letter folders and is untagged. The
        ' split and the tag are unrelated.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4033996
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/08/windows6.1-kb4033996-x64_782819e63d0ceb6a49f950ccc6454cf64bebf355.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/08/windows6.1-kb4033996-x86_0080d66be32f59681297a72980b3c95295523690.msu"

        AnzDirectLinks += 1 ' 39

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4034664
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/07/windows6.1-kb4034664-x64_e4daa48a7407d5921d004dd550d62d91bf25839e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/07/windows6.1-kb4034664-x86_e32cc0bdb114c32de004d9195334328cbea29a26.msu"

        AnzDirectLinks += 1 ' 40

        ' Rows 40 and 41 sit between 4034664 and 4034733. Any row inserted in this range must keep
        ' that order.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4034670
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/08/windows6.1-kb4034670-x64_6898778ee1eafee3ef1b8d3899fc3d08ac98d87c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/08/windows6.1-kb4034670-x86_62cb3cb559f20088c759fe171f361c2906eae39a.msu"

        AnzDirectLinks += 1 ' 41

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4034679
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/07/windows6.1-kb4034679-x64_ccabab6aefd6c16454fac39163ae5abc2f4f1303.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/07/windows6.1-kb4034679-x86_85c67d369707044c0659b63e06c9dc3c10768e95.msu"

        AnzDirectLinks += 1 ' 42

        ' Rows 42 and 43 are both IE11 but carry different Nr values. Two adjacent tagged rows
        ' therefore do not mean a shared Nr, unlike the 4018271 group.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4034733
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/07/ie11-windows6.1-kb4034733-x64_f2e92d2ce145e064731ce72cf2d10910d81a50ff.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/07/ie11-windows6.1-kb4034733-x86_dd0f7656e58ed0ebbb573dd1562070ad9bf97f0a.msu"

        AnzDirectLinks += 1 ' 43

        ' Row 43 keeps its x86 address in the other single-letter folder, the only IE11 row
        ' besides row 11 that does so.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4036586
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/08/ie11-windows6.1-kb4036586-x64_0214c0de68aab4a4dc1d350af5bc289561528193.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/08/ie11-windows6.1-kb4036586-x86_a1eb4f1bcbf003890d20287d15c8864a5b574930.msu"

        AnzDirectLinks += 1 ' 44

        ' Row 44 is untagged with split folders. Across the sub, 43 rows carry an empty ver and 15
        ' carry a tag.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4038777
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/08/windows6.1-kb4038777-x64_193d527f3487640fc18f1f596c0434e64cd20c51.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/08/windows6.1-kb4038777-x86_637172427722e29eb8a10fa4fb3e734d63f9eab7.msu"

        AnzDirectLinks += 1 ' 45

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4038779
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/08/windows6.1-kb4038779-x64_101eabd1c808a526c500d2589dc7077417693d79.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/08/windows6.1-kb4038779-x86_2b8dc6efc21dae05e188d986ddfeb21c4a0a27a6.msu"

        AnzDirectLinks += 1 ' 46

        ' Row 46 is the last untagged row before the pair of rows that share 4039884.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4038803
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/09/windows6.1-kb4038803-x64_7d0ddff3c17de558ba4aca90475bb85290fb62ac.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/09/windows6.1-kb4038803-x86_64e2e82a8661826d54155f86a0c22c35b10731bd.msu"

        AnzDirectLinks += 1 ' 47

        ' With the entry count at 100, this row goes to slot 147 and the v2 row after it to slot
        ' 148. The untagged package takes the lower slot.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4039884
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/08/windows6.1-kb4039884-x64_b6fa9c0f29bddbba75339ed14d6a48c9997cc7b4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/08/windows6.1-kb4039884-x86_ffa04ee931f700461077058ab033f8855cffd540.msu"

        AnzDirectLinks += 1 ' 48

        ' Second row for 4039884. ver "2" matches the v2 marker in the file names below, while the
        ' row above, with an empty ver, holds the package without it.
        Direct_Link(AnzDirectLinks).ver = "2"
        ' Nr repeats 4039884. As with the 4018271 group, Nr and ver together pick out the row, and
        ' ver here is "2" rather than a browser tag.
        Direct_Link(AnzDirectLinks).Nr = 4039884
        ' Apart from the inserted v2 marker and their suffixes, these addresses match those of the
        ' row above, in the same folder.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/08/windows6.1-kb4039884-v2-x64_9a38a042759ee7f4b2b3d235822a13414421542c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/08/windows6.1-kb4039884-v2-x86_02559e35643b19ab38e8533e7286be13b2f7b37e.msu"

        AnzDirectLinks += 1 ' 49

        ' Row 49 is IE11 with both addresses in the same single-letter folder.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4040685
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/09/ie11-windows6.1-kb4040685-x64_9f76785cc77e9d18a1c5b7f57ba64193baec2d97.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/09/ie11-windows6.1-kb4040685-x86_086c709a4041399c2f47d6d7c8ac08b3656d0136.msu"

        AnzDirectLinks += 1 ' 50

        ' Rows 50 to 53 are untagged. Of these, rows 51 and 53 split their addresses between the
        ' single-letter folders and rows 50 and 52 do not.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4040966
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/09/windows6.1-kb4040966-x64_e7962089ce768c11b0aafc644abb7df0e985bdea.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/09/windows6.1-kb4040966-x86_b87d0590d06f1eef94f71eabb8f64005ad2f81c6.msu"

        AnzDirectLinks += 1 ' 51

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4040980
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/09/windows6.1-kb4040980-x64_83282fb5210091802984ead0d4175879056d602c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/09/windows6.1-kb4040980-x86_533cbfb7e2754d4a82e558f0c6d4b767881fff1e.msu"

        AnzDirectLinks += 1 ' 52

        Direct_Link(AnzDirectLinks).ver = ""
        ' Row 52's two addresses share their folders even though its neighbours on both sides
        ' split theirs. Each row has to be read on its own.
        Direct_Link(AnzDirectLinks).Nr = 4041678
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/09/windows6.1-kb4041678-x64_f55123caaf35a98d2056dc81a5d4a185f148601a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/09/windows6.1-kb4041678-x86_a8054e75c3579564570a5acec859a31af43be2f4.msu"

        AnzDirectLinks += 1 ' 53

        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4041681
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/09/windows6.1-kb4041681-x64_6d9242a96d4f1bbea20b8d05ee07db2b91654d72.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/09/windows6.1-kb4041681-x86_1aa9b089eecfd9d2c3a69781d4ada892f13196ad.msu"

        AnzDirectLinks += 1 ' 54

        ' Row 54 is the only row whose two addresses differ both in the single-letter folder and
        ' in the month folder. The comment on its x86 address covers the month part.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4041686
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/10/windows6.1-kb4041686-x64_389dd00a1644ba4ee8c42085c2138b45f7cbbdd1.msu"
        ' The two packages of this row come from folders for different months, so the x86 address
        ' is not the x64 one with the architecture swapped.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2017/09/windows6.1-kb4041686-x86_11fa1b7297b48c3b8b4f50d5d89b940678131ec3.msu"

        AnzDirectLinks += 1 ' 55

        ' Row 55 is the last IE11 row and the last tagged row. The final three rows carry an empty
        ' ver.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4047206
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/11/ie11-windows6.1-kb4047206-x64_4f41078c4666e4ca3ccf339f7db1480b52237042.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/11/ie11-windows6.1-kb4047206-x86_b800fc95ccd537492b8484c0e404bc8cac94bfd3.msu"

        AnzDirectLinks += 1 ' 56

        ' Rows 56 and 57 keep both addresses in the same folders, with consecutive slots and
        ' rising Nr values.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4048957
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/11/windows6.1-kb4048957-x64_83688ecf3a901fc494ee67b5c57e35f0a09dc455.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/11/windows6.1-kb4048957-x86_0d77817f21a899d764c97d79f01521f12588ec0e.msu"

        AnzDirectLinks += 1 ' 57

        ' 4048960 is the second-highest Nr in the sub. A row with a higher number would have to
        ' follow the final row below to keep the order.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4048960
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/11/windows6.1-kb4048960-x64_e86abddbeecff64956c21d98e329372edb54a413.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/11/windows6.1-kb4048960-x86_a8a12cd492c959099da690c6a868d0291eee99a2.msu"

        ' Last row. Adding a row needs one more counter line and one more free slot in
        ' Direct_Link, and the count of 58 stated for this sub changes with it.
        AnzDirectLinks += 1 ' 58

        ' With the entry count at 0, the rows fill slots 1 to 58 and slot 0 is never written by
        ' this sub. In general, the slot named by the entry count is left as it was.
        Direct_Link(AnzDirectLinks).ver = ""
        ' 4049068 is the highest Nr in the sub, so this row closes the rising sequence that began
        ' with 4012204.
        Direct_Link(AnzDirectLinks).Nr = 4049068
        ' The final row uses the same folder segment as rows 5 and 12. Both of its addresses share
        ' that segment, like most rows.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2017/11/windows6.1-kb4049068-x64_b3d0305f1d59ce58fcdbcbb5d34d60d901c490b5.msu"
        ' After this write the sub returns with AnzDirectLinks naming this slot. It leaves the
        ' count at the last filled row for whatever is appended next.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2017/11/windows6.1-kb4049068-x86_48f14c48a859322fd3822e31ba6fb59667eaa0db.msu"

    End Sub

End Module
