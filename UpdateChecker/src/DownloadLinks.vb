' Builds up a shared table of download entries, one per update package, by appending records to
' Direct_Link and advancing the shared counter AnzDirectLinks before each record. Each record
' holds a number Nr, a version tag ver, sometimes a VersionText, one address per architecture in
' x64 and x86, and flags such as cab, only_on_BRITENIX_server and allways_use_this_link. Three
' pieces of shared state change what gets written: Foundation_is_Server picks the address pair for
' one entry, readd_ALL decides one flag, and BRITENIX_path is joined into two addresses. Those
' must hold their final values before the call, because they are read once, at the moment each
' record is filled. Several Nr values occur more than once, and those records are told apart only
' by ver or VersionText, so these fields act as the distinguishing key when several records share
' a number.
Partial Module DownloadLinks
    ''' <summary>
    ''' Appends every record in a fixed order, starting at AnzDirectLinks + 1. Nothing here resets
    ''' the counter, so a second call appends a second copy after the first instead of overwriting
    ''' it. Direct_Link must already have room for every slot this call reaches, or the indexed
    ''' writes fail at the first slot past its bound. The order of records is the order they end up
    ''' in the table, so entries with the same Nr sit next to each other.
    ''' </summary>
    Public Sub Get_Direct_Links_09()
        '############################################################
        'Win 7
        'For ALL WIN7 and WIN7 SP1
        'Warning, Some Update Must Be Installed in a Separate Special Way
        '############################################################

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        ' ver is text, not a number. Later records store values such as "IE8", "6001" and "IE9
        ' INSTALL", so any code that reads ver cannot assume it parses as a number or compares
        ' numerically.
        Direct_Link(AnzDirectLinks).ver = "2"
        ' Nr is written on every record in this method. For numbers that occur once it is enough
        ' on its own to identify the record. For repeated numbers the pairing with ver or
        ' VersionText matters.
        Direct_Link(AnzDirectLinks).Nr = 911589 'Windows 7 WCIRuntime.dll security
        ' Each record carries two addresses, and the caller chooses between x64 and x86 by
        ' architecture. For this record both point at separate architecture-specific files under
        ' the same fix folder.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix408621/7600/free/451694_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix408621/7600/free/451695_intl_i386_zip.exe"

        'https://technet.microsoft.com/library/security/4020631
        'https://support.microsoft.com/de-de/kb/3141083
        AnzDirectLinks += 1
        ' An empty ver is a legitimate value here and distinct from "2". The block comment above
        ' the records near the end explains how an empty ver is read relative to numbered ones.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 912706 'Windows 7SP1 & Win2008R2 SP1: July 12, 2011 Domain Name System (DNS) security
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix392340/7600/free/444211_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix392340/7600/free/444209_intl_i386_zip.exe"
        'support.microsoft.com/kb/3046002

        'New Kernel-Mode Drivers Crosssigned until 2021
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' This is the only record in the method whose addresses depend on a runtime condition. Nr
        ' and ver are the same on both paths, so only the address pair differs between server and
        ' non-server installs.
        Direct_Link(AnzDirectLinks).Nr = 917607 'crosssigning until 2021
        ' Foundation_is_Server is read at the moment this record is filled. Changing it after the
        ' call does not update the addresses already stored in this slot.
        If Foundation_is_Server Then
            Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/C/7/B/C7BCBC8A-9575-4B17-914B-21A5CE349B78/Windows6.1-KB917607-x64.msu"
            ' On the server path x86 is set to an empty string, so a server install gets only the
            ' x64 package from this record.
            Direct_Link(AnzDirectLinks).x86 = ""
        Else ' Win 7
            ' On the client path both architectures receive their own package, and the x64 file
            ' differs from the one chosen on the server path.
            Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/9/A/8/9A8FCFAA-78A0-49F5-8C8E-4EAE185F515C/Windows6.1-KB917607-x64.msu"
            Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/9/A/8/9A8FCFAA-78A0-49F5-8C8E-4EAE185F515C/Windows6.1-KB917607-x86.msu"
        End If


        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Both architectures share one installer file for this record, which is why x86 is copied
        ' from x64 instead of being written out again.
        Direct_Link(AnzDirectLinks).Nr = 922976 'additional Certificates
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/4/4/8/44839D4F-B210-4241-8C3F-374B71A39C29/MicrosoftFixit50470.msi"
        ' The copy reads x64 from the same slot, so it must come after x64 is assigned. If the two
        ' lines were swapped, x86 would take whatever x64 held in this slot before, not the new
        ' address.
        Direct_Link(AnzDirectLinks).x86 = Direct_Link(AnzDirectLinks).x64

        'Add Root And CA Updates Dynamic Links
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 931125 'Rootsupd
        Direct_Link(AnzDirectLinks).x64 = "http://www.download.windowsupdate.com/msdownload/update/v3/static/trustedr/en/rootsupd.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://www.download.windowsupdate.com/msdownload/update/v3/static/trustedr/en/rootsupd.exe"
        ' This flag is set on this record and on a subset of others, such as all the 947821
        ' records. Records without it leave the field as it already stood in the slot.
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 942914 'Windows 7 cscript.exe security
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix354507/7600/free/425035_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "" 'will not installed on x86 because no roll back if is installed

        'Invalid credentials errors bei Update of a LAN Share
        'https://support.microsoft.com/de-de/kb/943790
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' ver is empty and the two addresses lead to different download folders, not just
        ' different file names. Editing one does not update the other.
        Direct_Link(AnzDirectLinks).Nr = 943790 'Invalid credentials errors bei Update of a LAN Share SP1
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/1/8/3/183923B6-84FC-4669-9BB2-9A8E759CFBA4/Windows6.1-KB943790-x64.MSU"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/F/6/5/F65647F2-5961-4E9A-82E3-A16ADFA661C6/Windows6.1-KB943790-x86.MSU"

        '' attention search in the script installation fail, the wrong link does make a bsod because wrong boot file
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' This is the first cab record. Both addresses are written as empty strings, so nothing
        ' here names a file; the existing comment below spells out the flag pairing these records
        ' keep.
        Direct_Link(AnzDirectLinks).Nr = 946928
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' The cab entries in this method always leave both addresses empty and always set
        ' only_on_BRITENIX_server as well. Keep both flags together when adding another cab entry.
        Direct_Link(AnzDirectLinks).cab = True
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        ' 947821 has fourteen consecutive records, one per ver value: 8, 12, 14, 20, 22, 24, 25,
        ' 26, 27, 28, 31, 32, 33 and 34. Only ver and the addresses differ between them.
        Direct_Link(AnzDirectLinks).Nr = 947821
        ' ver matches the version tag inside both file names. For example, "8" here goes with the
        ' "-v8-" part of both addresses, so a new 947821 record should keep that match.
        Direct_Link(AnzDirectLinks).ver = "8"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2010/11/windows6.1-kb947821-v8-x64_506B5A2E2EBE986DAA17D4BD553BE8EB35C442CD.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2010/11/windows6.1-kb947821-v8-x86_BF6D6D94FEDDC07485EAA2326ED8590802D40F8A.msu"
        ' Every one of the fourteen 947821 records sets this flag to True, so this group behaves
        ' alike whatever the flag controls.
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 947821
        ' Here Nr is written before ver, while many other records write ver first. The order of
        ' these two lines has no effect because each writes a different field.
        Direct_Link(AnzDirectLinks).ver = "12"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/05/windows6.1-kb947821-v12-x64_2391D2979CD84066A667137292E36FC31EA6166D.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/05/windows6.1-kb947821-v12-x86_6E3FBC6976E0C4FA8A7D807C5AB9F9C34EE2961C.msu"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 947821
        Direct_Link(AnzDirectLinks).ver = "14"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/08/windows6.1-kb947821-v14-x64_211717EE59E0D68E838ECA657CC2D1D2C192CE70.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2011/08/windows6.1-kb947821-v14-x86_342DF2197911A49CFE955FC7217B75E3D176890D.msu"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 947821
        ' The ver values in this group rise but skip numbers, for example from 14 straight to 20.
        ' Code reading them must not expect a continuous sequence.
        Direct_Link(AnzDirectLinks).ver = "20"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2012/02/windows6.1-kb947821-v20-x64_A50B9EBC2B1E5892168929FD4DAF8DFBC6D569B4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2012/02/windows6.1-kb947821-v20-x86_7C28C6891C397051476596D4534E9CD141EACBEE.msu"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 947821
        Direct_Link(AnzDirectLinks).ver = "22"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2012/05/windows6.1-kb947821-v22-x64_1A537883A618BDEE9D4F2393054F0D6C16C15A2C.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2012/05/windows6.1-kb947821-v22-x86_C7673C006B920DC7DC986A9989B8BA1D125338BD.msu"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 947821
        Direct_Link(AnzDirectLinks).ver = "24"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2012/09/windows6.1-kb947821-v24-x64_E63F2A944F43F98A92CC084351DD22D12067F04C.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2012/09/windows6.1-kb947821-v24-x86_FC31F88F83B3DD7355F0E395E77E9C2261C5CE7E.msu"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 947821
        Direct_Link(AnzDirectLinks).ver = "25"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2012/11/windows6.1-kb947821-v25-x64_4AC57AAABF5918670C4FDA06400969DC5575C6D2.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2012/11/windows6.1-kb947821-v25-x86_33E0AD0D64635850A32C1355EB12C02209191761.msu"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 947821
        Direct_Link(AnzDirectLinks).ver = "26"
        ' From this record on, the 947821 addresses sit under a different leading path segment
        ' than the earlier ones. Only the address text changes; the fields written stay the same.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2013/02/windows6.1-kb947821-v26-x64_73F9A3B4EA94E2CE361FE34412D50CF95FEC7B5E.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2013/02/windows6.1-kb947821-v26-x86_E511A242234FAE6BACEBA86793C857543FA007D1.msu"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 947821
        Direct_Link(AnzDirectLinks).ver = "27"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2013/05/windows6.1-kb947821-v27-x64_DF09992D5371C917E77656F9AA649A98A4ACDA4D.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2013/05/windows6.1-kb947821-v27-x86_2F5235C24852B9BB74BA49B43FB54FD8AD611E6A.msu"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 947821
        Direct_Link(AnzDirectLinks).ver = "28"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2013/08/windows6.1-kb947821-v28-x64_FFC81133A0EF57CD6D316236C31C9D1313018398.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2013/08/windows6.1-kb947821-v28-x86_D4E135FBEBBEF8447B455E491D04E81AA06E1FC9.msu"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 947821
        Direct_Link(AnzDirectLinks).ver = "31"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2013/11/windows6.1-kb947821-v31-x64_ED58EBED0AB8C8DD231C279398A400FE74569D60.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2013/11/windows6.1-kb947821-v31-x86_1BA4EAB8B9E8342FBC2998549CD88032C1134F29.msu"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 947821
        Direct_Link(AnzDirectLinks).ver = "32"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2014/02/windows6.1-kb947821-v32-x64_C0707F5F500BFA107B58FDD32EC5B5C8DE20DD9A.msu"
        ' In this record the x86 address uses a different leading path segment from the x64 one.
        ' The two addresses are independent strings, and one can change without the other.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2014/02/windows6.1-kb947821-v32-x86_AEC2B7BA4C79A98E8AFEBAF73EBF3BD507560A42.msu"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 947821
        Direct_Link(AnzDirectLinks).ver = "33"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2014/05/windows6.1-kb947821-v33-x64_09970839dac6c42dc911c5b945d0639b07cfc79a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/crup/2014/05/windows6.1-kb947821-v33-x86_b0509a67f3ca142f4f8b550ae644f40beac4cf52.msu"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 947821
        Direct_Link(AnzDirectLinks).ver = "34"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2014/10/windows6.1-kb947821-v34-x64_cc4a605bcda8288af75983312e8fb25367e98fdd.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/crup/2014/10/windows6.1-kb947821-v34-x86_49649cb633aa4ff044cd70602ac777a0ec6f8630.msu"
        ' This is the last 947821 record, with the highest ver, "34". A newer version would go
        ' after it to keep the group in rising order.
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        'For Server Installation
        'win7-kb949104-x64.cab 
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' This is another cab record with both addresses empty. The block comment above it names
        ' the cab file it stands for, which is not referenced by any field here.
        Direct_Link(AnzDirectLinks).Nr = 949104 'all IE7 and IE8 Fixes for win7
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' cab and only_on_BRITENIX_server are set together here, matching the rule stated on the
        ' earlier cab record.
        Direct_Link(AnzDirectLinks).cab = True
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        ' Many records in the "2" series, like this one, use ver "2" with hotfix package addresses
        ' for both architectures. The version string is written explicitly rather than left empty.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 949843 'Windows kernel - mode drivers security
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix353772/7600/free/425233_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix353772/7600/free/425224_intl_i386_zip.exe"

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 951422 'FAT16 driver security
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386164/7600/free/440377_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386164/7600/free/440376_intl_i386_zip.exe"

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 952730
        ' ver holds "IE8", not a number, so comparisons on ver for this record work only as text.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367463/7600/free/428063_intl_x64_zip.exe"
        ' The comment below explains why an x64 address is stored although only an x86 package is
        ' official. Both fields are filled all the same.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix367463/7600/free/428058_intl_i386_zip.exe"
        'official KB only x86, but not needed if x64 if IE8 x64 installed cause included 

        'also known as (security bulliton MS11-006): 2479943 Insecure library loading could allow remote code execution
        AnzDirectLinks += 1
        ' This record writes both addresses as empty strings but sets neither cab nor
        ' only_on_BRITENIX_server. Those two fields keep whatever the slot held before.
        Direct_Link(AnzDirectLinks).Nr = 954430
        Direct_Link(AnzDirectLinks).ver = ""
        ' With x64 and x86 both empty, no download address comes from this record itself. The
        ' comment below notes where the files are provided instead.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        'in BRITENIX included xpsprint.exe and some other files


        '******side-by-side stack update that addresses this Windows servicing condition. 
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 955484 appears twice with the same empty ver, so only VersionText separates the two
        ' entries. Both are cab packages for the BRITENIX server only.
        Direct_Link(AnzDirectLinks).VersionText = "6.1.7601.17514"
        Direct_Link(AnzDirectLinks).Nr = 955484
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).cab = True
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.7601.23403"
        ' This second 955484 record differs from the first only in VersionText, 6.1.7601.23403
        ' against 6.1.7601.17514. Both are cab, server-only records with empty addresses.
        Direct_Link(AnzDirectLinks).Nr = 955484
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).cab = True
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        ' ver "6001" matches the "-v6001-" tag in both file names, the same naming match as in the
        ' 947821 group.
        Direct_Link(AnzDirectLinks).ver = "6001"
        Direct_Link(AnzDirectLinks).Nr = 958488
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2010/06/windows6.1-kb958488-v6001-x64_a137e4f328f01146dfa75d7b5a576090dee948dc.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/crup/2010/06/windows6.1-kb958488-v6001-x86_c4f8fca1279b823894ca6b19a05f420da26979fa.msu"

        'IE8 kumulative Updates
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 958559 appears twice and is separated only by VersionText. This first entry points below
        ' BRITENIX_path and is server-only and pinned. The second entry uses vendor addresses and
        ' sets neither flag.
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7600.16393"
        Direct_Link(AnzDirectLinks).Nr = 958559
        ' The x64 file comes from "Client and Server" and the x86 file from "Client", so the two
        ' paths differ by more than the file name. Both are joined to BRITENIX_path with a leading
        ' slash.
        Direct_Link(AnzDirectLinks).x64 = BRITENIX_path & "/Client and Server/OLD for BAD/Windows6.1-KB958559-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = BRITENIX_path & "/Client/OLD for BAD/Windows6.1-KB958559-x86.msu"
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' This second 958559 record uses VersionText 7.1.7601.17514 against 7.1.7600.16393 in the
        ' first, and it sets neither only_on_BRITENIX_server nor allways_use_this_link. Any other
        ' field of the slot stays as it stood before.
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7601.17514"
        Direct_Link(AnzDirectLinks).Nr = 958559
        ' These addresses are complete literals, unlike the first 958559 record, so this record
        ' does not depend on BRITENIX_path.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/0/5/5/0554AE99-785F-45CB-B1F2-0E3ED1E6117D/Windows6.1-KB958559-x64-RefreshPkg.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/0/5/5/0554AE99-785F-45CB-B1F2-0E3ED1E6117D/Windows6.1-KB958559-x86-RefreshPkg.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.7600.16385"
        ' 958830 has two records told apart by VersionText: 6.1.7600.16385 here and 6.1.7601.17514
        ' in the next record. Their addresses and flags differ as well.
        Direct_Link(AnzDirectLinks).Nr = 958830
        ' The literal text "no download link" is stored in place of an address, and it is a
        ' different value from an empty string. Code reading x64 or x86 has to handle both forms
        ' and must not treat this text as an address.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"
        ' This record is pinned although it holds no real address. The flag applies to the record,
        ' whatever the address fields contain.
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "6.1.7601.17514"
        Direct_Link(AnzDirectLinks).Nr = 958830
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' The second 958830 record has empty addresses and is marked server-only instead of
        ' pinned. This is the opposite combination to the first record.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 963697
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/B/D/5/BD51C799-16BD-4C0B-B0AD-EC42E027C1DE/Windows6.1-KB963697-x64.msu"
        ' Only the x64 address is filled and x86 is empty, so this record offers nothing on x86.
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        ' This record is a plain ver "2" entry with both architectures filled, like the other
        ' hotfix-package records in the method.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 967351
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385766/7600/free/441351_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385766/7600/free/441349_intl_i386_zip.exe"

        'https://support.microsoft.com/de-de/kb/3125574
        AnzDirectLinks += 1
        ' Only Nr, the two addresses and allways_use_this_link are written here. ver and the other
        ' fields of this slot keep whatever value they held before.
        Direct_Link(AnzDirectLinks).Nr = 968211
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/B/9/B/B9BED058-8669-490E-BA61-D502E4E8BEB1/Windows6.1-KB968211-x64-RefreshPkg.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/B/9/B/B9BED058-8669-490E-BA61-D502E4E8BEB1/Windows6.1-KB968211-x86-RefreshPkg.msu"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        'https://support.microsoft.com/de-de/kb/3125574
        AnzDirectLinks += 1
        ' This record follows the same pattern as the one before it: no ver is written, and it is
        ' pinned with refresh-package addresses for both architectures.
        Direct_Link(AnzDirectLinks).Nr = 968212
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/1/8/5/1851F93B-0C04-4A94-9797-C3DCE84375C6/Windows6.1-KB968212-x64-RefreshPkg.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/1/8/5/1851F93B-0C04-4A94-9797-C3DCE84375C6/Windows6.1-KB968212-x86-RefreshPkg.msu"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        ' Only Nr and the two addresses are written here, and the addresses sit under a different
        ' product folder from the Windows hotfixes around them. Each architecture has its own
        ' package.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 969168
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Microsoft%20Agent/latest/MSAgentWin7x64/200909210200/free/395040_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Microsoft%20Agent/latest/MSAgentWin7/200909210200/free/395039_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' The trailing note names both architectures, and both fields are filled accordingly.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 969744 'Hot fix request for Windows 7 x86, x64
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix376248/7600/free/434861_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix376248/7600/free/434868_intl_i386_zip.exe"

        AnzDirectLinks += 1 'beides ist falsch, das richtige wird aber zur Windows Version angepaßt
        Direct_Link(AnzDirectLinks).ver = ""
        ' The "-old" suffix is what keeps this record apart from the next one. Without it both
        ' 970985 records would have the same Nr, an empty ver and the same VersionText.
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7600.16564-old"
        Direct_Link(AnzDirectLinks).Nr = 970985
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' The second 970985 record carries the plain VersionText and full addresses for both
        ' architectures, and it does not set the server-only flag.
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7600.16564"
        Direct_Link(AnzDirectLinks).Nr = 970985
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/9/F/D/9FDA0AE5-2FD9-41BE-A992-62C84341D9CE/Windows6.1-KB970985-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/9/F/D/9FDA0AE5-2FD9-41BE-A992-62C84341D9CE/Windows6.1-KB970985-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 971033
        Direct_Link(AnzDirectLinks).x64 = "http://download.microsoft.com/download/E/5/6/E5611B10-0D6D-4117-8430-A67417AA88CD/Windows6.1-KB971033-x64.MSU"
        Direct_Link(AnzDirectLinks).x86 = "http://download.microsoft.com/download/E/5/6/E5611B10-0D6D-4117-8430-A67417AA88CD/Windows6.1-KB971033-x86.MSU"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 972959 has two records: this one with an empty ver and the next with ver "2". The
        ' addresses differ per architecture between them.
        Direct_Link(AnzDirectLinks).Nr = 972959
        ' Only x64 holds the "no download link" text, while x86 has a real address. The marker
        ' text is therefore set per architecture, not per record.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.NET%20Framework%202.0%20-%20Win7,%20Windows%20Server%202008%20R2%20(CBS)/sp2/DevDiv968626/50727.5726/free/446704_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' The ver "2" record fills both architectures with packages from a different folder than
        ' the empty-ver record above.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 972959
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv968627/50727.5726/free/446707_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv968627/50727.5726/free/446706_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 973640
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360613/7600/free/426869_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix360613/7600/free/426868_intl_i386_zip.exe"

        'main link
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' This record stores one shared file for both architectures, repeating the copy pattern
        ' used earlier in the method.
        Direct_Link(AnzDirectLinks).Nr = 973688
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/crup/2009/11/msxml4-kb973688-enu_ccbcf042ade27866fd6c9b72767f9bc67ea54eb4.exe"
        Direct_Link(AnzDirectLinks).x86 = Direct_Link(AnzDirectLinks).x64
        ' This record is also pinned, so both shared-file records use allways_use_this_link but
        ' differ in ver handling.
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        'in patch tuesday only KB2604521 but pre requsit Servicing the servicing stack (https://support.microsoft.com/en-us/kb/943144), so to prevent every one installing both we only point to the newset version 
        'https://support.microsoft.com/kb/2808679
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' The note above explains why only one package number is listed here. This single record
        ' is the only one with this Nr.
        Direct_Link(AnzDirectLinks).Nr = 973817
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix413649/7600/free/453817_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix413649/7600/free/453816_intl_i386_zip.exe"

        'Hotfix request for Windows 7 RTM x86, x64
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 974150
        ' Both addresses point at hotfix packages under a different folder layout than the Windows
        ' hotfix records around them, and each architecture has its own file.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows7.0/nosp/NTBACKUPforWin7/1.000/free/397214_ENU_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows7.0/nosp/NTBACKUPforWin7/1.000/free/396582_ENU_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 974405
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/D/7/2/D72FD747-69B6-40B7-875B-C2B40A6B2BDD/Windows6.1-KB974405-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/D/7/2/D72FD747-69B6-40B7-875B-C2B40A6B2BDD/Windows6.1-KB974405-x86.msu"


        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' The trailing note explains why this record is present. The branch below decides only the
        ' server flag.
        Direct_Link(AnzDirectLinks).Nr = 974408 'Microsoft Secure Boot Fix again added
        ' Both branches clear x64 and x86 alike, so readd_ALL decides only whether
        ' only_on_BRITENIX_server is set. When readd_ALL is False the flag is not written at all,
        ' so the slot keeps its earlier value.
        If readd_ALL = False Then
            Direct_Link(AnzDirectLinks).x64 = ""
            Direct_Link(AnzDirectLinks).x86 = ""
        Else
            Direct_Link(AnzDirectLinks).x64 = ""
            Direct_Link(AnzDirectLinks).x86 = ""
            Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True
        End If

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' For this record the x64 and x86 packages come from different download folders, not one
        ' shared folder.
        Direct_Link(AnzDirectLinks).Nr = 974674
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/D/0/C/D0C40E43-6488-4D1A-8B8E-BA9BDC1AF9F0/Windows6.1-KB974674-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/C/9/E/C9E59AB8-E30F-477D-87A7-B736947C0D4B/Windows6.1-KB974674-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 975212
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix378942/7600/free/435521_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix378942/7600/free/435519_intl_i386_zip.exe"


        AnzDirectLinks += 1
        ' This ver "2" record lists both architectures under one framework hotfix folder, with a
        ' separate file for each.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 975410
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv954372/50727.5698/free/438484_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv954372/50727.5698/free/438483_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 975541
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/7/3/9/73982B95-A8C9-4B6C-BD85-6EC620BB0A7A/Windows6.1-KB975541-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/7/3/9/73982B95-A8C9-4B6C-BD85-6EC620BB0A7A/Windows6.1-KB975541-x86.msu"

        ' This record has empty addresses and sets only_on_BRITENIX_server without cab. This
        ' combination also appears for 958830, 999158 and 999159.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 976002
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' The flag is set unconditionally here, unlike 974408 above, where readd_ALL decides it.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 976042 'VBA Windows 7 Service Pack 1 security
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386007/7600/free/440187_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix386007/7600/free/440168_intl_i386_zip.exe"

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' 976373 has two records, with ver "2" here and ver "3" in the next one. Both fill both
        ' architectures from different fix folders.
        Direct_Link(AnzDirectLinks).Nr = 976373 'Input language enabled by default when IME enabled 32bit
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385406/7600/free/438173_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix385406/7600/free/438170_intl_i386_zip.exe"

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        ' In this record x86 is written before x64. The order has no effect because neither line
        ' reads the other field.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 976373 'Input language enabled by default when IME enabled 64bit
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388735/7600/free/440158_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix388735/7600/free/440159_intl_x64_zip.exe"

        'acroread update 11.0.00, 11.0.01, 11.0.02, 11.0.03
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' This is one more cab record with empty addresses and the server-only flag, following the
        ' pairing rule noted earlier.
        Direct_Link(AnzDirectLinks).Nr = 976902
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).cab = True
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True


        'Update for Microsoft Font Pack 1.0 for Windows 7 x64-based Systems KB976932
        'old link: http://download.windowsupdate.com/msdownload/update/v3/static/trustedr/en/wsusscan.cab including the x64 link
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Both service-pack files are stored directly, one per architecture, and the record is
        ' pinned.
        Direct_Link(AnzDirectLinks).Nr = 976932
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/svpk/2011/02/windows6.1-kb976932-x64_74865ef2562006e51d7f9333b4a8d45b7a749dab.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/svpk/2011/02/windows6.1-kb976932-x86_c3516bc5c9e69fee6d9ac4f981f5b95977a8a2fa.exe"
        ' The comment block that follows explains the empty-ver records after it. This record
        ' itself is a normal pinned entry with real addresses.
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        '########################
        '## some updates with empty ver are missing in the older list, froncten ver as nothing means as ver = 1. If no update on this KB means there are no updates. Completely removing of the ver would mean that all updates are missing even the last version
        '########################
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 9769321027 is larger than the Integer limit of 2147483647, so Nr must be a type wide
        ' enough, such as Long, for this assignment to work. The same holds for the next three
        ' records.
        Direct_Link(AnzDirectLinks).Nr = 9769321027
        ' The four records in this group all store the "no download link" text for both
        ' architectures and are pinned. Each one exists for its Nr and empty ver, not for an
        ' address.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' This record follows the same pattern as the one before it: an over-wide Nr, an empty
        ' ver, the marker text on both addresses, and the pin flag.
        Direct_Link(AnzDirectLinks).Nr = 9769321029
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Again a ten-digit Nr, an empty ver and the marker text on both addresses. Nothing else
        ' in this slot is written.
        Direct_Link(AnzDirectLinks).Nr = 9769321074
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' This is the last of the four ten-digit records. The records after it go back to
        ' six-digit numbers.
        Direct_Link(AnzDirectLinks).Nr = 9769321155
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"
        Direct_Link(AnzDirectLinks).allways_use_this_link = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' The records 977236, 977238 and 977239 each fill only x64 and leave x86 empty, so none of
        ' them offers an x86 package.
        Direct_Link(AnzDirectLinks).Nr = 977236
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/ftpk/2010/01/windows6.1-kb977236-x64_1e22f8a9e254f6f4441d047b45a638444874345a.msu"
        ' x86 is empty here rather than "no download link". The two forms are different values for
        ' any code that reads this field.
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 977238
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/ftpk/2010/01/windows6.1-kb977238-x64_40afd4fcaaeed521920a44a7a168515bbb7124bd.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 977239
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/ftpk/2010/01/windows6.1-kb977239-x64_e7b5ef2396c7613040847085cd21bb9358803127.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        ' This is a ver "2" record with architecture-specific hotfix packages, like the other
        ' records in this series.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 979350 'Windows 7 DHCP security
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix356196/7600/free/427110_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix356196/7600/free/427107_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 979734 'Windows 7 msaudite.dll
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2010/04/windows6.1-kb979734-x64_79bf5de6c9369a237ab0c178719e324b22d68fd0.msu"
        ' x86 is empty, so this record applies only to x64.
        Direct_Link(AnzDirectLinks).x86 = ""

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 980294 'powershell 2.0
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv948921/30729.5674/free/432713_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv948921/30729.5674/free/432712_intl_i386_zip.exe"

        'Windows 7 mountvol.exe
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 980360
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2010/06/windows6.1-kb980360-x64_ebccb7a65c2ec3b875482fb8a79f0e0042bfb633.msu"
        ' x86 is left empty, the same as the records around it that offer only x64.
        Direct_Link(AnzDirectLinks).x86 = ""  'war gar nicht vorhanden

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 980380 'glass like font
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix493904/7600/free/473041_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix493904/7600/free/473040_intl_i386_zip.exe"

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        ' Unlike most hotfix-package records, this one has an empty ver although both
        ' architectures are filled.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 980915 'Microsoft Cluster server and Hyper-V high availability for Windows 7 Service Pack 1 security
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix346009/7600/free/433040_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix346009/7600/free/433039_intl_i386_zip.exe"

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 981070 ''Windows 7 DirectAccess security
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362859/7600/free/430155_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix362859/7600/free/430148_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 981111 has two records told apart only by VersionText, 7.1.7600.16421 here and
        ' 7.1.7600.16422 next. The final digit is the only difference in that key.
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7600.16421"
        Direct_Link(AnzDirectLinks).Nr = 981111
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/ftpk/2010/05/windows6.1-kb981111-x64_F481896D4BAB1BD32C4B41940FD8F302D49B157C.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' The second 981111 record points to a different x64 file, and like the first it leaves
        ' x86 empty.
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7600.16422"
        Direct_Link(AnzDirectLinks).Nr = 981111
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/ftpk/2010/06/windows6.1-kb981111-x64_b39e3dbe05c6f1f80fd52dc1220b588acf0e5b50.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 981156 'Windows 7 Preview Pane security
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix373827/7600/free/435488_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix373827/7600/free/435487_intl_i386_zip.exe"

        'Windows 7 WMP fuer NIS wichtig, weil NIS nicht mit der WMP 12 umgehen kann
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 981390
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/ftpk/2010/04/windows6.1-kb981390-x64_58f4a7046e55d6084c227995cac0a1fcd01af825.msu"
        ' 981390, 981391 and 981392 all fill only x64. The trailing notes say what replaces the
        ' missing x86 entry.
        Direct_Link(AnzDirectLinks).x86 = "" 'eliminated this to XP version x64_dirm.msi

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 981391
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/ftpk/2010/04/windows6.1-kb981391-x64_2de9968f915fbe010505dd1ce5f38b9c9df2ad0d.msu"
        Direct_Link(AnzDirectLinks).x86 = "" 'eliminated this to XP version x64_wmv.msi

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 981392
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/ftpk/2010/04/windows6.1-kb981392-x64_713003bfe43d0e4b3a1548cf40a4bc80f6a921fd.msu"
        ' This is the last record of that three-record group, with the same empty ver and x86
        ' pattern as the two before it.
        Direct_Link(AnzDirectLinks).x86 = "" 'eliminated this to XP version x64_amv.msi

        'Windows 7 Activation link kann seit Nov 2013 nicht mehr genutzt werden
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' The comment above notes a limit on using this record, but both addresses are still
        ' filled and no flag is set.
        Direct_Link(AnzDirectLinks).Nr = 981538
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530041/7600/free/482108_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix530041/7600/free/482107_intl_i386_zip.exe"

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 981704 'IIS 7.0 Management Console Security
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix355097/7600/free/425242_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix355097/7600/free/425240_intl_i386_zip.exe"

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 982010
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).cab = True
        ' This is a cab record with the server-only flag. The note below lists what the server
        ' copy contains.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True
        'in BRITENIX includes GDI-Fonts, OPENTYPE-Fonts and vb3core.dll 9.0.0.4431


        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        ' ver "3" matches the "-v3-" tag in both file names, the same naming rule used for the
        ' 947821 and 958488 records.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 982018
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/04/windows6.1-kb982018-v3-x64_7853a1c9c63611e17cd2c923704bf2e924bdfe7b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2011/04/windows6.1-kb982018-v3-x86_b009d84249f14d4eaae7aa522be37c38dd83531b.msu"

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 982559 ''.NET Framework 2.0 memory leak in System.Windows.Forms.dll page file
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv946082/50727.5663/free/431235_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Net%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv946082/50727.5663/free/431234_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' ver "IE9 INSTALL" contains a space and no number, the clearest case of ver being free
        ' text.
        Direct_Link(AnzDirectLinks).ver = "IE9 INSTALL"
        Direct_Link(AnzDirectLinks).Nr = 982861
        ' These addresses do not end in a file name, unlike most records here. The record sets no
        ' flags.
        Direct_Link(AnzDirectLinks).x64 = "http://go.microsoft.com/fwlink/?LinkId=210143"
        Direct_Link(AnzDirectLinks).x86 = "http://go.microsoft.com/fwlink/?LinkId=210145"

        'https://technet.microsoft.com/library/security/4022344
        AnzDirectLinks += 1
        ' The addresses sit under a different product folder from the Windows hotfixes, and ver
        ' "3" is written explicitly.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 983234 'VB6 runtime
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Visual%20Basic%206.0/sp6/DevDiv945822/9831/free/432221_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Visual%20Basic%206.0/sp6/DevDiv945822/9831/free/430829_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' 983534 has two records, with an empty ver here and "2" next. Both fill only x64.
        Direct_Link(AnzDirectLinks).Nr = 983534
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/WindowsServer%202008%20R2/sp1/Fix322894/7600/free/420692_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""
        ' There is no blank line before this increment, but it still starts a new record in the
        ' next slot. It does not continue the previous one.
        AnzDirectLinks += 1
        ' The ver "2" record for 983534 points at a different fix folder than the empty-ver record
        ' above, and it leaves x86 empty too.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 983534
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix363486/7600/free/430534_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        'Update for Windows 7 - the update for the SMB client, for CVE-2016-0128
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' This record and the next have empty addresses and only the server-only flag set. The
        ' comment line after each one keeps a package path as a note, and that note is not stored
        ' in the record.
        Direct_Link(AnzDirectLinks).Nr = 999158
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True
        'hotfixv4.microsoft.com/Windows 7/Windows Server2008 R2/sp2/Fix401484/7600/free/471436_intl_x64_zip.exe

        'Update for Windows 7 - the update for the SMB client, for CVE-2016-0127
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' This record matches the one above, apart from Nr and the file named in its trailing
        ' note.
        Direct_Link(AnzDirectLinks).Nr = 999159
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True
        'hotfixv4.microsoft.com/Windows 7/Windows Server2008 R2/sp2/Fix401484/7600/free/471437_intl_x64_zip.exe

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' This is the final record of the method. After it, AnzDirectLinks equals the index of
        ' this slot, so any later appender continues at the next one.
        Direct_Link(AnzDirectLinks).Nr = 999994 'Hotfix request
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix400141/7600/free/469286_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R2%20SP1/sp2/Fix400141/7600/free/469285_intl_i386_zip.exe"

    End Sub

End Module
