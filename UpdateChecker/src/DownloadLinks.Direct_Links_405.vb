' Builds a table of direct download records for update packages by appending entries to the shared
' array Direct_Link and raising the shared counter AnzDirectLinks. Get_Direct_Links_405 first
' raises the counter and then writes the fields of the new slot, so the counter and the array
' together act as a growing list. Each record links a number Nr to two full download URLs, one per
' architecture in x64 and x86, and can add a tag in ver, a VersionText and a cab flag. Appending
' starts from whatever count is present when the method runs, so the array must already have room
' beyond that count.
Partial Module DownloadLinks

    ''' <summary>
    ''' Appends 37 records in the fixed order of the blocks below and returns nothing; its only
    ''' effect is on AnzDirectLinks and Direct_Link. For example, if the counter is 10 on entry, the
    ''' records fill indices 11 through 47 and the counter is 47 on exit. Calling it twice without
    ''' resetting the counter appends the same 37 records again after the first set. If Direct_Link
    ''' has fewer slots than the final count needs, the array access throws and the remaining
    ''' records are not added.
    ''' </summary>
    Public Sub Get_Direct_Links_405()
        ' The counter is raised before any field is written, so each record goes into the slot one
        ' past the previous count. After every block the counter equals the index of the last
        ' filled slot. Reordering these two steps would overwrite the previous record.
        AnzDirectLinks += 1
        ' An empty ver marks a plain package. In this method the only other tags are "IE11" and
        ' "PCI". Every block sets ver, Nr, x64 and x86, so these four fields never keep values
        ' left from an earlier occupant of the slot.
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr matches the digits after "kb" in both URL file names of the same record, for example
        ' 4051034 here and kb4051034 in both links below. Keep the three in step when adding or
        ' changing a record.
        Direct_Link(AnzDirectLinks).Nr = 4051034
        ' x64 and x86 each hold a complete address rather than a path fragment. The file names
        ' differ in the architecture part and in the hex suffix after the underscore, so one link
        ' cannot be derived from the other by swapping text.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/11/windows6.1-kb4051034-x64_cb2abdb4cfd8d92af67411a0ac37044e91815b31.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/11/windows6.1-kb4051034-x86_cae09f5ff09d28e9dcb3f5d8c18e5572098782ff.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4051956
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2017/11/windows6.1-kb4051956-x64_de576a3046f109779890cd8532e4b23564f01fc5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2017/11/windows6.1-kb4051956-x86_1e66edf412f8a7944f713d157880a14027d80aa4.msu"

        AnzDirectLinks += 1
        ' Records tagged "IE11" point to files whose names begin with ie11- instead of
        ' windows6.1-. Nr alone does not show this difference, so the tag is what tells these
        ' records apart from plain ones.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4052978
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/11/ie11-windows6.1-kb4052978-x64_efa1e0c54bcebd5117891d8e82104cee742444c2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/11/ie11-windows6.1-kb4052978-x86_92c867719463186f23e992ebf1ad6442df3dd949.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4054176
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/01/windows6.1-kb4054176-x64_c7c6c0cfde80925e0278bdaef17663d7cdae3269.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/01/windows6.1-kb4054176-x86_10383b165d3126026b6e642bc45c5fb2e74bf58b.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4054518 ' NDP46  
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/11/windows6.1-kb4054518-x64_290d02e1edc77bd5e809f867fc683d2ff4bf6df8.msu"
        ' The x86 host path differs from the x64 one in more than the architecture name. Each
        ' field is stored as an independent string, and neither is built from the other.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2017/11/windows6.1-kb4054518-x86_7168208835abedd39d676a029493b37e4ec51bcb.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4054521 ' NDP452
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/11/windows6.1-kb4054521-x64_8db86e8518b1254d044f9633a205ec1077a29cd9.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2017/11/windows6.1-kb4054521-x86_439c796ff835a118567d39b8c19cdcce20ef7a14.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4054998
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/01/windows6.1-kb4054998-x64_fdb3bfc09e13ab94900d7feb7e04480c09a32ada.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/01/windows6.1-kb4054998-x86_bd0a8bd925c61c4f388a256e04d0286b1e076e25.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4055038
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/11/windows6.1-kb4055038-x64_8b56f3ba047610fcd78e10d5b1513753233e97bf.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2017/11/windows6.1-kb4055038-x86_997104549cb30a8bd6a8fd51d41b986b0ba53cdb.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4056568 ' Jan 2018 upd Internet Explorer 11 for Windows 7 and Windows Server 2008
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/01/ie11-windows6.1-kb4056568-x64_f4b6afadf114dc3bd5498a64256e4cdc5e7e7576.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/01/ie11-windows6.1-kb4056568-x86_5525b2c7dff9f4eddb0913bad2dfe7c6114a71eb.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4056894
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/01/windows6.1-kb4056894-x64_4ddb21dbf40b3a7c41e17b4bf04242d8b48a5ac3.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/01/windows6.1-kb4056894-x86_c4ea3ab351b1edb45c0977e0e2e4607b17eeaba7.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4056897
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/01/windows6.1-kb4056897-x64_2af35062f69ce80c4cd6eef030eda31ca5c109ed.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/01/windows6.1-kb4056897-x86_bb612f57e082c407b8cdad3f4900275833449e71.msu"

        AnzDirectLinks += 1 ' 24.1. fehlende Updates  
        Direct_Link(AnzDirectLinks).ver = ""
        ' Numbers rise from block to block up to this point, and the position of a record in the
        ' array follows the order of the blocks, not the value of Nr.
        Direct_Link(AnzDirectLinks).Nr = 4057400
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/01/windows6.1-kb4057400-x64_56c23d8d8ebda0a9345166a786aef250d95e1733.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/01/windows6.1-kb4057400-x86_c827e8fc1a2c058423063980e3bc365273707ce9.msu"

        AnzDirectLinks += 1 ' 13.2. siehe FAQ  
        Direct_Link(AnzDirectLinks).ver = ""
        ' VersionText is set only in the two records for 4072650 in this method. Both records
        ' share the same Nr and the same empty ver, so VersionText is the only field written here
        ' that tells them apart, for example "6.3.9600.18907" here and "6.3.9600.19456" in the
        ' next record.
        Direct_Link(AnzDirectLinks).VersionText = "6.3.9600.18907"
        Direct_Link(AnzDirectLinks).Nr = 4072650
        ' scheint keine neuere Version zu geben 
        ' download Link  https://support.microsoft.com/de-de/help/3133358
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/02/windows6.x-hypervintegrationservices-x64_e9b0a84722a390ccfd08e77c3e0d4e8cdfa9e30d.cab"
        ' This field holds literal text instead of a URL: it has no scheme, host or file name.
        ' Code that reads x86 as an address for this record gets a value that does not start with
        ' http.
        Direct_Link(AnzDirectLinks).x86 = "no download link"
        ' cab is set to True only in the two 4072650 records, and both of their links end in .cab.
        ' Every other record in this method leaves cab unwritten, and their links end in .msu or
        ' .exe.
        Direct_Link(AnzDirectLinks).cab = True

        AnzDirectLinks += 1 ' 09/2019
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.3.9600.19456"
        ' This is the second record for 4072650. Unlike the previous record, it has a real x86
        ' URL. Any lookup by Nr alone finds two matches in this method's range, and which one it
        ' returns depends on how it walks the array.
        Direct_Link(AnzDirectLinks).Nr = 4072650
        ' neue Version 
        ' download Link https://www.heise.de/download/product/hyper-v-integration-services-31708     
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/09/windows6.x-hypervintegrationservices-x64_0fe69ca056658f2a860a3041686f7a892128354c.cab"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2019/09/windows6.x-hypervintegrationservices-x86_c932a3e047af5cc92e5bd5a29c3d82c04758a964.cab"
        ' The flag is set again because each record is a separate slot, and nothing carries over
        ' from the previous 4072650 record.
        Direct_Link(AnzDirectLinks).cab = True

        AnzDirectLinks += 1 ' von wsusoffline 
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4074587
        ' NULL 00000000 5CC71B11646B3A9EB39C05882AEF3F54AC6967D2
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/02/windows6.1-kb4074587-x64_cdc1b385546eca73c15e870e3b5f9e55e2d0ba3a.msu"
        ' Both links use the .msu extension, like every record that has neither the "PCI" tag nor
        ' the cab flag.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/02/windows6.1-kb4074587-x86_4acde011f9386e8555109c8a06d406bbcee20a99.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4074598
        ' NULL 00000000 53478AAB1C36D0EFDCEF45A4AFBA2E3B000F97D7
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/02/windows6.1-kb4074598-x64_87a0c86bfb4c01d9c32d2cd3717b73c1b83cb798.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/02/windows6.1-kb4074598-x86_0d2b75cacdc29b6fc557c426a62922fe277a2063.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4074736
        ' NULL 00000000 BD692B4CBB33CBD09F2A832023454F49E19AD0D4
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/02/ie11-windows6.1-kb4074736-x64_0e12458b30dc68c269fdef445fdd68f7882cb96d.msu"
        ' The "IE11" tag appears here alongside links whose file names begin with ie11-. The same
        ' pattern holds for each tagged "IE11" record in this method.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/02/ie11-windows6.1-kb4074736-x86_d7c48e9ad02049a2f589e652838dd0db7f8d15ef.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4074837
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2018/01/windows6.1-kb4074837-x64_4d08e9bd5133ac0f90af90a5783ab4bda70fbda2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2018/01/windows6.1-kb4074837-x86_b34ef05b99f7a052761a4e97ba2f269a12c728d0.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4075211
        ' NULL 00000000 B0547BBB61BD47C17C05E18542ED11372A5D60F2
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/02/windows6.1-kb4075211-x64_9646e0d8f06be65f567e554cf7e985b35d5ae269.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/02/windows6.1-kb4075211-x86_878dc078da3d1d31690b52c41c301d6cfde13f22.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4088875
        ' NULL 00000000 C7DC998C20BB41987B3A21326240F918E87B5667
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/03/windows6.1-kb4088875-x64_8a9779c594fec5a8ec70e49de467de3c67cf5829.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/03/windows6.1-kb4088875-x86_f6c03baa1871d2a5d308f68b752b8668418c8cde.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4088878
        ' NULL 00000000 7341087DC98E9008A52BC487BC6C93A5D1F91AAD
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/03/windows6.1-kb4088878-x64_59e25abf3a0c18f9fab5128bad26d3311bedd2d6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/03/windows6.1-kb4088878-x86_7512ab54d6a6df9d7e3d511d84a387aaeaeef111.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4088881
        ' NULL 00000000 89D8BA2A53444E6F50B4B8E92489284A9D1F85EE
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/03/windows6.1-kb4088881-x64_2976efcb3f915221d24535de3d84dd0af31019da.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/03/windows6.1-kb4088881-x86_5ef38fbcf2ca4651d01a4fd6a828d74b35cc612e.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4089187
        ' NULL 00000000 13007D88210A01057251F8F1BCE9222D60499263
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/03/ie11-windows6.1-kb4089187-x64_279338f11653de18c84e494f43d2d719e97e8842.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/03/ie11-windows6.1-kb4089187-x86_8e90accd79a9f52870667271c5c8f60a16629a25.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4091290
        ' NULL 00000000 EDABE274AC0CEB160CC44A8C495A3FF0129152D0
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/03/windows6.1-kb4091290-x64_ad76507f49015fc85b1dfb3c062175135bd7b413.msu"
        ' Only the x86 path sits under a different folder than the x64 path. Because each link is
        ' stored whole, this causes no trouble, but a change to one architecture's link must be
        ' checked against the other by hand.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/02/windows6.1-kb4091290-x86_5a92bb5c1528f11fe451d5fe2622ff534cb37e3e.msu"

        AnzDirectLinks += 1 ' IE11
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4092946
        ' NULL 00000000 A2DBD51D9C278AFE2A759F04B08200C0887A0B84
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/04/ie11-windows6.1-kb4092946-x64_e5a5b62500a3f24c335fc2d051e2edf479a952d0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/04/ie11-windows6.1-kb4092946-x86_6e1424e3e554884866f0a47055437ff73b4e1400.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4093108
        ' NULL 00000000 BC8E7AD07766D0EDED17BFAF24DE5A4445F3932B
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/04/windows6.1-kb4093108-x64_fe804365f849cc61b133fda1efae299c534b830f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/04/windows6.1-kb4093108-x86_f0e2e9c3d7cb132c358aa790b891eed37253fa36.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4093118
        ' NULL 00000000 6FF7E10EEA4289EFDFCC5AB630DF90B1BD667EA8
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/04/windows6.1-kb4093118-x64_5ea1778b896fcc764e0db8da7d094f62dc98d82f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/04/windows6.1-kb4093118-x86_2bbb81cd98fb80623b7afa3dcb2da73f28322ea3.msu"

        AnzDirectLinks += 1 ' KB4093118   pci 
        ' Records tagged "PCI" repeat the Nr of the plain record just before them and point to
        ' pciclearstalecache .exe files instead of .msu packages. In this method the pair of Nr
        ' and ver identifies each record, except for the 4072650 pair, which VersionText
        ' separates.
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = 4093118
        ' 00000000 6FF7E10EEA4289EFDFCC5AB630DF90B1BD667EA8
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/04/pciclearstalecache_275ee12e503f3d6b89d3f725fa950c8973f20d2d.exe"
        ' As in the .msu records, the two .exe names differ only in the hex suffix. The file name
        ' alone does not show which architecture a link serves; only the field it is stored in
        ' does.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/04/pciclearstalecache_f0e916619e5084d65a0df11a88f52a583e984988.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4096040
        ' NULL 00000000 F73C95A10A7DAE313CBA2CA4436ACD12EBBDDBA8
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/03/ie11-windows6.1-kb4096040-x64_cc3557dc1fb1f344febdef72971257cd0a7fe047.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/03/ie11-windows6.1-kb4096040-x86_5fb62009f3f7c20ae27216678fa9617100c54e45.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4099467
        ' NULL 00000000 9435288CC5A337360D2F3ADBA98517C4B3CEC211
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/03/windows6.1-kb4099467-x64_50cc1986b24d15e127748b11cf49b6afaecbac7e.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/03/windows6.1-kb4099467-x86_f0923642c9ee5390715f49a76280be9f8cf87eee.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4099950
        ' NULL 000000002C3E5DF48F00CFFBB7CA1E5F439F88FD5130A9D3
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/03/windows6.1-kb4099950-x64_245d5aaf7d50587297825f9176be166c47ad10f7.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/03/windows6.1-kb4099950-x86_c0646f3cc3b5e380f7992f0fcd36f7dc8956b0e6.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' This is the second "PCI" record and the plain 4099950 record is its partner. Removing
        ' either record of such a pair leaves the other in place, because nothing links them
        ' except the shared Nr.
        Direct_Link(AnzDirectLinks).Nr = 4099950
        ' 00000000 19DC30E60FF23174014C9F2C65EF3C3B1BA95617
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/04/pciclearstalecache_1c944f48bfb21d88a2054683abcd02327ecf6b37.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/04/pciclearstalecache_4bb41c6821b3bbcc13891170b700d1c94676cea5.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 4093113 comes after 4099950, so Nr values in this method are not in ascending order. Any
        ' search over this part of the array has to check every record rather than stop early or
        ' bisect.
        Direct_Link(AnzDirectLinks).Nr = 4093113
        ' NULL 00000000 5BAF4C00F73E315D104D9C83E446683DCF4B943F
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/04/windows6.1-kb4093113-x64_ab0588663c236e5a1d8935fd9d3ca9fac1fa7ac9.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/04/windows6.1-kb4093113-x86_72c9cf4bb3cf668ad1efdfa24c129f455f678aad.msu"

        AnzDirectLinks += 1 ' KB4093113   pci 
        Direct_Link(AnzDirectLinks).ver = "PCI"
        ' This is the third pair of a plain record and a "PCI" record with the same Nr. As with
        ' the other pairs, the plain record comes first and the tagged one directly follows it.
        Direct_Link(AnzDirectLinks).Nr = 4093113
        ' 00000000 5BAF4C00F73E315D104D9C83E446683DCF4B943F
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/04/pciclearstalecache_7b200dd742b42a13a63427d254300b5e640b1f9b.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/04/pciclearstalecache_4e263e119f75978d570882e7490d1c31b62bf6da.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' From here to the end, the records are plain .msu entries with an empty ver and no
        ' VersionText or cab.
        Direct_Link(AnzDirectLinks).Nr = 4093753
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/04/windows6.1-kb4093753-x64_3fe37a2598114ca24d2640a7c7ecb9abcc9913a2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/04/windows6.1-kb4093753-x86_ff1df299307f92f36993923598e36edbeff14479.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4095514
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/05/windows6.1-kb4095514-x64_34fc4390d8839c2390c7dd6fee369086f516cf6d.msu"
        ' The x64 and x86 links again differ in their host path letter. Each link is stored as
        ' given, so copying one record's pattern to another does not guarantee a working address.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/05/windows6.1-kb4095514-x86_13141b5e2efeee420375d6d0c6b3abc8d8221283.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' This is the last record. After this block AnzDirectLinks has risen by exactly 37 since
        ' entry, which is the number of blocks in this method.
        Direct_Link(AnzDirectLinks).Nr = 4095874
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/05/windows6.1-kb4095874-x64_13904512d1614ba1a336061e90f7078becf3be5a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/05/windows6.1-kb4095874-x86_cf88b2315cd73b7801ef09b247e60f1493525b24.msu"

    End Sub


End Module
