Imports System.Text
Imports System.IO
Partial Friend Module MainProgram 'BRITENIX_Prog_730 ESU for all E-OS
    ''' <summary>
    ''' Release label of the built-in update list, kept as text; the Double constant on the next
    ''' line is a separate numeric value and is not derived from this text anywhere in this module.
    ''' </summary>
    Public Const Melnetia_Update_List_version As String = "2022-05-10 ESU"
    Public Const Melnetia_Update_List_version_DATE As Double = 3.829646878740571E+16
    Public Const BritenixDownloadUrl As String = "http://tool-site.example/download"
    Public Const BritenixSearchUrl As String = "http://tool-site.example/searchapi1.php?pattern="
    Public Const Update_HistoryUrl As String = "https://support.microsoft.com/help/22801"
    Public Const no_download_link As String = "no download link"
    Public AnzDirectLinks As Integer
    Public Version0 As Version
    Public Pack0 As Package
    ''' <summary>
    ''' Stored as Long, the same type as the KB lists below such as SatisfyWU_Updates, so it
    ''' compares with their entries without conversion.
    ''' </summary>
    Public Const Last_RollupFix_KB As Long = 5014012
    Public Const Last_Rollup_is_preview As Boolean = False
    ''' <summary>
    ''' These are sixteen compile-time flags. Each has a KB..._is_Installed field of the same number
    ''' further down, and only KB4516655 is set False here. Being Private Const, a change needs a
    ''' rebuild and is visible only inside this module.
    ''' </summary>
    Private Const KB4516655_is_Superseded As Boolean = False
    Private Const KB4523206_is_Superseded As Boolean = True
    Private Const KB4531786_is_Superseded As Boolean = True
    Private Const KB4536952_is_Superseded As Boolean = True
    Private Const KB4537829_is_Superseded As Boolean = True
    Private Const KB4550735_is_Superseded As Boolean = True
    Private Const KB4550738_is_Superseded As Boolean = True
    Private Const KB4555449_is_Superseded As Boolean = True
    Private Const KB4562030_is_Superseded As Boolean = True
    Private Const KB4565354_is_Superseded As Boolean = True
    Private Const KB4570673_is_Superseded As Boolean = True
    Private Const KB4580970_is_Superseded As Boolean = True
    Private Const KB4592510_is_Superseded As Boolean = True
    Private Const KB5004378_is_Superseded As Boolean = True
    Private Const KB5006749_is_Superseded As Boolean = True
    Private Const KB5010451_is_Superseded As Boolean = True
    ''' <summary>
    ''' Per-category counters, all starting at 0. Where a counter drives a loop from 1, as
    ''' NumberOfSatisfyWU_Updates does in Set_SatisfyWU_update_flag, it must not exceed the upper
    ''' bound of the array it counts, or the loop throws IndexOutOfRangeException.
    ''' </summary>
    Public NumberOfBeta_updates As Integer
    Public NumberOfIE8_updates As Integer
    Public NumberOfIE9_updates As Integer
    Public NumberOfIE10_updates As Integer
    Public NumberOfIE11_updates As Integer
    Public NumberOfESU_updates As Integer
    Public NumberOfSSU_updates As Integer
    Public NumberOfRollup_updates As Integer
    Public NumberOfRSAT_updates As Integer
    Public NumberOfADLDS_updates As Integer
    Public NumberOfVPC_updates As Integer
    Public NumberOfWIF_updates As Integer
    Public NumberOfWUC_updates As Integer
    '<-------------Embedded ------------>
    Public NumberOfEmbedded_updates As Integer
    Public NumberOfOther_Addition_updates As Integer
    Public NumberOfEmbedded_Inf_packs As Integer
    Public NumberOfEmbedded_Feature_packs As Integer
    '<------------- Server ------------>
    Public NumberOfCluster_updates As Integer
    Public NumberOfMediaServer_updates As Integer
    Public NumberOfiSCSI_TargetDisk_updates As Integer
    Public NumberOfremoteFX_updates As Integer
    Public NumberOfwmp_Network_sharing_updates As Integer
    Public NumberOfHyperV_updates As Integer
    Public NumberOfADFS_updates As Integer
    Public NumberOfBPA_updates As Integer
    Public NumberOfDriver_updates As Integer
    Public NumberOfIIS_updates As Integer
    Public NumberOfNFS_updates As Integer
    Public NumberOfMSMQ_updates As Integer
    Public NumberOfSNMP_updates As Integer
    Public NumberOfSUA_updates As Integer
    Public NumberOfGroupP_updates As Integer
    Public NumberOfVMdriver_updates As Integer
    '<------------- DVD prohibition ------------>
    Public Number_Of_DVD_Prohibition_updates As Integer

    Public Install_time_length_of_input_file As Integer
    Public CancelClicked As Boolean
    Public OKClicked As Boolean
    Public JaClicked As Boolean
    Public NeinClicked As Boolean
    'Wichtige KONSTANTEN:
    Public Const W2008R2 As Integer = 1
    Public Const W2008R2CORE As Integer = 2
    Public Const W7x64 As Integer = 3
    Public Const W7x86 As Integer = 4
    Public Const WMS2011 As Integer = 5
    Public Const W7Ex64 As Integer = 6
    Public Const W7Ex86 As Integer = 7
    Public Const W7Ex64I As Integer = 8
    Public Const W7Ex86I As Integer = 9
    Public Const SBS2011 As Integer = 10
    Public Const WSS2008 As Integer = 11
    Public Const WHS2011 As Integer = 12
    Public Const PosReady7 As Integer = 13
    Public Const ThinPC As Integer = 14
    Public Version_Check_text As String = "check for new version"
    Public MCRIP_path As String = "http://files-mirror.example/x86/"
    Public MCRIP_path_x86 As String = ""
    Public MCRIP_path_x64 As String = ""
    Public BRITENIX_path As String = "http://tool-site.example/hotfix"
    Public Const SystemReadiness As String = "SystemReadiness"
    Public Const WinHelp As String = "WinHelp"
    Public Const Fmapi As String = "Fmapi"
    Public Const MSAgent As String = "MSAgent"
    Public Const NTBackup As String = "NTBackup"
    Public Const BrowserChoice As String = "BrowserChoice"
    Public Const PlatformUpdate As String = "PlatformUpdate"
    Public Const DirectAccess20 As String = "Direct Access 2.0"
    Public Const RDP80 As String = "Remote Desktop Protokol 8.0"
    Public Const RDP81 As String = "Remote Desktop Protokol 8.1"
    Public Const WindowsActivation As String = "WindowsActivation"
    Public Const WinMan30 As String = "WMF 3.0"
    Public Const WinMan40 As String = "WMF 4.0"
    Public Const WinMan50 As String = "WMF 5.0"
    Public Const WinMan51 As String = "WMF 5.1"
    Public Const GetWindowsX As String = "Get Windows X"
    Public Const Telemetry As String = "Telemetry"
    Public Const end_of_support_Notify As String = "eosNotify"
    Public Const ServerAdditions As String = "ServerAdditions"
    Public Const ServerBPA As String = "ServerBPA"
    Public Const EssConnector As String = "2012R2 Esssentials Connector"
    Public Const WorkFolder As String = "Work Folder"
    Public Const LockdownManager As String = "Lockdown Manager"
    Public Const DisableCoreParking As String = "Disable Core Parking"
    ''' <summary>
    ''' The value includes the double quote characters themselves, so it is five characters long.
    ''' </summary>
    Public Const SP2 As String = """SP2"""
    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until a ReDim gives it a size, and indexing
    ''' it before then throws NullReferenceException.
    ''' </summary>
    Public super_ADD() As Integer
    ''' <summary>
    ''' Read by Create_Updater_cmd: when True, the script gets a set Option=/image: line for the DVD
    ''' path, and template pieces 7 to 12 are left out.
    ''' </summary>
    Public DVD_Image As Boolean = False
    Public VHD_Drive As Boolean = False
    Public ESU_Ready As Boolean = False
    Public readd_ALL As Boolean = False
    Public Remove_Staged As Boolean = False
    Public ReADD_Staged As Boolean = False
    'Variables:
    Public Superseded(5500) As Super
    Public Direct_Link(4000) As Update_links
    Public NumberOfOldUpdates As Integer = 0
    Public OldUpdatesThatApply(300) As Long
    Public AnzSuperseded As Integer = 0
    Public AnzUpdateLinks As Integer = 0
    Public NumberOfSpezi As Integer = 0 'Special Updates
    Public PackSpezi(900) As Package
    Public Update_Link(900) As Update_links
    Public DataLines As Integer
    Public NumberOfUpdates_included_in_SP1 As Integer = 0
    Public Updates_included_in_SP1(1000) As Long
    Public NumberOfUpdates_for_RTM As Integer = 0
    Public Updates_for_RTM(200) As Long
    Public NumberOfSatisfyWU_Updates As Integer = 0
    ''' <summary>
    ''' Read by Set_SatisfyWU_update_flag from index 1 to NumberOfSatisfyWU_Updates. A KB listed
    ''' twice marks the same packs twice, with the same end result as listing it once.
    ''' </summary>
    Public SatisfyWU_Updates(200) As Long
    Public NumberOfPermanent_updates As Integer = 0
    Public Permanent_update(50) As Long
    Public NumberOfLP_related_Updates As Integer = 0
    Public LP_related_update(500) As Long
    Public NumberOfLDR_Updates_to_Keep As Integer = 0
    Public LDR_Updates_to_Keep(10) As Long
    Public Beta_Updates(30) As Long
    Public IE8_Updates(100) As Long
    Public IE9_Updates(100) As Long
    Public IE10_Updates(60) As Long
    Public Missing_IE10_PreRequest_Updates As String = ""
    Public IE11_Updates(200) As Long
    Public Missing_IE11_PreRequest_Updates As String = ""
    Public ESU_Updates(200) As Long
    Public ESU_Updates_are_installed As Boolean = False
    Public SSU_Updates(200) As Long
    Public Rollup_Updates(200) As Long
    Public RSAT_Updates(50) As Long
    Public ADLDS_Updates(50) As Long
    Public VPC_Updates(30) As Long
    Public WIF_Updates(30) As Long
    Public WUC_Updates(30) As Long
    Public Embedded_Updates(30) As Long
    Public Other_Addition_Updates(100) As KB_and_Name
    Public Embedded_Inf_packs(500) As String
    Public Embedded_Feature_packs(250) As String
    Public Cluster_Updates(60) As Long
    Public MediaServer_Updates(30) As Long
    Public iSCSI_TargetDisk_Updates(10) As Long
    Public remoteFX_Updates(10) As Long
    Public wmp_Network_sharing_Updates(30) As Long
    Public HyperV_Updates(50) As Long
    Public ADFS_Updates(30) As Long
    Public BPA_Updates(30) As KB_and_Name
    Public Driver_Updates(200) As Long
    Public IIS_Updates(50) As Long
    Public NFS_Updates(30) As Long
    Public MSMQ_Updates(30) As Long
    Public SNMP_Updates(30) As Long
    Public SUA_Updates(30) As Long
    Public GroupP_Updates(50) As Long
    Public VMdriver_Updates(100) As Long
    Public DVD_Prohibition_updates(100) As Long
    Public Last_RollupFix_KB_is_installed As Boolean = False
    Public KB2533552_is_Installed As Boolean = False
    Public KB3020369_is_Installed As Boolean = False
    Public KB3177467_is_Installed As Boolean = False
    Public KB4490628_is_Installed As Boolean = False
    Public KB4516655_is_Installed As Boolean = False
    Public KB4523206_is_Installed As Boolean = False
    Public KB4531786_is_Installed As Boolean = False
    Public KB4536952_is_Installed As Boolean = False
    Public KB4537829_is_Installed As Boolean = False
    Public KB4550735_is_Installed As Boolean = False
    Public KB4550738_is_Installed As Boolean = False
    Public KB4555449_is_Installed As Boolean = False
    Public KB4562030_is_Installed As Boolean = False
    Public KB4565354_is_Installed As Boolean = False
    Public KB4570673_is_Installed As Boolean = False
    Public KB4580970_is_Installed As Boolean = False
    Public KB4592510_is_Installed As Boolean = False
    Public KB5004378_is_Installed As Boolean = False
    Public KB5006749_is_Installed As Boolean = False
    Public KB5010451_is_Installed As Boolean = False
    Public KB5011649_is_Installed As Boolean = False
    Public KB4474419_is_Installed As Boolean = False
    Public KB4016754_is_Installed As Boolean = False
    Public KB2698365_is_Installed As Boolean = False
    Public SP2_is_Installed As Boolean = False
    ''' <summary>
    ''' The initializer copies SP2_is_Installed once, when the module is set up and that field is
    ''' still False. Later changes to SP2_is_Installed do not reach this field.
    ''' </summary>
    Public KB3125574_is_Installed As Boolean = SP2_is_Installed
    Public KB2574819_is_Installed As Boolean = False
    Public KB3046269_is_installed As Boolean = False
    Public KB2603229_is_installed As Boolean = False
    Public Install_2574819 As Boolean = False
    Public KB2781512_version_1_is_installed As Boolean = False
    Public Install_manual_first As Boolean = False
    Public BRITENIX_updates_for_current_System As Boolean = False
    Public dotNet45_is_installed As Boolean = False
    Public dotNet4x_is_installed As Boolean = False
    ''' <summary>
    ''' One of the few state flags here that start True, together with Check_for_superseded; most
    ''' others start False.
    ''' </summary>
    Public Computer_is_in_Domain As Boolean = True
    Public REINSTALL_SP2 As Boolean = False
    Public REMOVE_UPDATE_CHAIN As Boolean = False
    Public Language_pl_PL_is_installed As Boolean = False
    Public WinType(12) As String
    Public anztyps As Integer = 0
    Public TYPEN(100) As BRITENIX_TYPE
    Public Updates_to_Add As Integer = 0
    ''' <summary>
    ''' Read from index 1 to DataLines, so DataLines must not exceed 7000.
    ''' </summary>
    Public PackInput(7000) As Package
    Private Counters_in(60) As Integer
    Private Counters_new(60) As Integer
    Private Counters_remove(60) As Integer
    Private Counters_ADD(60) As Integer
    Public Check_for_superseded As Boolean = True
    Public Check_for_GDR_if_LDR_present As Boolean = False
    Public Open_in_Excel_possible As Boolean = False
    Public Open_in_Notepad_possible As Boolean = False
    Public Open_in_CSVFileView_possible As Boolean = False
    ''' <summary>
    ''' The per-thread arrays below have indexes 0 to 10, so any thread number used to index them
    ''' must stay within that range, whatever MaxNumberofThreads is raised to.
    ''' </summary>
    Public MaxNumberofThreads As Integer = 3
    Public cancel_all_downloads As Integer = 0
    Public show_download_details As String = "FALSE"
    Public Number_of_Threads_Running As Integer = 0
    Public Download_Rates_of_Threads(10) As Long
    Public Download_Ticks_Remaining(10) As TimeSpan
    Public Do_not_check_for_new_version As Boolean = False
    Public Do_not_check_CBS_LOG As Boolean = False
    Public Remove_Preview_SatisfyWU_updates As Boolean = False
    Public USE_cab_Files As Boolean = False
    Public RTM_FILES_FOUND As Boolean = False
    Public Language_installed(100) As Language_type
    Public Number_of_Language_installed As Integer = 0
    Public Language_codes_IE9(100) As Language_type
    Public Language_codes_IE10(110) As Language_type
    Public Language_codes_IE11(110) As Language_type
    Public Number_of_LIPPacks_IE9 As Integer = 0
    Public Number_of_LIPPacks_IE10 As Integer = 0
    Public Number_of_LIPPacks_IE11 As Integer = 0
    Public Number_of_Language_Codes_IE9 As Integer = 0
    Public Number_of_Language_Codes_IE10 As Integer = 0
    Public Number_of_Language_Codes_IE11 As Integer = 0
    Public End_Number_of_Language_Codes_IE10_Hyphenation As Integer = 0
    Public End_Number_of_Language_Codes_IE10_Spelling As Integer = 0
    Public Spanish_Number_of_Language_Codes_IE10_Hyphenation As Integer = 0
    Public End_Number_of_Language_Codes_IE11_Hyphenation As Integer = 0
    Public End_Number_of_Language_Codes_IE11_Spelling As Integer = 0
    Public Spanish_Number_of_Language_Codes_IE11_Hyphenation As Integer = 0
    Public IE9_Language_installed(100) As Language_type
    Public IE9_Number_of_Language_installed As Integer = 0
    Public IE10_Language_installed(100) As Language_type
    Public IE10_Number_of_Language_installed As Integer = 0
    Public IE11_Language_installed(100) As Language_type
    Public IE11_Number_of_Language_installed As Integer = 0
    Public Pending_updates_exists As Boolean = False
    Public Number_of_BAD_input_Packages As Integer = 0
    Public Number_of_BAD_RTM_input_Packages As Integer = 0
    ''' <summary>
    ''' Created when the module is first used. Create_Updater_cmd reads the working folder from
    ''' getout and writes the script path back into getout's Outputfilename box.
    ''' </summary>
    Public getop1 As New Get_Check_Options1()
    Public getop2 As New Get_Check_Options2()
    Public getout As New Get_Output_Options()
    Private Frensh_LP_installed As Boolean = False
    Public English_LP_installed As Boolean = False
    Private English_LP_installedRef As Boolean = False
    Public Foundation_is_Server As Boolean = False
    Public Foundation_is_Client As Boolean = False
    Public Foundation_is_x86 As Boolean = False
    Public Foundation_is_x64 As Boolean = False
    Public Foundation_is_Embedded As Boolean = False 'Embedded W7
    Public Foundation_is_Domain_Controller_Possible As Boolean = False
    Public Foundation_is_small_Server As Boolean = False
    Public FoundationTypeInp As Integer = 0
    Public Foundation_is_WMP_Possible As Boolean = False
    Public Foundation_is_W2008R2 As Boolean = False
    Public Foundation_is_W2008R2CORE As Boolean = False
    Public Foundation_is_W7x64 As Boolean = False
    Public Foundation_is_W7x86 As Boolean = False
    Public Foundation_is_WMS2011 As Boolean = False
    Public Foundation_is_W7Ex64 As Boolean = False
    Public Foundation_is_W7Ex86 As Boolean = False
    Public Foundation_is_W7Ex64I As Boolean = False
    Public Foundation_is_W7Ex86I As Boolean = False
    Public Foundation_is_SBS2011 As Boolean = False
    Public Foundation_is_WSS2008 As Boolean = False
    Public Foundation_is_WHS2011 As Boolean = False
    Public Foundation_is_PosReady7 As Boolean = False
    Public Foundation_is_ThinPC As Boolean = False
    ''' <summary>
    ''' Set_SatisfyWU_update_flag reads IE11_is_installed, then IE10, then IE9, in that priority
    ''' order, so these flags must hold their final values before it runs. IE8_is_installed is not
    ''' consulted there.
    ''' </summary>
    Public IE11_is_installed As Boolean = False
    Public IE10_is_installed As Boolean = False
    Public IE9_is_installed As Boolean = False
    Public IE8_is_installed As Boolean = False
    Public RSAT_is_installed As Boolean = False
    Public ADLDS_is_installed As Boolean = False
    Public ADLDS_7601_is_installed As Boolean = False
    Public VPC_is_installed As Boolean = False
    Public WIF_is_installed As Boolean = False
    Public WUC_is_installed As Boolean = False
    Public WinEmb_MediaCenter_is_installed As Boolean = False
    Public WinEmb_TelnetServer_is_installed As Boolean = False
    Public WinEmb_Keyboard_Filter_is_installed As Boolean = False
    Public WinEmb_EWF_Provider_is_installed As Boolean = False
    Public WinEmb_FBWF_Provider_is_installed As Boolean = False
    Public WinEmb_usbboot_is_installed As Boolean = False
    Public Other_Addition_is_installed As Boolean = False
    Public Other_Addition_Txt As String = ""
    Public SystemReadiness_is_installed As Boolean = False
    Public WinHelp_is_installed As Boolean = False
    Public Fmapi_is_installed As Boolean = False
    Public MSAgent_is_installed As Boolean = False
    Public EssConnector_is_installed As Boolean = False
    Public WorkFolder_is_installed As Boolean = False
    Public LockdownManager_is_installed As Boolean = False
    Public NTBackup_is_installed As Boolean = False
    Public BrowserChoice_is_installed As Boolean = False
    Public DisableCoreParking_is_installed As Boolean = False
    Public PlatformUpdate_is_installed As Boolean = False
    Public DirectAccess20_is_installed As Boolean = False
    Public RDP80_is_installed As Boolean = False
    Public RDP81_is_installed As Boolean = False
    Public RDP81_is_staged As Boolean = False
    Public WinEmb_Tablet_is_installed As Boolean = False
    Public WindowsActivation_is_installed As Boolean = False
    Public WinMan30_is_installed As Boolean = False
    Public WinMan40_is_installed As Boolean = False
    Public WinMan50_is_installed As Boolean = False
    Public WinMan51_is_installed As Boolean = False
    Public GetWindowsX_is_installed As Boolean = False
    Public Telemetry_is_installed As Boolean = False
    Public end_of_support_Notify_is_installed As Boolean = False
    'Server
    Public ServerAddition_is_installed As Boolean = False
    Public ADFS_is_installed As Boolean = False
    Public MediaServer_is_installed As Boolean = False
    Public ServerBPA_is_installed As Boolean = False
    Public ServerBPA_Txt As String = ""
    Public iSCSI_TargetDisk_is_installed As Boolean = False

    ''' <summary>
    ''' Marks updates that must stay installed: entries in SatisfyWU_Updates that are not LDR packs,
    ''' and entries in LDR_Updates_to_Keep that are LDR packs. PackInput (1 to the module's
    ''' DataLines) and PackRef (1 to DataLinesRef) get the same marking. Packs whose KB matches no
    ''' list entry are left as they were.
    ''' </summary>
    Public Sub Set_SatisfyWU_update_flag(ByRef PackRef() As Package, ByRef DataLinesRef As Integer)
        ' The two passes below touch disjoint packs, because the first requires LDR_Pack False and
        ' the second LDR_Pack True. The LDR pass therefore can never undo an IE demotion made in
        ' the first pass.
        Dim x As Integer
        ' Indices start at 1, so NumberOfSatisfyWU_Updates must not exceed 200, the upper bound of
        ' SatisfyWU_Updates.
        For x = 1 To NumberOfSatisfyWU_Updates
            For i = 1 To DataLines
                ' PackInput compares the absolute KB, so an entry stored with a negative KB still
                ' matches. PackRef entries below are compared as stored.
                If Math.Abs(PackInput(i).KB) = SatisfyWU_Updates(x) And PackInput(i).LDR_Pack = False Then
                    ' The flag is set first and may be cleared just after, so a pack ends True
                    ' only if it survives the IE check. Example: with IE11_is_installed False and
                    ' IE10_is_installed True, a matching pack with Is_IE9_update is marked True
                    ' here and reset to False by the IE10 branch.
                    PackInput(i).is_SatisfyWU_update = True
                    ' Only the newest installed IE counts. With IE11 present, IE8, IE9 and IE10
                    ' updates lose the mark; with IE10, IE8 and IE9 do; with IE9, only IE8 does.
                    ' IE11 updates always keep it.
                    If Not PackInput(i).Is_IE11_update Then
                        If IE11_is_installed Then
                            If PackInput(i).Is_IE10_update Or PackInput(i).Is_IE9_update Or PackInput(i).Is_IE8_update Then PackInput(i).is_SatisfyWU_update = False
                        ElseIf IE10_is_installed Then
                            If PackInput(i).Is_IE9_update Or PackInput(i).Is_IE8_update Then PackInput(i).is_SatisfyWU_update = False
                        ElseIf IE9_is_installed Then
                            If PackInput(i).Is_IE8_update Then PackInput(i).is_SatisfyWU_update = False
                        End If
                    End If
                End If
            Next
            ' Mirror of the PackInput pass, so the reference list ends with the same marks. Its
            ' bound is the caller's DataLinesRef, and PackRef must have at least DataLinesRef+1
            ' elements.
            For i = 1 To DataLinesRef
                If PackRef(i).KB = SatisfyWU_Updates(x) And PackRef(i).LDR_Pack = False Then
                    PackRef(i).is_SatisfyWU_update = True
                    If Not PackRef(i).Is_IE11_update Then
                        If IE11_is_installed Then
                            If PackRef(i).Is_IE10_update Or PackRef(i).Is_IE9_update Or PackRef(i).Is_IE8_update Then PackRef(i).is_SatisfyWU_update = False
                        ElseIf IE10_is_installed Then
                            If PackRef(i).Is_IE9_update Or PackRef(i).Is_IE8_update Then PackRef(i).is_SatisfyWU_update = False
                        ElseIf IE9_is_installed Then
                            If PackRef(i).Is_IE8_update Then PackRef(i).is_SatisfyWU_update = False
                        End If
                    End If
                End If
            Next
        Next
        ' LDR packs on the keep list are marked without the IE check. NumberOfLDR_Updates_to_Keep
        ' must stay at or below 10.
        For x = 1 To NumberOfLDR_Updates_to_Keep
            For i = 1 To DataLines
                If Math.Abs(PackInput(i).KB) = LDR_Updates_to_Keep(x) And PackInput(i).LDR_Pack = True Then
                    PackInput(i).is_SatisfyWU_update = True
                End If
            Next
            For i = 1 To DataLinesRef
                If PackRef(i).KB = LDR_Updates_to_Keep(x) And PackRef(i).LDR_Pack = True Then
                    PackRef(i).is_SatisfyWU_update = True
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Returns 1 when every KB in New_updates is found among the Pack entries, 0 when some are
    ''' missing, and -1 when none are found. Not_updated receives the missing KBs joined with ", ".
    ''' An empty New_updates returns 1.
    ''' </summary>
    Public Function test_if_all_newest_updates_are_installed(ByRef Pack() As Package, ByVal DataLines As Long, ByVal New_updates As String, ByRef Not_updated As String) As Integer
        Dim found As Boolean
        Dim number_of_new_updates As Integer
        ' Index 0 stays unused, so New_updates may hold at most 30 KB numbers; a 31st raises
        ' IndexOutOfRangeException.
        Dim new_updates_array(30) As Long
        Dim EndPos As Integer
        Dim OrgPos As Integer
        Dim array_index As Long
        Dim number_not_found As Integer = 0
        test_if_all_newest_updates_are_installed = -1
        number_of_new_updates = 0
        Not_updated = ""
        ' Val ignores spaces and returns 0 for text without leading digits. So "5014012, 5013999"
        ' yields 5014012 and 5013999, an empty item between two commas is searched as KB 0, and a
        ' trailing comma adds nothing.
        While (Len(New_updates) > 0)
            ' InStr is 1-based and returns 0 when no comma remains, which stores the last piece
            ' and ends the split. Example: "5014012,5013999" gives EndPos 8, stores
            ' Val("5014012"), and carries on with "5013999".
            EndPos = InStr(New_updates, ",")
            number_of_new_updates = number_of_new_updates + 1
            If EndPos = 0 Then 'nicht found:
                new_updates_array(number_of_new_updates) = Val(New_updates)
                Exit While
            Else
                new_updates_array(number_of_new_updates) = Val(Mid(New_updates, 1, EndPos - 1))
            End If
            ' New_updates is passed ByVal, so trimming it here does not change the caller's
            ' string.
            New_updates = Mid(New_updates, EndPos + 1)
        End While
        ' Each requested KB is looked up by a linear scan of Pack from 1 to DataLines, so Pack
        ' must have at least DataLines+1 elements or the scan throws.
        For OrgPos = 1 To number_of_new_updates
            found = False
            ' This DataLines is the parameter, not the module field of the same name.
            For array_index = 1 To DataLines
                ' Packs added from the reference list do not count as installed. The KB is
                ' compared as stored, so a negative entry never matches here.
                If Pack(array_index).KB = new_updates_array(OrgPos) And Pack(array_index).Is_added_from_Ref = False Then found = True : Exit For
            Next
            ' Missing KBs are appended in input order, converted from Long to text. Example: Pack
            ' holds 5014012 but not 5013999 for the input above, so number_not_found becomes 1,
            ' Not_updated becomes "5013999", and the result is 0.
            If Not found Then
                number_not_found = number_not_found + 1
                If Not_updated = "" Then
                    Not_updated = new_updates_array(OrgPos)
                Else
                    Not_updated = Not_updated & ", " & new_updates_array(OrgPos)
                End If
            End If
        Next
        ' -1 is returned when none of the listed KBs is found, whether the input uses ", " or ","
        ' between numbers. For example, "5014012,5013999" with neither present gives -1.
        Select Case number_not_found
            Case 0
                test_if_all_newest_updates_are_installed = 1
            ' Case 0 is tested before this one, which is why an empty input, where both counts are
            ' 0, yields 1. A KB listed twice counts twice on each side, so "5013999,5013999" with
            ' that KB missing gives 2 of 2 and returns -1.
            Case number_of_new_updates
                test_if_all_newest_updates_are_installed = -1
            Case Else
                test_if_all_newest_updates_are_installed = 0
        End Select
    End Function
    ''' <summary>
    ''' Deletes the file if it exists; a missing file is not an error.
    ''' </summary>
    Public Sub delete_file(ByVal filename_and_path As String)
RepeatOperation:
        Try
            ' The existence check keeps a missing file out of the Catch, so only a failed delete
            ' of an existing file can lead to the prompt.
            If My.Computer.FileSystem.FileExists(filename_and_path) Then My.Computer.FileSystem.DeleteFile(filename_and_path)
        Catch ex As Exception
            ' Only error 57 prompts. Retry repeats the delete until it succeeds, and Cancel ends
            ' the whole program through End. Any other exception is caught with no message, and
            ' the file may remain.
            If Err.Number = 57 Then
                ' Err is filled from the caught exception inside the Catch block, which is why
                ' Err.Number can be tested here instead of the exception object.
                Dim response As MsgBoxResult = MsgBox(Err.Description & vbCrLf & vbCrLf, MsgBoxStyle.Question + MsgBoxStyle.RetryCancel)
                If response = vbRetry Then ' User chose Retry.
                    GoTo RepeatOperation ' Try the operation again.
                Else
                    End
                End If
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes update_&lt;type&gt;.cmd into the working folder from an embedded template. A set
    ''' Work_Folder line replaces template piece 6, and in image mode a set Option line is added,
    ''' with BEL and pause lines closing the script.
    ''' </summary>
    Public Sub Create_Updater_cmd(ByVal type As String, ByVal DVD_PATH As String)
        Dim Path_file_with_path As StreamWriter = Nothing
        Dim asciiEncoding As New System.Text.ASCIIEncoding()
        Dim content() As String
        Dim response As Integer
        getout.Outputfilename.Text = getout.Working_Folder.Text & "\update_" & type & ".cmd"
        ' Only "Normal" and "Manual" select their own templates. Any other value, including an
        ' empty string, falls through to Update_LDR.
        If type = "Normal" Then
            ' Splitting on CR only means each piece after the first keeps the LF that followed a
            ' CR in the template text.
            content = My.Resources.Update_Normal.Split(ControlChars.Cr)
        ElseIf type = "Manual" Then
            content = My.Resources.Update_Manual.Split(ControlChars.Cr)
        Else
            content = My.Resources.Update_LDR.Split(ControlChars.Cr)
        End If
        If content.Length = 0 Then Exit Sub
        ' The working folder is made first, because both the type subfolder and the script file go
        ' inside it. CreateDirectory also creates any missing parent folders.
        If Not My.Computer.FileSystem.DirectoryExists(getout.Working_Folder.Text) Then
            My.Computer.FileSystem.CreateDirectory(getout.Working_Folder.Text)
        End If
        ' Creates a subfolder named after type beside the script.
        If Not My.Computer.FileSystem.DirectoryExists(getout.Working_Folder.Text & "\" & type) Then
            My.Computer.FileSystem.CreateDirectory(getout.Working_Folder.Text & "\" & type)
        End If
RepeatOperation:
        Try
            ' Append is False, so an existing script is overwritten. ASCIIEncoding writes every
            ' character above 127 as '?', including any such character in the working folder path.
            Path_file_with_path = My.Computer.FileSystem.OpenTextFileWriter(getout.Outputfilename.Text, False, asciiEncoding)
        Catch ex As Exception
            ' Same rule as in delete_file for error 57: Retry reopens the file, and Cancel ends the
            ' whole program through End. Any other exception is passed on to the caller.
            If Err.Number = 57 Then
                ' response holds the MsgBox result here and is then reused as the line counter in
                ' the loops below.
                response = MsgBox(Err.Description & vbCrLf & vbCrLf, MsgBoxStyle.Question + MsgBoxStyle.RetryCancel)
                If response = vbRetry Then ' User chose Retry.
                    GoTo RepeatOperation ' Try the operation again.
                Else
                    End
                End If
            Else
                ' Throw with no argument passes on the same exception with its original stack
                ' trace.
                Throw
            End If
        End Try
        ' Template pieces 0 to 5 are copied unchanged. The template must have at least six pieces,
        ' or content(5) throws IndexOutOfRangeException.
        For response = 0 To 5
            Path_file_with_path.WriteLine(content(response))
        Next
        ' This line takes the place of template piece 6, which neither branch below writes. The
        ' folder path is inserted unquoted, exactly as it appears in getout's Working_Folder box.
        Path_file_with_path.WriteLine("        set Work_Folder=" & getout.Working_Folder.Text)
        If Not DVD_Image Then
            ' In the normal case, every piece from 7 to the end of the template follows the
            ' Work_Folder line.
            For response = 7 To content.Length - 1
                Path_file_with_path.WriteLine(content(response))
            Next
        Else
            ' In the image case, the Option line points the script at DVD_PATH. Copying then
            ' resumes at PosReady7, whose value is 13, so template pieces 7 to 12 are not written.
            Path_file_with_path.WriteLine("        set Option=/image:" & DVD_PATH)
            For response = PosReady7 To content.Length - 1
                Path_file_with_path.WriteLine(content(response))
            Next
        End If
        ' Chr(7) is the BEL control character, so the console beeps when this line is echoed.
        Path_file_with_path.WriteLine("        echo    " & type & " updates are installed" & Chr(7))
        ' The pause keeps the console window open until a key is pressed.
        Path_file_with_path.WriteLine("        pause")
        ' Close flushes the buffered ASCII text and releases the file, so a later call for the
        ' same type can reopen and overwrite it.
        Path_file_with_path.Close()
    End Sub
End Module
