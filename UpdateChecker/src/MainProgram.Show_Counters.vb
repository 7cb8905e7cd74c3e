' Counts the packages shown in the summary window by category and writes those counts into text
' boxes on the getop1 and getop2 forms. Cal_counters clears the shared counter arrays and then
' walks rows 1 to Datalines of the package array. It adds each row to slot 0 and to every category
' slot its flags select. A second pass pairs each LDR row whose name holds "BF_" with its base
' package and counts the pair into slot 52. show_counters then reads the slots in the same order,
' so the slot sequence in both methods must stay in step. Two helpers run a program and return its
' exit code, and split a gzip-compressed reference byte array into lines.
Option Strict Off
Imports System.Net.WebClient
Imports System.IO
Imports System.IO.Compression

Partial Module MainProgram

    ''' <summary>
    ''' Fills the four shared counter arrays and then calls show_counters. Nothing is returned, so
    ''' the arrays are the only output. PackInput is read from index 1 up to Datalines; index 0 is
    ''' never touched here.
    ''' </summary>
    Public Sub Cal_counters(ByRef PackInput() As Package, Datalines As Long)
        'Calculate the counters for selected Packages the summary window

        Dim x1, x2, x3, x4, status As Integer          'x1 added package, x2 removed package, x3 package in inventory, x4 package added from reference
        ' x is the slot index handed to add_counters. Its position in the chain of checks below
        ' decides which slot each flag feeds.
        Dim x As Integer = 0
        Dim i As Integer = 0

        Dim j As Integer
        Dim Package_found As Boolean
        Dim l As Long
        Dim Idx As Long
        Dim First_pos As Long
        Dim Found_count As Long

        ' The reset runs from i (which is 0) up to the length of Counters_ADD, so Counters_in,
        ' Counters_new and Counters_remove must have at least as many slots as Counters_ADD.
        For j = i To Counters_ADD.Length - 1                                                                             'reset the counters
            Counters_ADD(j) = 0
            Counters_in(j) = 0
            Counters_new(j) = 0
            Counters_remove(j) = 0
        Next

        ' When Datalines is 0 or less neither pass runs, and show_counters displays all zeros.
        For l = 1 To Datalines                                                                                        'loop through all packages shown

            With PackInput(l)
                Package_found = False                                                                                 'reset the flag that a package was found

                ' A row marked "REMOVE/ADD" contains both words, so it gets x1 = 1 and x2 = 1
                ' together.
                If .StatusOfPack.Contains("ADD") Then x1 = 1 Else x1 = 0
                If .StatusOfPack.Contains("REMOVE") Then x2 = 1 Else x2 = 0                                           'add the status: add counters

                If .Is_added_from_Ref = True Then x3 = 0 : x4 = 1 Else x3 = 1 : x4 = 0                                'Is the package in the inventory (1) or from reference (0)
                ' x starts again at 0 for every row, so a given flag always lands in the same slot
                ' whatever package is being read.
                x = 0                                                                                                 'reset index

                ' Slot 0 receives every row and is the grand total that show_counters puts into
                ' DataLinesOut, New_NUM and Removed_NUM.
                add_counters(x, x3, x4, x1, x2, True) : x += 1                                                        'adds the values of the package into the appropriate counter position based on the status 1st parameter = type index, 2nd is package in inventory , 3rd package added from ref, 4th new package, 5th package removed, 6the package found parameter
                ' Slot 1 counts LDR rows. It does not set Package_found, so an LDR row with no
                ' other category also falls into slot 50.
                If .LDR_Pack = True Then add_counters(x, x3, x4, x1, x2, True)                                                        'LDR GDR
                x += 1
                ' Slot map from here on: IE8 2, IE9 3, IE10 4, IE11 5, RSAT 6 and so on, one slot
                ' per check, up to Telemetry 48, superseded 49, uncategorised 50 and slot 51 at
                ' the end of the chain.
                If .Is_IE8_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_IE9_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_IE10_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_IE11_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                ' Some categories count only when the Foundation flags agree. For example, an RSAT
                ' row on a server foundation skips slot 6 and, unless another category matches,
                ' ends up in slot 50.
                If .Is_RSAT_update = True And Foundation_is_Server = False Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_ADLDS_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_VPC_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_WIF_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_WUC_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_ADFS_update = True And Foundation_is_Server = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_MediaServer_update = True And Foundation_is_Server = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_BPA_update = True And Foundation_is_Server = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                ' These checks compare one name field with different constants, unlike the boolean
                ' flags, so a row can land in only one of these name slots as long as the
                ' constants differ.
                If .Is_Other_Addition_name = SystemReadiness Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = WinHelp Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = Fmapi Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = MSAgent Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = NTBackup Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = BrowserChoice Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = WindowsActivation Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = GetWindowsX Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = WinMan30 Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Cluster_update = True And Foundation_is_Server = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = PlatformUpdate Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Driver_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Embedded_update = True And Foundation_is_Embedded Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_HyperV_update = True And Foundation_is_Server = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_IIS_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_MSMQ_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_NFS_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                ' The parentheses make the RemoteFx slot count when either of the two W2008R2
                ' foundation flags is set.
                If .Is_RemoteFx_update = True And (Foundation_is_W2008R2 Or Foundation_is_W2008R2CORE) Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_SNMP_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_SUA_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_wmp_Network_sharing_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_GroupP_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_VMdriver_update = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = DirectAccess20 Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_iSCSI_TargetDisk_update = True And Foundation_is_Server = True Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = RDP80 Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = EssConnector Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = WorkFolder Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = LockdownManager Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = RDP81 Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = WinMan40 Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = WinMan50 Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = WinMan51 Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = SP2 Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                If .Is_Other_Addition_name = Telemetry Then add_counters(x, x3, x4, x1, x2, True) : Package_found = True
                x += 1
                ' Slot 49. Superseded does not set Package_found, so a row that is only superseded
                ' counts in both slot 49 and slot 50.
                If .Is_Superseded = True Then add_counters(x, x3, x4, x1, x2, True)                          'superseeded
                x += 1
                ' Slot 50 takes rows that matched none of the category checks from slot 2 to slot
                ' 48. The False sixth argument marks that no category was found.
                If Package_found = False Then add_counters(x, x3, x4, x1, x2, False)                         'pure, no  selected category or not superseded
                x += 1
                ' Slot 51. show_counters steps over slot 51 in both display modes.
                If .is_SatisfyWU_update = True Then add_counters(x, x3, x4, x1, x2, True)                    'Satisfies WU Company Architecture
            End With
        Next
        ' After the last row x is 51, so this makes it 52, the slot for BF/LDR pairs that
        ' show_counters writes to GDRLDR_NUM.
        x += 1
        ' This second pass must come after the first, because it relies on x already being set to
        ' 52 and adds to counters the first pass has filled.
        For l = 1 To Datalines                                                                                        'loop through all packages shown
            With PackInput(l)
                If .LDR_Pack = True Then                                                                              'check for BF packages
                    Dim BF_base As String = ""
                    Dim base As Long
                    ' InStr is 1-based and returns 0 when "BF_" is absent. It finds the first
                    ' occurrence anywhere in the name.
                    base = InStr(.Name, "BF_")                                                                        'find pack "BF_something"
                    If base > 0 Then                                                                                  'found "BF_something"
                        ' Converts to the 0-based position that String.Remove expects. "BF_Foo"
                        ' gives InStr 1, then Remove(0,3), giving "Foo". "X_BF_Foo" gives InStr 3,
                        ' then Remove(2,3), giving "X_Foo".
                        BF_base = .Name.Remove(base - 1, 3)                                                           'delete "BF_"
                        ' The search starts no more than 30 rows above the current row and never
                        ' before row 1: row 10 starts at 1, row 45 at 15. The partner must match
                        ' the stripped name together with this row's KB, version text and release
                        ' type.
                        Idx = FindFirst(.KB, BF_base, .VersionText, .ReleaseType,
                                        PackInput, Math.Max(1, l - 30), Datalines, First_pos, Found_count)
                        ' Idx is used as the partner row's index only when Found_count is above
                        ' zero.
                        If Found_count > 0 Then                                                                   'found "SOMETHING"
                            Dim l1 As String = .StatusOfPack
                            Dim l2 As String = PackInput(Idx).StatusOfPack
                            ' Clears the flags left over from the first pass or from the previous
                            ' pair, so only the pair rules below set them.
                            x4 = 0 : x3 = 0 : x1 = 0 : x2 = 0
                            ' When both rows are "REMOVE/ADD", all four flags are set. The next
                            ' two lines turn both statuses into "OK" so the REMOVE tests below do
                            ' not see them again.
                            If l1 = "REMOVE/ADD" And l2 = "REMOVE/ADD" Then x3 = 1 : x4 = 1 : x1 = 1 : x2 = 1
                            If l1 = "REMOVE/ADD" Then l1 = "OK"
                            If l2 = "REMOVE/ADD" Then l2 = "OK"
                            ' Both rows come from the inventory. For example, l1 = "REMOVE" and l2
                            ' = "OK" give x3 = 1 and x2 = 1.
                            If .Is_added_from_Ref = False And PackInput(Idx).Is_added_from_Ref = False Then       'add status REMOVEs
                                x3 = 1
                                If l1.Contains("REMOVE") Or l2.Contains("REMOVE") Then x2 = 1
                            End If
                            ' Both rows come from the reference. The pair counts as new, and it
                            ' also counts as an addition only if neither row is being removed.
                            If .Is_added_from_Ref = True And PackInput(Idx).Is_added_from_Ref = True Then         'new row" counter - both packs new
                                x4 = 1                                                                            'market new
                                If (l1.Contains("REMOVE") = False And l2.Contains("REMOVE") = False) Then x1 = 1  'don't add status ADDs for removed rows
                            End If
                            ' x3 and x4 are still 0 here when one row comes from the inventory and
                            ' the other from the reference. Then only the ADD flag can be set, and
                            ' only if neither row is being removed.
                            If x4 = 0 And x3 = 0 Then
                                If l1.Contains("REMOVE") = False And l2.Contains("REMOVE") = False Then x1 = 1
                            End If
                            ' One call per BF row that found a partner, so each pair is counted
                            ' from the BF row's side into slot 52.
                            add_counters(x, x3, x4, x1, x2, True)                                               'add the rows for LDR and BF pack
                        End If
                    End If
                End If
            End With
        Next

        ' The display is refreshed straight after the recalculation, so the text boxes always show
        ' the counts just computed.
        show_counters()
    End Sub

    ''' <summary>
    ''' Builds "in +add -remove" for one slot, for example Counters_in 5, Counters_ADD 2 and
    ''' Counters_remove 1 give "5 +2 -1". Because index is ByRef, the caller's variable moves to the
    ''' next slot, so repeated calls with the same variable walk through the slots in order.
    ''' </summary>
    Public Function CounterString(ByRef index As Integer) As String 'makes out of the counters the string for an entry in the checkoptions2, TextBox values
        If index = 49 Or index = 48 Or index = 46 Then
            CounterString = CStr(Counters_in(index)) & " +" & CStr(Counters_ADD(index)) & " -" & CStr(Counters_remove(index))
        Else
            CounterString = CStr(Counters_in(index)) & " +" & CStr(Counters_ADD(index)) & " -" & CStr(Counters_remove(index))
        End If
        'index ++
        index += 1

    End Function

    ''' <summary>
    ''' Reads only the shared counter arrays, so it must run after Cal_counters has filled them. Its
    ''' sequence of assignments must follow the slot order set in Cal_counters.
    ''' </summary>
    Public Sub show_counters() 'Convert the counters into the labels for the summary screen
        ' t keeps its value across calls. It is loaded from DataLinesOut only while it is still 0,
        ' so later calls keep that first value even though DataLinesOut is overwritten below.
        Static t As Long

        ' Val reads the leading number of the text and gives 0 for text that is not numeric. In
        ' that case t stays 0 and is read again on the next call.
        If t = 0 Then t = CLng(Val(getop2.DataLinesOut.Text))
        Dim i As Integer
        i = 0

        ' When the button text is anything other than "Show Details", each category shows "in +add
        ' -remove". Otherwise the Else branch shows net counts in the same text boxes.
        If getop2.ShowTotal.Text <> "Show Details" Then            'check for Show Detailed info
            'sum up the counts
            getop2.Output_Text.Text = "after Cleanup :"
            ' Net rows left after cleanup. For example, 100 in, 5 added and 12 removed show 93.
            getop2.DataLinesOut.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            getop2.New_NUM.Text = CStr(Counters_ADD(i))
            getop2.Removed_NUM.Text = CStr(Counters_remove(i))

            ' Moves to slot 1, which holds the LDR count from the first pass, and shows it in
            ' BF_NUM.
            i += 1
            ' Each CounterString call advances i, so the order of these statements is the slot
            ' order: 1 goes to BF_NUM, 2 to IE8 and so on up to 48 for Telemetry.
            getop2.BF_NUM.Text = CounterString(i)
            getop1.IE8_TEXT.Text = CounterString(i)
            getop1.IE9_TEXT.Text = CounterString(i)
            getop1.IE10_TEXT.Text = CounterString(i)
            getop1.IE11_TEXT.Text = CounterString(i)
            getop1.RSAT_TEXT.Text = CounterString(i)
            getop1.ADLDS_TEXT.Text = CounterString(i)
            getop1.VPC_TEXT.Text = CounterString(i)
            getop1.WIF_TEXT.Text = CounterString(i)
            getop1.WUC_TEXT.Text = CounterString(i)
            getop1.ADFS_TEXT.Text = CounterString(i)
            getop1.MediaServer_TEXT.Text = CounterString(i)
            getop1.ServerBPA_TEXT.Text = CounterString(i)
            getop1.SystemReadiness_TEXT.Text = CounterString(i)
            getop1.WinHelp_TEXT.Text = CounterString(i)
            getop1.Fmapi_TEXT.Text = CounterString(i)
            getop1.MSAgent_TEXT.Text = CounterString(i)
            getop1.NTBackup_TEXT.Text = CounterString(i)
            getop1.BrowserChoice_TEXT.Text = CounterString(i)
            getop1.WindowsActivation_TEXT.Text = CounterString(i)
            getop1.GetWindowsX_TEXT.Text = CounterString(i)
            getop1.WinMan30_TEXT.Text = CounterString(i)
            getop2.Cluster_NUM.Text = CounterString(i)
            getop1.PlatformUpdate_TEXT.Text = CounterString(i)
            getop2.Driver_NUM.Text = CounterString(i)
            getop2.Embedded_NUM.Text = CounterString(i)
            getop2.HyperV_NUM.Text = CounterString(i)
            getop2.IIS_NUM.Text = CounterString(i)
            getop2.MSMQ_NUM.Text = CounterString(i)
            getop2.NFS_NUM.Text = CounterString(i)
            getop2.remoteFX_NUM.Text = CounterString(i)
            getop2.SNMP_NUM.Text = CounterString(i)
            getop2.SUA_NUM.Text = CounterString(i)
            getop2.WMP_NUM.Text = CounterString(i)
            getop2.GroupP_NUM.Text = CounterString(i)
            getop2.VMdriver_NUM.Text = CounterString(i)
            getop1.DirectAccess20_TEXT.Text = CounterString(i)
            getop1.iSCSI_TargetDisk_TEXT.Text = CounterString(i)
            getop1.RDP80_TEXT.Text = CounterString(i)
            getop1.EssConnector_TEXT.Text = CounterString(i)
            getop1.WorkFolder_TEXT.Text = CounterString(i)
            getop1.LockdownManager_TEXT.Text = CounterString(i)
            getop1.RDP81_TEXT.Text = CounterString(i)
            getop1.WinMan40_TEXT.Text = CounterString(i)
            getop1.WinMan50_TEXT.Text = CounterString(i)
            getop1.WinMan51_TEXT.Text = CounterString(i)
            getop1.SP2_TEXT.Text = CounterString(i)
            getop1.Telemetry_TEXT.Text = CounterString(i)
            ' Slot 49 for superseded rows and slot 50 for uncategorised rows. After the NoCat call
            ' i is already 51.
            getop2.Superseded_NUM.Text = CounterString(i)
            getop2.NoCat_NUM.Text = CounterString(i)
            ' Steps over slot 51, so GDRLDR_NUM gets slot 52, the BF pair count.
            i += 1
            getop2.GDRLDR_NUM.Text = CounterString(i)

            'little bit different
        Else
            ' Same slots as the branch above, but i is moved forward explicitly and each box gets
            ' in + add - remove as a single number.
            getop2.Output_Text.Text = "after Cleanup :"
            getop2.DataLinesOut.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            getop2.New_NUM.Text = CStr(Counters_ADD(i))
            getop2.Removed_NUM.Text = CStr(Counters_remove(i))
            i += 1
            ' Slot 1 net, for example 4 in, 1 added and 2 removed show 3.
            getop2.BF_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.IE8_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.IE9_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.IE10_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.IE11_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.RSAT_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.ADLDS_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.VPC_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.WIF_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.WUC_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.ADFS_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.MediaServer_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.ServerBPA_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.SystemReadiness_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.WinHelp_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.Fmapi_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.MSAgent_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.NTBackup_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.BrowserChoice_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.WindowsActivation_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.GetWindowsX_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.WinMan30_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop2.Cluster_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.PlatformUpdate_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop2.Driver_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop2.Embedded_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop2.HyperV_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop2.IIS_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop2.MSMQ_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop2.NFS_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop2.remoteFX_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop2.SNMP_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop2.SUA_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop2.WMP_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop2.GroupP_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop2.VMdriver_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.DirectAccess20_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.iSCSI_TargetDisk_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.RDP80_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.EssConnector_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.WorkFolder_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.LockdownManager_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.RDP81_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.WinMan40_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.WinMan50_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.WinMan51_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            ' SP2 shows its net count, e.g. a net count of 3 is shown as 3.
            getop1.SP2_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop1.Telemetry_TEXT.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop2.Superseded_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
            getop2.NoCat_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1      'For DiiCheckBox
            i += 1
            ' Slot 52 holds the pair counts from the second pass of Cal_counters. The two
            ' increments above step over slot 51, as the other branch does.
            getop2.GDRLDR_NUM.Text = CStr(Counters_in(i) + Counters_ADD(i) - Counters_remove(i))
            i += 1
        End If
        ' Update redraws the invalidated parts of both forms at once, so the new numbers appear
        ' even while the calling code keeps the UI thread busy.
        getop1.Update()
        getop2.Update()

    End Sub

    Public Function ShellWithErrorLevelCode(ByVal ProcessPath As String, Arguments As String) As Integer 'run a program and wait to finish with a hidden window, get back the Exit_code
        Try
            Dim NewProcess As New Process()
            NewProcess.StartInfo.Arguments = Arguments
            NewProcess.StartInfo.FileName = ProcessPath
            ' The window style asks for the started program's window to be hidden.
            NewProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
            NewProcess.Start()
            ' Blocks the calling thread with no timeout, so a program that never exits stops the
            ' caller here.
            NewProcess.WaitForExit()
            ' The exit code is read before Close, because it can no longer be read once the
            ' process object is closed.
            ShellWithErrorLevelCode = NewProcess.ExitCode
            NewProcess.Close()
        Catch
            ' Any exception returns 0, the same value as a normal exit code of 0, so the return
            ' value alone cannot show whether the launch failed.
            ShellWithErrorLevelCode = 0
        End Try
    End Function

    ''' <summary>
    ''' Decompresses a gzip byte array in memory and returns its text lines without their line
    ''' endings, one element per line.
    ''' </summary>
    Public Function Decrompress_Ref(ByRef Reference_file() As Byte) As String()
        ' Room for 2001 lines (0 to 2000). A line beyond that throws IndexOutOfRangeException at
        ' the assignment in the loop, and nothing here catches it.
        Dim Out_string(2000) As String

        Dim strm As New MemoryStream(Reference_file)
        Dim decStrm As New GZipStream(strm, CompressionMode.Decompress)
        Dim reader As New StreamReader(decStrm)

        ' Starting at -1 puts the first line in slot 0 and leaves Lnx as the index of the last
        ' line read.
        Dim Lnx As Integer = -1                                  'creates strings to put in the form NB: MUST be preserved
        While Not reader.EndOfStream()
            Lnx += 1
            Out_string(Lnx) = reader.ReadLine
        End While
        ' Closing the StreamReader also closes the GZipStream and the MemoryStream underneath it.
        reader.Close()
        ' Shrinks the array to Lnx + 1 elements: 3 lines give Lnx 2 and a length of 3, and empty
        ' input leaves Lnx at -1, which gives a zero-length array.
        ReDim Preserve Out_string(Lnx)                 'Clean the unused memory

        Return Out_string
    End Function

End Module
