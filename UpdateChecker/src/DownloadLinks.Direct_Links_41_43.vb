' Appends Windows Update download entries to the shared Direct_Link table, which is defined
' elsewhere in the DownloadLinks module, with AnzDirectLinks as the running count and last-used
' index. Each entry pairs an update number (Nr) and a variant tag (ver) with one x64 URL and one
' x86 URL. Each of the three Get_Direct_Links_4x subs appends a fixed batch; none of them resets
' the counter. Calling all three adds 8, 6 and 20 entries, which is 34 in total. The order of the
' calls therefore sets each entry's index, and calling a sub twice stores its batch twice.
Partial Module DownloadLinks

    ''' <summary>
    ''' Appends eight entries at AnzDirectLinks+1 through AnzDirectLinks+8 and leaves the counter on
    ''' the last one. If the counter is n on entry, it is n+8 on return. The entries follow
    ''' insertion order, not numeric order: 4130978 is stored before 4103712.
    ''' </summary>
    Public Sub Get_Direct_Links_41()
        ' The counter is raised before the write, so each entry lands one slot past the previous
        ' last entry. The slot the counter held on entry is never written here. Direct_Link must
        ' already have an upper bound of at least the final counter value, because this code never
        ' resizes it, and an index past the bound throws at run time.
        AnzDirectLinks += 1 '4100480
        ' An empty ver marks the plain package for this number; a non-empty ver such as "PCI" or
        ' "IE11" marks a separate variant entry.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4100480
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/03/windows6.1-kb4100480-x64_8ee0dd707a58fb4fd089c4ac9e8c66403fce4421.msu"
        ' This entry stores only an x64 URL; its x86 field is the empty string, not a link.
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1 '4130978
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4130978
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2018/05/windows6.1-kb4130978-x64_faad536c1e211aad100ec55c071eb5c8555e3d2b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2018/05/windows6.1-kb4130978-x86_73bf502257f81f975693923256fa6a4399573f6d.msu"

        AnzDirectLinks += 1 '4103712
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4103712
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/04/windows6.1-kb4103712-x64_44bc3455369066d70f52da47c30ca765f511cf68.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/04/windows6.1-kb4103712-x86_9e9ca80634e4f94e95cc3a02eaea374b328f0f9d.msu"

        ' 4103713 appears twice in a row, once with ver "" for the .msu package and once with ver
        ' "PCI" for a separate .exe. Searching by Nr alone finds two entries, so ver is what tells
        ' them apart.
        AnzDirectLinks += 1 '4103713
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4103713
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/05/windows6.1-kb4103713-x64_523622958b7f8d512bb445117cb7d43ceef47e35.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/05/windows6.1-kb4103713-x86_02b51509c9fe1fbb702bcb7ebb791b0f79d05989.msu"

        ' The trailing comment repeats the number but does not mark the variant. The ver
        ' assignment on the next line is the only thing that distinguishes this entry from the
        ' previous one.
        AnzDirectLinks += 1 '4103713
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = 4103713
        ' The PCI variant entries hold .exe URLs, whereas the plain and IE11 entries in this file
        ' hold .msu URLs.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/05/pciclearstalecache_8c3b4859d2dfb97b4f49c3bc512959775091d56c.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/05/pciclearstalecache_d8aecead851e617a92c556241bdf624ae8bfbfa4.exe"

        AnzDirectLinks += 1 '4103718
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4103718
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/05/windows6.1-kb4103718-x64_c051268978faef39e21863a95ea2452ecbc0936d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/05/windows6.1-kb4103718-x86_1e4b61004905b531e1541f829799c2ca88c15a01.msu"

        ' Same pairing as 4103713: a plain .msu entry followed by a "PCI" .exe entry under the
        ' same Nr.
        AnzDirectLinks += 1 '4103718
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = 4103718
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/05/pciclearstalecache_264c3460a3ee95d831aa512b80bc8cc6aaa2d218.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/05/pciclearstalecache_30ad965244b47cf70e513cc3fe228a5936629ab2.exe"

        ' The IE11 entries carry their own update number and have no plain twin with ver "".
        AnzDirectLinks += 1 '4103768
        ' Here the "IE11" tag matches the "ie11-" prefix in both URLs below, so the tag and the
        ' file names agree.
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4103768
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/05/ie11-windows6.1-kb4103768-x64_6fdefd19b436dc21dc2fee3264d80fb078ea9f17.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/05/ie11-windows6.1-kb4103768-x86_01e53038bb110a8239b06799aa162881f39382aa.msu"

    End Sub

    ''' <summary>
    ''' Appends six entries and continues from wherever the counter was left. After
    ''' Get_Direct_Links_41 on a counter that started at n, these entries fill n+9 through n+14.
    ''' </summary>
    Public Sub Get_Direct_Links_42()

        ' This batch opens with an IE11-only number, so its first slot holds a variant entry
        ' rather than a plain one.
        AnzDirectLinks += 1 '4230450
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4230450
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/06/ie11-windows6.1-kb4230450-x64_15e3db473d1629895526a03c721649289e0b5799.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/06/ie11-windows6.1-kb4230450-x86_1de8c38bd18224df85b002e3cb808cd9caa11ba2.msu"

        ' 4284826 and 4284842 each take two consecutive slots, plain then "PCI", which gives four
        ' slots for two numbers.
        AnzDirectLinks += 1 '4284826
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4284826
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/06/windows6.1-kb4284826-x64_9e172f5bb50206dd65d4f60ac07a82baa1aef525.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/06/windows6.1-kb4284826-x86_13753454d08f50cd10338432bbda241cb00a71bb.msu"

        ' If the ver line below is dropped, this entry has the same Nr as the previous one and no
        ' tag to tell them apart.
        AnzDirectLinks += 1 '4284826
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = 4284826
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/06/pciclearstalecache_fdc5fc21af7572c604f50e0e7f9f7a6c465835b4.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/06/pciclearstalecache_90cd2181e00281bb1e53c4d5d6f1d8788e7c05ce.exe"

        AnzDirectLinks += 1 '4284842
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4284842
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/06/windows6.1-kb4284842-x64_2db7db628dc3bb0300938bb978eb8b6db50a896b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/06/windows6.1-kb4284842-x86_3a467b4e0fcb80687b40ed19a6e927af8e512492.msu"

        AnzDirectLinks += 1 '4284842
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = 4284842
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/06/pciclearstalecache_321c930e14a008a1cdb7c0c65245cc266b6a5a70.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/06/pciclearstalecache_dceba2e991d8a4f2e739ffb6cc185abdea6bd249.exe"

        ' This last entry of the batch is plain only, so the counter returns pointing at a ver ""
        ' entry.
        AnzDirectLinks += 1 '4284867
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4284867
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/06/windows6.1-kb4284867-x64_c2ecdf5620a36f257537e2e10c797f3ab572a7fe.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/06/windows6.1-kb4284867-x86_e841ad96c7b70dd96aae7720ed10fe56b70fd884.msu"

    End Sub

    ''' <summary>
    ''' Appends twenty entries, the largest batch here. Following the other two subs from n, it
    ''' fills n+15 through n+34. The array bound must cover the cumulative total, not just this
    ''' batch.
    ''' </summary>
    Public Sub Get_Direct_Links_43()

        ' The first two numbers in this batch are plain only, with no PCI companion.
        AnzDirectLinks += 1 '4338423
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4338423
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/07/windows6.1-kb4338423-x64_58b34908c283746456dd4b2b8c8b4d8e6b98fcf8.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/07/windows6.1-kb4338423-x86_c9d5a67adfdccd5ca6ccd9ec55104c0b7130652d.msu"

        AnzDirectLinks += 1 '4338612
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4338612
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/07/windows6.1-kb4338612-x64_84fb0e66e8decff609beeed94fa73887b88155c6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/07/windows6.1-kb4338612-x86_aead988ab6c5b9d354383af5a859587520605615.msu"

        ' 4338818 and 4338821 each follow the pattern of a plain .msu entry immediately followed
        ' by a "PCI" .exe entry under the same Nr.
        AnzDirectLinks += 1 '4338818
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4338818
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/07/windows6.1-kb4338818-x64_87dc4cd46105dca91ce457affa99d007e07104c6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/07/windows6.1-kb4338818-x86_259a449211c1ff2f3a2d7193ea0930bd3ca334a9.msu"

        AnzDirectLinks += 1 '4338818
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = 4338818
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/07/pciclearstalecache_7b1e71fc5a81cd30e0a46338caa6fb1d2880f2c2.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/07/pciclearstalecache_7e5c56007b7cac1057d85df3261a8a31b8d48ea9.exe"

        AnzDirectLinks += 1 '4338821
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4338821
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/07/windows6.1-kb4338821-x64_e39559571bb50e6e6a819da616a912ebf4862039.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/07/windows6.1-kb4338821-x86_dbb4a373fd04129aa50dfd4bb8ad3ea1b535151f.msu"

        AnzDirectLinks += 1 '4338821
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = 4338821
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/07/pciclearstalecache_19c1757ff608688d68a58ff585009a87591a5683.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/07/pciclearstalecache_925e9bddd67ab6875790f86b94d84bd856e325e2.exe"

        ' 4338823 is plain only, so the next slot moves straight on to an IE11 number.
        AnzDirectLinks += 1 '4338823
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4338823
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/07/windows6.1-kb4338823-x64_a141926d69d13f84e280086cb70b9b37dd590219.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/07/windows6.1-kb4338823-x86_4b18056251ec97112381473c933b7964c778d4ed.msu"

        ' The second IE11 entry in this batch is 4343205, further down; each one has its own
        ' distinct number.
        AnzDirectLinks += 1 '4339093
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4339093
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/07/ie11-windows6.1-kb4339093-x64_258052d2dd8589e140f447f132ef399f92fd8ae8.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/07/ie11-windows6.1-kb4339093-x86_ad60cfa5df0565bf0a4929c63014f742a85e1b6e.msu"

        ' 4339284 stores the uprl path segment in both of its URLs, as 4130978 does in the first
        ' sub. The other plain entries use secu or updt, so the path is not the same across
        ' entries with ver "".
        AnzDirectLinks += 1 '4339284
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4339284
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/uprl/2018/07/windows6.1-kb4339284-x64_a109740be936fd587e90f3236d6ca1ec4b2f69dc.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/uprl/2018/07/windows6.1-kb4339284-x86_324a3b35f043f91c8d3cc6e83c97547d571478ff.msu"

        ' 4342309 is plain only.
        AnzDirectLinks += 1 '4342309
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4342309
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/08/windows6.1-kb4342309-x64_2a17c5717b3e2a7112e58286a8db104ac2620ae5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/08/windows6.1-kb4342309-x86_1495fd0e88aa24f8917d623db82923fccd538d4b.msu"

        AnzDirectLinks += 1 '4343205
        Direct_Link(AnzDirectLinks).ver = "IE11"
        Direct_Link(AnzDirectLinks).Nr = 4343205
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/08/ie11-windows6.1-kb4343205-x64_c42cda12a762231114883ccd7322a29fb2146036.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/08/ie11-windows6.1-kb4343205-x86_35f20d3a0a053949a1e514d27018cc3d39055455.msu"

        ' 4343894 and 4343900 each add a PCI companion, while 4343899 between them does not. The
        ' slot count therefore cannot be derived from the number of distinct Nr values: ten
        ' numbers from 4342309 to 4346744 occupy twelve slots.
        AnzDirectLinks += 1 '4343894
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4343894
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/08/windows6.1-kb4343894-x64_f36412cb9a30167b11e05203bce0d38cb31397e9.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/08/windows6.1-kb4343894-x86_8b1d03003b8da50ad006cb6adb564c9d47a53dac.msu"

        AnzDirectLinks += 1 '4343894
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = 4343894
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/08/pciclearstalecache_9123502e339b639b692e3de1bf9a82ae0781af9d.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/updt/2018/08/pciclearstalecache_e8e2e4a7fb183690057ffbd4bd38076151805cbf.exe"

        AnzDirectLinks += 1 '4343899
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4343899
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/08/windows6.1-kb4343899-x64_09b367dfef2423a314f52325ce82d8675b2c5611.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/08/windows6.1-kb4343899-x86_0d9ef0cfeca3da376193a05088c6d172774378dc.msu"

        ' The two URLs of each entry may sit on different c or d host paths; every field is stored
        ' exactly as written.
        AnzDirectLinks += 1 '4343900
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4343900
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/08/windows6.1-kb4343900-x64_8acbe17ab3a57e50df6c84a4940f2933fa790468.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/08/windows6.1-kb4343900-x86_282b69cd79c8daf7f521d4ad391a0417083a472d.msu"

        AnzDirectLinks += 1 '4343900
        Direct_Link(AnzDirectLinks).ver = "PCI"
        Direct_Link(AnzDirectLinks).Nr = 4343900
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/08/pciclearstalecache_1d566f78af356cc09c83cf173dc734c66659e0d2.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/08/pciclearstalecache_5d22303eb5f9d32d5d450051dcd7b7c6a55fdc2e.exe"

        ' The four entries from here to the end of the batch are plain only, with ver "".
        AnzDirectLinks += 1 '4344152
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4344152
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/08/windows6.1-kb4344152-x64_a4b728eaf3b80404339f0318e257e435758cb5fb.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2018/08/windows6.1-kb4344152-x86_a519003f0be0689bce0bad796795c9794309e71f.msu"

        AnzDirectLinks += 1 '4344177
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4344177
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/08/windows6.1-kb4344177-x64_ac4e288d33fead366bcbad5135d1aa6bc4d787f2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2018/08/windows6.1-kb4344177-x86_46d7719cb93d9de74f2399a864f66a3361079676.msu"

        ' The last two numbers store URLs under an earlier month folder than the entries above
        ' them. Nr still rises from slot to slot here.
        AnzDirectLinks += 1 '4345459
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4345459
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/07/windows6.1-kb4345459-x64_b25787ba69cb98de9f4c82588c306c48d0d2ae9b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/07/windows6.1-kb4345459-x86_022e33c702492e68ceec50725fea6fe6bdeba88e.msu"

        ' This is the final entry the sub writes, so the counter ends on its slot. Any later sub
        ' that appends continues from the next index.
        AnzDirectLinks += 1 '4346744
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 4346744
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/07/windows6.1-kb4346744-x64_cb5ff0260fa58fae5d042c773b50c1c18bd49769.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/updt/2018/07/windows6.1-kb4346744-x86_18aee9410994ab6671257df6f7c14c35ec5f6ebd.msu"

    End Sub

End Module
