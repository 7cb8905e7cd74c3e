' Builds the module-wide Update_Link table of update entries, each holding a number (Nr), x86 and
' x64 folder strings, and cab and gz flags. Get_Update_Links first clears Update_Link and resets
' AnzUpdateLinks, then registers numbers through a long series of Set_UpdateLinks calls, some
' chosen by the IE*_is_installed and Foundation_is_* flags. Next it merges a local list of
' cab-flagged numbers into the entries found at Update_Link(1..AnzUpdateLinks), either flagging a
' match or appending a new entry. Finally it sorts those entries by Nr and rebuilds Update_Link so
' that slots 1 to AnzUpdateLinks hold them in ascending order and slot 0 holds a default entry.
Partial Module MainProgram

#Region "Get_Update_Links"
    ''' <summary>
    ''' The registrations below read IE9_is_installed, IE10_is_installed, IE11_is_installed,
    ''' Foundation_is_Client, Foundation_is_Server, Foundation_is_x64, Foundation_is_x86 and
    ''' Last_RollupFix_KB, so these need their values before this runs. Existing Update_Link entries
    ''' are cleared and AnzUpdateLinks is reset to zero before anything is registered.
    ''' </summary>
    Public Sub Get_Update_Links()
        ' Both are Long arrays. FoundedKB holds the Nr sort keys, which go past the Integer range
        ' (3189682001 and 9769321027, for example). CabKBs holds the 1-based Update_Link slot of
        ' each key, so the slot travels with its key through Array.Sort.
        Dim FoundedKB(), CabKBs() As Long
        ' Local scratch list filled from index 1, with anz as the count; slot 0 is never used. Of
        ' its 201 slots only 50 are filled below: 26 single lines plus 24 from the loop.
        Dim UpdateLink(200) As Update_links
        Dim SortedLinks() As Update_links
        ' anz is incremented before each store, so it always equals the index of the last filled
        ' entry and ends as the upper bound of the merge loop.
        Dim anz As Integer = 0
        ' Entries in this local list get only Nr and cab. Their x86, x64 and gz fields keep
        ' default values, and VB compares a default string as equal to "".
        anz += 1 : UpdateLink(anz).Nr = 976902 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 2521168 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 2908176 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 2525084 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 2872035 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 2872047 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 2885313 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 2885314 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 2885315 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 955484 : UpdateLink(anz).cab = True

        anz += 1 : UpdateLink(anz).Nr = 2761936 : UpdateLink(anz).cab = True
        'version 9600.17051
        anz += 1 : UpdateLink(anz).Nr = 2757588 : UpdateLink(anz).cab = True 'neuere version verfügbar
        anz += 1 : UpdateLink(anz).Nr = 3004908 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 3037623 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 3024995 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 3063283 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 3071740 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 3063109 : UpdateLink(anz).cab = True 'neuere update version 10240.17695
        anz += 1 : UpdateLink(anz).Nr = 2630436 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 2757007 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 3158626 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 3158627 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 2023591 : UpdateLink(anz).cab = True

        'Version 9600.17853
        anz += 1 : UpdateLink(anz).Nr = 3191566 : UpdateLink(anz).cab = True

        ' Both numbers are registered later with folder strings, so in the merge they are found
        ' and only gain cab = True.
        anz += 1 : UpdateLink(anz).Nr = 4021918 : UpdateLink(anz).cab = True
        anz += 1 : UpdateLink(anz).Nr = 4072650 : UpdateLink(anz).cab = True

        ' Adds 3189682001 through 3189682024. The literal 3189682000 is already too large for
        ' Integer, so the sum is a Long. All 24 numbers are registered again further down with
        ' Client/embedded folders.
        For i As Integer = 1 To 24
            anz += 1 : UpdateLink(anz).Nr = 3189682000 + i : UpdateLink(anz).cab = True
        Next i

        ' Resets every slot of the global table, whatever length it has at this point (a previous
        ' run leaves it at AnzUpdateLinks + 1 slots), before new registrations go in.
        For i As Integer = 0 To Update_Link.Length - 1
            With Update_Link(i)
                .Nr = 0 : .x86 = "" : .x64 = "" : .cab = False
            End With
        Next i

        ' Slot 0 lies outside the 1-based range that is searched and sorted below. The final ReDim
        ' replaces it with a default entry.
        Update_Link(0).Nr = 1
        ' Registration counts up from zero. After the Set_UpdateLinks calls, the merge loop
        ' searches Update_Link up to AnzUpdateLinks.
        AnzUpdateLinks = 0

        ' Each call passes a number and two folder strings. The strings have the same shape as the
        ' fallback pair set in the merge loop, where the "Client and Server/..." form is stored in
        ' x64 and the "Client/..." form in x86. An empty string appears where a number gets no
        ' folder on that side.
        Set_UpdateLinks(922976, "Client and Server/Additions (NON .msu)", "Client/Additions (NON .msu)")

        'Server:
        Set_UpdateLinks(931125, "Client and Server/Additions (NON .msu)", "Client/Additions (NON .msu)")

        'Client:
        Set_UpdateLinks(943790, "Client and Server/Additions", "Client/Additions")
        Set_UpdateLinks(947821, "Client and Server/Additions", "Client/Additions")
        Set_UpdateLinks(958559, "Client/VPC", "Client/VPC")

        Set_UpdateLinks(958830, "Client/RSAT", "Client/RSAT")
        Set_UpdateLinks(963697, "Server/media server", "")
        Set_UpdateLinks(968211, "Client/Additions", "Client/Additions")

        'Server:
        Set_UpdateLinks(968212, "Client/Additions", "Client/Additions")
        Set_UpdateLinks(969168, "Client and Server/Additions", "Client/Additions")
        Set_UpdateLinks(970985, "Client and Server/server or RSAT", "Client/RSAT")
        Set_UpdateLinks(971033, "Client and Server/Additions", "Client/Additions")

        'Client:
        Set_UpdateLinks(974150, "Client and Server/Additions", "Client/Additions")

        'Server:
        Set_UpdateLinks(974405, "Client and Server/WIF", "Client/WIF")

        'Client:
        Set_UpdateLinks(974674, "Client and Server/Additions", "Client/Additions")

        Set_UpdateLinks(975541, "Client and Server/AD LDS", "Client/AD LDS")
        Set_UpdateLinks(976932, "Client and Server", "Client")
        Set_UpdateLinks(977236, "Server/BPA", "")
        Set_UpdateLinks(977238, "Server/BPA", "")
        Set_UpdateLinks(977239, "Server/BPA", "")
        Set_UpdateLinks(979734, "Server/BPA", "")
        Set_UpdateLinks(980360, "Server/BPA", "")
        Set_UpdateLinks(981111, "Server/BPA", "")
        Set_UpdateLinks(981390, "Server/BPA", "")
        Set_UpdateLinks(981391, "Server/BPA", "")
        Set_UpdateLinks(981392, "Server/BPA", "")

        Set_UpdateLinks(982861, "Client and Server/IE9", "Client/IE9")

        'Server: 1409:
        Set_UpdateLinks(2023591, "Client and Server/DVD", "Client/DVD")
        Set_UpdateLinks(2328240, "Client and Server/Additions (NON .msu)", "Client/Additions (NON .msu)")

        Set_UpdateLinks(2386667, "Server/BPA", "")
        ' 2390772, and 2460765, 2460767 and 2483139 below, get empty strings for both folders.
        ' None of them is in the local list, so the merge leaves them with those empty values.
        Set_UpdateLinks(2390772, "", "")
        Set_UpdateLinks(2458544, "Client and Server/Additions (NON .msu)", "Client/Additions (NON .msu)")

        'Server: 1410:
        Set_UpdateLinks(2460765, "", "")
        Set_UpdateLinks(2460767, "", "")
        Set_UpdateLinks(2483139, "", "")

        Set_UpdateLinks(2485986, "Server/BPA", "")
        Set_UpdateLinks(2506143, "Client and Server/Additions", "Client/Additions")

        Set_UpdateLinks(2518869, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        'SP1 only:
        Set_UpdateLinks(2521168, "Client and Server/DVD", "Client/DVD")
        Set_UpdateLinks(2525084, "Client and Server/DVD", "Client/DVD")

        Set_UpdateLinks(2527626, "Server/small server/SBS", "")
        Set_UpdateLinks(2545227, "Client and Server/Additions (NON .msu)", "Client/Additions (NON .msu)")

        'NEW for server 2008r2 SP1 and Windows 7 SP1
        Set_UpdateLinks(2545698, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        'nur Win7SP1
        Set_UpdateLinks(2547666, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        Set_UpdateLinks(2548133, "Server/media server", "")
        Set_UpdateLinks(2552343, "Client and Server/Satisfy WU", "Client/Satisfy WU")
        Set_UpdateLinks(2564958, "Client and Server/Satisfy WU", "Client/Satisfy WU")
        Set_UpdateLinks(2578723, "Client and Server/Additions (NON .msu)", "Client/Additions (NON .msu)")

        'Server:
        Set_UpdateLinks(2592687, "Client and Server/Additions", "Client/Additions")

        'erstes update, statt SP add CU ab 2014 nur/auch Server 2008r2 ab Win7 ncht mehr
        Set_UpdateLinks(2598845, "Client and Server/IE8", "Client/IE8")
        Set_UpdateLinks(2603229, "Client and Server/not integratable", "")

        'Server:
        Set_UpdateLinks(2618451, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        Set_UpdateLinks(2620264, "Server", "")
        ' 2630436, and 2757007 and 2757588 further down, are registered with an empty second
        ' string. All three are in the local cab list, so they keep their registered folders and
        ' get cab set in the merge.
        Set_UpdateLinks(2630436, "Server/small server/WSS/Satisfy WU", "")

        'Client:
        Set_UpdateLinks(2638243, "Client and Server/Additions (NON .msu)", "Client/Additions (NON .msu)")

        'Client and Server
        Set_UpdateLinks(2646060, "Client/Additions/not integratable", "Client/Additions/not integratable")
        Set_UpdateLinks(2652137, "Server/iSCSI", "")

        'Server:
        Set_UpdateLinks(2654428, "Client and Server/Satisfy WU", "Client/Satisfy WU")
        Set_UpdateLinks(2663820, "Client/embedded", "Client/embedded")
        ' 2664186 gets an empty first string and only the second one, the reverse of the
        ' server-only registrations around it.
        Set_UpdateLinks(2664186, "", "Client/embedded")
        'Client and Server
        Set_UpdateLinks(2666914, "Client/Additions", "Client/Additions")
        'Server:
        Set_UpdateLinks(2667402, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        Set_UpdateLinks(2670838, "Client and Server", "Client")
        Set_UpdateLinks(2675612, "Client and Server/SUA", "Client/SUA")

        Set_UpdateLinks(2685811, "Client and Server/not integratable", "Client/not integratable")
        Set_UpdateLinks(2685813, "Client and Server/not integratable", "Client/not integratable")

        Set_UpdateLinks(2695321, "Client and Server", "Client")
        Set_UpdateLinks(2698365, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        'Client:
        Set_UpdateLinks(2708283, "Client/Additions (NON .msu)", "Client/Additions (NON .msu)")
        Set_UpdateLinks(2719615, "Client and Server/Additions (NON .msu)", "Client/Additions (NON .msu)")
        Set_UpdateLinks(2719662, "Client/Additions (NON .msu)", "Client/Additions (NON .msu)")

        Set_UpdateLinks(2728738, "Client and Server", "Client")
        Set_UpdateLinks(2729094, "Client and Server/Satisfy WU", "Client/Satisfy WU")
        Set_UpdateLinks(2732059, "Client and Server/Satisfy WU", "Client/Satisfy WU")
        Set_UpdateLinks(2750841, "Client and Server", "Client")
        Set_UpdateLinks(2752259, "Client and Server", "Client")
        Set_UpdateLinks(2757007, "Server/small server/SBS/Satisfy WU", "")
        Set_UpdateLinks(2757588, "Client and Server/DVD", "")   'NEUER!!!
        Set_UpdateLinks(2758694, "Client and Server/Additions (NON .msu)", "Client/Additions (NON .msu)")
        Set_UpdateLinks(2761217, "Client and Server/Satisfy WU", "Client/Satisfy WU")
        Set_UpdateLinks(2764913, "Client and Server/IE10/Hyphenation", "Client/IE10/Hyphenation")
        Set_UpdateLinks(2764916, "Client and Server/IE10/Spelling", "Client/IE10/Spelling")
        Set_UpdateLinks(2773072, "Client/Satisfy WU", "Client/Satisfy WU")
        Set_UpdateLinks(2781270, "Server/small server/SBS", "")
        Set_UpdateLinks(2781272, "Server/small server/WHS", "")
        Set_UpdateLinks(2781274, "Server/small server/WSS", "")

        'NEUER!!! Client
        Set_UpdateLinks(2781278, "Client/Client Connector for SBS WSS WHS", "Client/Client Connector for SBS WSS WHS")
        Set_UpdateLinks(2790621, "Client and Server/Additions", "Client/Additions")
        Set_UpdateLinks(2809215, "Client and Server/not integratable", "")
        Set_UpdateLinks(2818604, "Client and Server", "Client")
        Set_UpdateLinks(2819745, "Client and Server/Additions", "Client/Additions")
        Set_UpdateLinks(2823180, "Client and Server/Additions", "Client/Additions")
        Set_UpdateLinks(2830477, "Client and Server/Additions", "Client/Additions")
        Set_UpdateLinks(2834140, "Client and Server/Satisfy WU", "Client/Satisfy WU")
        Set_UpdateLinks(2836942, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        'zweites vorfall update, statt SP add CU ab 2014 nur/auch Server 2008r2 ab Win7 ncht mehr
        Set_UpdateLinks(2842230, "Client and Server/Additions", "Client/Additions")

        Set_UpdateLinks(2849696, "Client and Server/IE11/Spelling", "Client/IE11/Spelling")
        Set_UpdateLinks(2849697, "Client and Server/IE11/Hyphenation", "Client/IE11/Hyphenation")

        Set_UpdateLinks(2861090, "Server/ADFS", "")
        Set_UpdateLinks(2862330, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        'SP1 only:
        Set_UpdateLinks(2872047, "Client and Server/Additions", "Client/Additions")

        'ab April 2015 gilt für alle Versionen von Server AG:
        Set_UpdateLinks(2885313, "Server/small server/SBS", "")
        Set_UpdateLinks(2885314, "Server/small server/WHS", "")
        Set_UpdateLinks(2885315, "Server/small server/WSS", "")

        Set_UpdateLinks(2887064, "Client and Server/Additions", "Client/Additions")
        Set_UpdateLinks(2887505, "Client and Server/Additions (NON .msu)", "Client/Additions (NON .msu)")

        'Client and Server
        Set_UpdateLinks(2887535, "Client and Server/WUA", "Client/WUA")

        Set_UpdateLinks(2889748, "Client and Server/Additions", "Client/Additions")

        'Server
        Set_UpdateLinks(2891144, "Client and Server", "Client")

        'Client
        Set_UpdateLinks(2891638, "Client/Additions", "Client/Additions")
        Set_UpdateLinks(2894844, "Client and Server/Satisfy WU", "Client/Satisfy WU")
        Set_UpdateLinks(2907020, "Client and Server", "Client")
        ' 2908176 is in the local list too, so it ends up with this folder and cab set.
        Set_UpdateLinks(2908176, "Server/small server/BPA", "")
        Set_UpdateLinks(2918833, "Client and Server", "Client")

        'ab Feb 2016 aufgehoben
        Set_UpdateLinks(2919469, "Client and Server/Satisfy WU", "Client/Satisfy WU")
        Set_UpdateLinks(2923766, "Client and Server", "Client")
        Set_UpdateLinks(2925489, "Client and Server", "Client")
        Set_UpdateLinks(2927581, "Server/small server/WMS", "")
        Set_UpdateLinks(2933826, "Server/Additions (NON .msu)", "")

        Set_UpdateLinks(2934953, "Server/small server", "")
        Set_UpdateLinks(2942883, "Client and Server/Additions (NON .msu)", "Client/Additions (NON .msu)")

        'Server
        Set_UpdateLinks(2959936, "Client and Server/Additions", "Client/Additions")
        Set_UpdateLinks(2970228, "Client and Server/Satisfy WU", "Client/Satisfy WU")
        Set_UpdateLinks(2984972, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        'Client
        Set_UpdateLinks(2990184, "Client and Server", "Client")
        Set_UpdateLinks(2990999, "Client and Server/IE11", "Client/IE11") 'Client
        Set_UpdateLinks(3000483, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        'Client und Server
        Set_UpdateLinks(3004375, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        'Client und Server
        Set_UpdateLinks(3006137, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        'Update Informationen 2885315: Kann auf Clients (Windows 7) nicht angewendet werden.
        Set_UpdateLinks(3018238, "Client and Server/Satisfy WU", "")

        'Client
        Set_UpdateLinks(3024777, "Client and Server/Additions (NON .msu)", "Client/Additions (NON .msu)")
        Set_UpdateLinks(3042058, "Client and Server/not integratable/Satisfy WU", "Client/not integratable/Satisfy WU")
        Set_UpdateLinks(3046269, "Client and Server/not integratable", "Client/not integratable")
        Set_UpdateLinks(3046480, "Client and Server", "Client")
        Set_UpdateLinks(3050995, "Client and Server/Additions (NON .msu)", "Client/Additions (NON .msu)")

        'Update Informationen 3054205:
        '                              Dokumentation auf der Seite https://support.microsoft.com/en-us/kb/3054205
        '                              Satisfy WU ist dann der Title der update datei (Windows6.1-KB3054205-x6.msu)
        Set_UpdateLinks(3054205, "Server/Satisfy WU", "")
        Set_UpdateLinks(3059317, "Client and Server", "Client")

        'Server
        Set_UpdateLinks(3060716, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        'Client
        Set_UpdateLinks(3061518, "", "Client/Satisfy WU")

        'Client
        Set_UpdateLinks(3064209, "Client and Server", "Client")

        'Server 8360 Additions chain update  Mar 2016
        Set_UpdateLinks(3068708, "Client and Server/Satisfy WU", "Client/Satisfy WU")
        Set_UpdateLinks(3071756, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        'Client:  (staendig aktualisiert)
        Set_UpdateLinks(3080149, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        'Client:  (staendig aktualisiert)
        Set_UpdateLinks(3102429, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        'Server
        Set_UpdateLinks(3109118, "Client and Server/Additions", "Client/Additions")

        'Client and Server
        Set_UpdateLinks(3124280, "Client and Server/Satisfy WU", "Client/Satisfy WU")
        Set_UpdateLinks(3125574, "Client and Server", "Client")
        Set_UpdateLinks(3126587, "Client and Server/Satisfy WU", "Client/Satisfy WU")

        'nr 3128962 Keine Updates für Systeme mit Windows Vista
        'Servermedienkomponente, installiert mit dem Betriebssystem;
        'generell: September 2014 aufgehoben
        Set_UpdateLinks(3134760, "Client and Server/Additions", "Client/Additions")
        Set_UpdateLinks(3138612, "Client and Server/WUA", "Client/WUA")
        Set_UpdateLinks(3139399, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3150513, "Client and Server/Additions/Satisfy WU", "Client/Additions/Satisfy WU")
        Set_UpdateLinks(3156016, "Client and Server", "Client")
        Set_UpdateLinks(3159398, "Client and Server/GroupPolicy", "Client/GroupPolicy")
        Set_UpdateLinks(3161102, "Client", "Client")
        Set_UpdateLinks(3161949, "Client and Server", "Client")
        Set_UpdateLinks(3172605, "Client and Server", "Client")

        'Server
        Set_UpdateLinks(3179573, "Client and Server", "Client")
        Set_UpdateLinks(3184143, "Client and Server/not integratable", "Client/not integratable")

        'RUP one IE only for Implementation
        Set_UpdateLinks(3191566, "Client and Server/Additions", "Client/Additions")

        'NEW Windows 7 only
        Set_UpdateLinks(4016754, "Client/not integratable", "Client/not integratable")
        Set_UpdateLinks(4019990, "Client and Server/Satisfy WU", "Client/Satisfy WU")
        Set_UpdateLinks(4054176, "Client and Server", "Client")

        'client and server
        Set_UpdateLinks(4072650, "Client and Server/VMdriver", "Client/VMdriver")

        'NEW Windows 7 only
        'Regional Windows 7 Update:  (kb4474419) vom 10.9.2024  "Win7 Regional hot fix Sept 2024 for 11.3.5 UR1F"  "Win7 Regional hot fix May 2024 for 11.3 UR1C"
        Set_UpdateLinks(4474419, "Client and Server", "Client")

        Set_UpdateLinks(4484071, "Client and Server/Additions (NON .msu)", "")

        '"Sept 2023 ESU multifile client servicing setup update", "Sept 2023 ESU multifile server servicing setup update"
        'https://support.microsoft.com/en-us/topic/september-2023-windows-7-windows-server-2008-r2-extended-security-update-convenience-rollup-05594f6a-48ae-4704-8fd1-b5fdefb4ee2d

        'Feb 2024: Regionally only Windows 7 (x64) updates.

        Set_UpdateLinks(4528069, "Client and Server/ESU", "Client/ESU")
        Set_UpdateLinks(4567409, "Client and Server/Additions", "Client/Additions")
        'Windows 7 RM Server 2008 R2
        Set_UpdateLinks(4575903, "Client and Server", "Client")

        'NEW for Windows 7 SP1
        Set_UpdateLinks(4578847, "Client and Server/Additions", "Client/Additions")

        'NEW for Windows 7 SP1 and x64 Windows 7 RTM and Server 2008 R2 RTM only
        Set_UpdateLinks(5011649, "Client and Server/not integratable", "Client/not integratable")

        'NEW only for Win. 7 Server V.11.2.8
        Set_UpdateLinks(5013637, "Client and Server/ESU", "Client/ESU")

        ' Last_RollupFix_KB is a variable, so the number registered here is whatever value it
        ' holds when this line runs.
        Set_UpdateLinks(Last_RollupFix_KB, "Client and Server/ESU", "Client/ESU") 'NEW for x86 und x64  V.11.3.3.11
        Set_UpdateLinks(5010798, "Client and Server/ESU/Satisfy WU", "Client/ESU/Satisfy WU")

        ' These 24 numbers match the ones added by the loop at the top. After the merge, each has
        ' Client/embedded folders and cab = True.
        Set_UpdateLinks(3189682001, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682002, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682003, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682004, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682005, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682006, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682007, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682008, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682009, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682010, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682011, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682012, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682013, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682014, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682015, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682016, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682017, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682018, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682019, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682020, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682021, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682022, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682023, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3189682024, "Client/embedded", "Client/embedded")

        ' These four numbers get both folder strings empty. None of them is in the local cab list,
        ' so the merge does not touch them.
        Set_UpdateLinks(9769321027, "", "")
        Set_UpdateLinks(9769321029, "", "")
        Set_UpdateLinks(9769321074, "", "")
        Set_UpdateLinks(9769321155, "", "")


        'Server 8400 Additions chain update  (unter SP1 für  Apr 2016 aufgehoben):
        Set_UpdateLinks(4490628, "Client and Server/not integratable", "Client/not integratable")

        Set_UpdateLinks(2462137, "Client and Server/server or AD LDS", "Client/AD LDS")
        Set_UpdateLinks(2483177, "Server", "")
        Set_UpdateLinks(2539513, "Client and Server/server or AD LDS", "Client/AD LDS")
        Set_UpdateLinks(2549661, "Server", "")

        Set_UpdateLinks(2574819, "Client and Server/Additions", "Client/Additions")
        Set_UpdateLinks(2589154, "Client and Server/server or AD LDS", "Client/AD LDS")

        'Server:
        Set_UpdateLinks(2647644, "Client and Server/server or AD LDS", "Client/AD LDS")
        'found 2018 should be cab  ?? ist in den KBs ??
        Set_UpdateLinks(2718695, "Client and Server/IE10", "Client/IE10")
        ' Sets cab on whichever entry sits at index AnzUpdateLinks after the preceding call. This
        ' line has to stay directly after that Set_UpdateLinks call, or the flag lands on a
        ' different entry.
        Update_Link(AnzUpdateLinks).cab = True
        Set_UpdateLinks(2727994, "Client and Server", "Client")
        Set_UpdateLinks(2790338, "Server/ADFS", "")

        Set_UpdateLinks(2802886, "Client and Server/Additions", "Client/Additions")

        Set_UpdateLinks(2841134, "Client and Server/IE11", "Client/IE11")
        ' Same pattern as above: the flag goes to the entry at AnzUpdateLinks right after the
        ' 2841134 registration.
        Update_Link(AnzUpdateLinks).cab = True

        Set_UpdateLinks(2898851, "Client and Server", "Client")
        Set_UpdateLinks(2898997, "Client and Server/server or AD LDS", "Client/AD LDS")
        Set_UpdateLinks(2900986, "Client and Server", "Client")
        Set_UpdateLinks(2922852, "Client and Server/server or AD LDS", "Client/AD LDS")
        Set_UpdateLinks(3007593, "Server/small server/WSS", "")
        Set_UpdateLinks(3012660, "Client and Server/server or AD LDS", "Client/AD LDS")
        Set_UpdateLinks(3021917, "Client and Server", "Client")

        ' At most one of the three IE branches registers 4018271. The first needs neither IE9 nor
        ' IE10, the second needs IE10 without IE11, and the third needs IE9 without IE10 or IE11.
        ' Example: with only IE11_is_installed True, the first branch runs, skips 3038314 and
        ' registers 4018271 with the IE8 folders.
        If Not IE9_is_installed And Not IE10_is_installed Then
            If Not IE11_is_installed Then Set_UpdateLinks(3038314, "Client and Server/IE8", "Client/IE8") 'unbedingt VOR 4018271 setzen
            Set_UpdateLinks(4018271, "Client and Server/IE8", "Client/IE8")
        End If
        Set_UpdateLinks(3062577, "Server/ADFS/Satisfy WU", "")

        If IE10_is_installed And Not IE11_is_installed Then
            Set_UpdateLinks(4018271, "Client and Server/IE10", "Client/IE10")
        End If
        If IE9_is_installed And Not IE10_is_installed And Not IE11_is_installed Then
            Set_UpdateLinks(4018271, "Client and Server/IE9", "Client/IE9")
        End If

        Set_UpdateLinks(3150220, "Client/embedded", "Client/embedded")
        Set_UpdateLinks(3170735, "Client/embedded", "Client/embedded")

        'Server: 8115:(l  "Keine Servicing Stack im l-code" )
        If Foundation_is_Client Then 'Client Installation
            Set_UpdateLinks(917607, "Client/Additions", "Client/Additions")
        Else
            Set_UpdateLinks(917607, "Server/Additions", "")
        End If

        ' 974408 is registered only when Foundation_is_Server is True. This test does not depend
        ' on the Foundation_is_Client branch above.
        If Foundation_is_Server Then
            Set_UpdateLinks(974408, "Server/ADFS", "")
        End If
        ' 4021918 gets only the second string. It is also in the local cab list, so the merge then
        ' adds cab = True.
        Set_UpdateLinks(4021918, "", "Client/VMdriver")
        Set_UpdateLinks(4054998, "Client and Server", "Client")

        Set_UpdateLinks(4056897, "Client and Server", "Client")

        ' Merge step. For each local number, a linear search over Update_Link(1..AnzUpdateLinks)
        ' looks for the same Nr. k stays 0 when nothing matches, which is unambiguous because the
        ' search never looks at slot 0.
        For i As Integer = 1 To anz
            Dim k As Integer = 0
            For j As Integer = 1 To AnzUpdateLinks
                If Update_Link(j).Nr = UpdateLink(i).Nr Then 'Suche 
                    k = j
                    Exit For
                End If
            Next j
            If k = 0 Then
                ' An unmatched number is appended as it is only if it carries a folder for the
                ' active architecture flag. Otherwise, if cab is set, it is appended with fixed
                ' fallback folders. Every local entry here has cab set and no folders, so each
                ' unmatched one (976902, for example) becomes a new entry with the "OLD for BAD"
                ' strings and cab = True.
                If (Foundation_is_x64 And UpdateLink(i).x64 <> "") Or (Foundation_is_x86 And UpdateLink(i).x86 <> "") Then
                    AnzUpdateLinks += 1
                    Update_Link(AnzUpdateLinks) = UpdateLink(i)
                ElseIf UpdateLink(i).cab Then
                    AnzUpdateLinks += 1
                    Update_Link(AnzUpdateLinks) = UpdateLink(i)
                    Update_Link(AnzUpdateLinks).x86 = "Client/OLD for BAD"
                    Update_Link(AnzUpdateLinks).x64 = "Client and Server/OLD for BAD"
                End If
            Else
                ' A matched number keeps its registered folders unless the local entry brings its
                ' own. cab and gz can only be switched on here, never cleared.
                If UpdateLink(i).x64 <> "" Or UpdateLink(i).x86 <> "" Then Update_Link(k) = UpdateLink(i)
                If UpdateLink(i).cab Then Update_Link(k).cab = True
                If UpdateLink(i).gz Then Update_Link(k).gz = True
            End If
        Next i

        ' Sort setup. The keys are the Nr values of slots 1..N, stored at positions 0..N-1. CabKBs
        ' records each key's slot so the entry can be found again after sorting. ReDim without
        ' Preserve gives fresh arrays of exactly AnzUpdateLinks elements.
        ReDim FoundedKB(AnzUpdateLinks - 1)
        ReDim CabKBs(AnzUpdateLinks - 1)
        ' SortedLinks is sized AnzUpdateLinks + 1 so it can be filled 1-based like Update_Link;
        ' its slot 0 stays a default entry.
        ReDim SortedLinks(AnzUpdateLinks)
        For i As Integer = 0 To AnzUpdateLinks - 1
            FoundedKB(i) = Update_Link(i + 1).Nr
            CabKBs(i) = i + 1
        Next i
        ' Array.Sort(keys, items) reorders CabKBs in step with FoundedKB. Example: Nr values
        ' 922976, 3189682001 and 976902 in slots 1 to 3 give keys [922976, 976902, 3189682001] and
        ' items [1, 3, 2]. Array.Sort is not a stable sort, so entries sharing an Nr could come
        ' out in either order.
        Array.Sort(FoundedKB, CabKBs)      'die zweite spalte wird parallel mit sortiert
        For i As Integer = 1 To AnzUpdateLinks
            ' CInt is needed because CabKBs holds Longs while array indices are Integer. Each
            ' stored slot number lies between 1 and AnzUpdateLinks. In the example, SortedLinks(2)
            ' takes Update_Link(3).
            SortedLinks(i) = Update_Link(CInt(CabKBs(i - 1)))
        Next i

        ' ReDim without Preserve discards the old contents and leaves Update_Link with exactly
        ' AnzUpdateLinks + 1 slots, which is why the sorted copy is made first. Slot 0 is now a
        ' default entry, so the Nr = 1 stored there earlier is gone.
        ReDim Update_Link(AnzUpdateLinks)
        For i As Integer = 1 To AnzUpdateLinks
            ' Copies back in ascending Nr order, so Update_Link(1..AnzUpdateLinks) ends sorted by
            ' number.
            Update_Link(i) = SortedLinks(i)
        Next i

    End Sub

#End Region


End Module
