Partial Module DownloadLinks

    ''' <summary>
    ''' Returns the local file name for one package. tmp starts as Pack.filename. A first Select on
    ''' the absolute KB may replace it with a fixed name, or with a name from Set_Revision that
    ''' depends on the platform or on VersionText. A second Select, run only for file names starting
    ''' with "PCI", may then overwrite that result. Each comparison of VersionText is an exact
    ''' string match, so a version not listed for its KB keeps the plain name.
    ''' </summary>
    Public Function Set_Filename(ByRef Pack As Package, Optional stop_here As Boolean = False) As String

        ' Taking Pack.filename as the default means any KB or version without a rule below returns
        ' the name unchanged. No branch needs to set tmp for the plain case.
        Dim tmp As String = Pack.filename
        Dim ex As String = ""
        Dim stophere As Integer

        ' Math.Abs makes a negative KB select the same entry as its positive value.
        Select Case Math.Abs(Pack.KB)

            ' The server name is fixed and always says x64, whatever Foundation_is_x64 holds. The
            ' version is not checked for this KB either.
            Case 917607
                ' On non-server foundations this KB keeps Pack.filename.
                If MainProgram.Foundation_is_Server Then tmp = "Windows6.1-KB917607-x64-server.msu"

            Case 955484
                ' In this and similar cases the empty branch marks the version that keeps the
                ' plain file name, and only the later version gets a suffix, so the two releases
                ' end up with different file names.
                If Pack.VersionText = "6.1.7601.17514" Then
                End If
                ' The version must match in full. For example, "6.1.7601.23403" gets the -r2
                ' ending, while "6.1.7601.23404" matches neither If and keeps Pack.filename.
                If Pack.VersionText = "6.1.7601.23403" Then
                    ' This KB is a .cab, so the old and new endings passed to Set_Revision name
                    ' .cab rather than .msu. Every other call here likewise passes the ending the
                    ' file has.
                    tmp = Set_Revision(Pack.filename, ".cab", "-r2.cab")
                End If
            Case 958559
                If Pack.VersionText = "7.1.7600.16393" Then
                End If
                If Pack.VersionText = "7.1.7601.17514" Then
                    ' The later build takes a RefreshPkg ending instead of a revision number, so
                    ' its name differs from the 7.1.7600.16393 release.
                    tmp = Set_Revision(Pack.filename, ".msu", "-RefreshPkg.msu")
                End If
            Case 958830
                If Pack.VersionText = "6.1.7600.16385" Then
                End If
                If Pack.VersionText = "6.1.7601.17514" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-RefreshPkg.msu")
                End If

            Case 976932
                ' The fixed name depends only on the platform bit width; Pack.filename and the
                ' version are ignored.
                If MainProgram.Foundation_is_x64 Then
                    ' The name is fixed here, so a changed file name for this KB in the update
                    ' list has no effect on the result.
                    tmp = "Windows6.1-KB976932-x64.exe"
                Else
                    tmp = "Windows6.1-KB976932-x86.exe"
                End If

            Case 970985
                ' VersionText may carry a text tag, and it must match in full, tag included.
                If Pack.VersionText = "7.1.7600.16564-old" Then
                End If
                ' Only the untagged version gets -r2. So "7.1.7600.16564-old" returns
                ' Pack.filename, and "7.1.7600.16564" returns the -r2 name.
                If Pack.VersionText = "7.1.7600.16564" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If
            Case 981111
                If Pack.VersionText = "6.1.7600.16421" Then
                End If
                If Pack.VersionText = "6.1.7600.16422" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If

            ' Both KBs get the beta2 ending whatever their version.
            Case 999158, 999159
                tmp = Set_Revision(Pack.filename, ".msu", "-beta2.msu")

            ' Each beta build gets its own number, and the final 7.1.7601.16398 keeps the plain
            ' name.
            Case 2506143
                ' The Ifs are separate tests, not ElseIf. Each compares against a different
                ' literal, so at most one of them can match a given VersionText.
                If Pack.VersionText = "7.1.7601.93" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-beta1.msu")
                End If
                If Pack.VersionText = "7.1.7601.159" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-beta2.msu")
                End If
                If Pack.VersionText = "7.1.7601.195" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-beta3.msu")
                End If
                If Pack.VersionText = "7.1.7601.253" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-beta4.msu")
                End If
                If Pack.VersionText = "7.1.7601.16398" Then
                End If

            Case 2527626
                ' This name is fixed and always says X64. The platform and the version are not
                ' checked.
                tmp = "SBS2011-KB2527626-X64-ENU.exe"

            Case 2545698
                If Pack.VersionText = "6.1.1.3" Then
                End If
                If Pack.VersionText = "6.1.1.5" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If

            Case 2600333
                ' This and the next two WSSG cases, and the one for 2796170, each return a fixed
                ' X64 cab name and ignore Pack.filename.
                tmp = "WSSG-KB2600333-X64-ENU.cab"
            Case 2652984
                tmp = "WSSG-KB2652984-X64-ENU.cab"
            ' The three betas take -beta1 to -beta3, 7.1.7601.17932 keeps the plain name, and the
            ' later 7.1.7601.18340 takes -r2. So the beta and revision endings never collide.
            Case 2666914
                If Pack.VersionText = "7.1.7601.17767" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-beta1.msu")
                End If
                If Pack.VersionText = "7.1.7601.17851" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-beta2.msu")
                End If
                If Pack.VersionText = "7.1.7601.17874" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-beta3.msu")
                End If
                If Pack.VersionText = "7.1.7601.17932" Then
                End If
                If Pack.VersionText = "7.1.7601.18340" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If
            Case 2670838
                ' Only the beta build gets an ending. The final 7.1.7601.16492, and any unlisted
                ' version, keep Pack.filename.
                If Pack.VersionText = "7.1.7601.16440" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-beta1.msu")
                End If
                If Pack.VersionText = "7.1.7601.16492" Then
                End If
            Case 2675612
                ' Like KB976932, the name depends only on the bit width. Here the 64-bit name says
                ' AMD64 rather than x64.
                If MainProgram.Foundation_is_x64 Then
                    tmp = "WIN7SUASDK-KB2675612-AMD64-ENU.exe"
                Else
                    tmp = "WIN7SUASDK-KB2675612-X86-ENU.exe"
                End If

            Case 2685811, 2685813
                ' Both KBs take -r2 for every version, so two versions of the same KB would share
                ' one name.
                tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
            Case 2699813
                tmp = "WSSG-KB2699813-X64-ENU.cab"
            Case 2796170
                tmp = "WSSG-KB2796170-X64-ENU.cab"
            Case 2819745
                If Pack.VersionText = "7.2.7601.457" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-beta1.msu")
                End If
                If Pack.VersionText = "7.2.7601.16406" Then
                End If
            Case 2846960
                If Pack.VersionText = "6.1.1.2" Then
                End If
                If Pack.VersionText = "6.1.1.3" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If


            Case 2908075
                ' This KB always gets -beta1, whatever its version.
                tmp = Set_Revision(Pack.filename, ".msu", "-beta1.msu")

            ' An empty Case keeps Pack.filename. Select Case does not fall through, so this KB
            ' never takes the fixed name of the next case.
            Case 2908176

            Case 2927581

                ' A fixed .msp name with no platform or version check.
                tmp = "Windows6.1-KB2927581-ENU-X64.msp"

            Case 2932269
                ' This KB always takes -beta2, unlike 999158, where the same ending comes from the
                ' case for a pair of KBs.
                tmp = Set_Revision(Pack.filename, ".msu", "-beta2.msu")

            Case 2935092
                If Pack.VersionText = "6.1.1.101" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-custom.msu")
                End If
                If Pack.VersionText = "6.1.1.1" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If

            Case 2993651
                If Pack.VersionText = "6.1.1.2" Then
                End If
                If Pack.VersionText = "6.1.1.3" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If

            Case 2952664

                If Pack.VersionText = "6.1.9.6" Then
                End If
                If Pack.VersionText = "6.1.9.8" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If

                If Pack.VersionText = "6.1.13.2" Then

                End If
                If Pack.VersionText = "6.1.13.3" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If

                If Pack.VersionText = "6.1.16.0" Then

                End If
                If Pack.VersionText = "6.1.16.5" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If

                If Pack.VersionText = "6.1.17.4" Then

                End If
                If Pack.VersionText = "6.1.17.5" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If


                ' No plain partner is listed for this family, so any other 6.1.23 build keeps
                ' Pack.filename.
                If Pack.VersionText = "6.1.23.11" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If

                If Pack.VersionText = "6.1.24.2" Then

                End If
                If Pack.VersionText = "6.1.24.3" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If
                If Pack.VersionText = "6.1.24.5" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r3.msu")
                End If


                ' This last family has only a plain entry, so every 6.1.25 build keeps its name.
                If Pack.VersionText = "6.1.25.1" Then

                End If

            Case 2999226
                If Pack.VersionText = "6.1.1.3" Then
                End If
                If Pack.VersionText = "6.1.1.4" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If
                If Pack.VersionText = "6.1.1.5" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r3.msu")
                End If
                If Pack.VersionText = "6.1.1.6" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r4.msu")
                End If
                If Pack.VersionText = "6.1.1.7" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r5.msu")
                End If

            Case 3000406
                If Pack.VersionText = "6.1.1.101" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-custom.msu")
                End If
                If Pack.VersionText = "6.1.1.2" Then
                End If


            Case 3003057
                If Pack.VersionText = "10.2.1.0" Then
                End If
                If Pack.VersionText = "10.2.1.1" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If


            Case 3035583
                If Pack.VersionText = "6.1.1.13" Then
                End If
                If Pack.VersionText = "6.1.1.20" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If

                If Pack.VersionText = "6.1.1.29" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r3.msu")
                End If

                If Pack.VersionText = "6.1.2.13" Then
                End If
                If Pack.VersionText = "6.1.2.17" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If

                If Pack.VersionText = "6.1.3.2" Then
                End If
                If Pack.VersionText = "6.1.3.4" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If
                If Pack.VersionText = "6.1.3.7" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r3.msu")
                End If
                If Pack.VersionText = "6.1.3.10" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r4.msu")
                End If

                If Pack.VersionText = "6.1.4.1" Then
                End If

            Case 3078601
                If Pack.VersionText = "6.1.1.4" Then
                End If
                If Pack.VersionText = "6.1.1.5" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If

            Case 3097877
                If Pack.VersionText = "6.1.1.1" Then
                End If
                If Pack.VersionText = "6.1.1.2" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If

            Case 3108669
                If Pack.VersionText = "6.1.1.0" Then
                End If
                If Pack.VersionText = "6.1.1.1" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If

            Case 3123862
                If Pack.VersionText = "6.1.1.1" Then
                End If
                If Pack.VersionText = "6.1.1.2" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If

            Case 3150513
                If Pack.VersionText = "6.1.1.3" Then
                End If
                If Pack.VersionText = "6.1.1.4" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If
                If Pack.VersionText = "6.1.1.5" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r3.msu")
                End If
                If Pack.VersionText = "6.1.1.6" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r4.msu")
                End If

            Case 3172605
                If Pack.VersionText = "6.1.1.2" Then
                End If
                If Pack.VersionText = "6.1.1.4" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If
            ' These values exceed Int32.MaxValue (2147483647), so this range can match only if KB
            ' holds a 64-bit value. All 24 numbers share one naming rule.
            Case 3189682001 To 3189682024
                ' Every KB in the range follows this pair. 6.1.7601.16385 stays plain, and
                ' 6.1.7601.17514 takes -r2.
                If Pack.VersionText = "6.1.7601.16385" Then
                End If
                If Pack.VersionText = "6.1.7601.17514" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If

            Case 3210694
                ' This KB always takes -r2, with no version check.
                tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")

            Case 4072650
                If Pack.VersionText = "6.3.9600.18907" Then
                End If
                If Pack.VersionText = "6.3.9600.19456" Then
                    ' A .cab package again, so the endings passed are .cab and -r2.cab.
                    tmp = Set_Revision(Pack.filename, ".cab", "-r2.cab")
                End If

            Case 4538483
                If Pack.VersionText = "6.1.1.0" Then
                End If
                If Pack.VersionText = "6.1.1.2" Then
                    tmp = Set_Revision(Pack.filename, ".msu", "-r2.msu")
                End If

            ' Every path here leaves tmp as Pack.filename, so an unlisted KB keeps its plain name
            ' with or without a version.
            Case Else
                If IsNothing(Pack.VersionText) Then Exit Select
                If Pack.VersionText = "" Then Exit Select
                If stop_here = True Then stophere = 0
        End Select

        ' This block runs after the first Select and overrides its result for the KBs below.
        ' Pack.filename must not be Nothing here, or the ToUpper call throws a
        ' NullReferenceException.
        If Pack.filename.ToUpper.StartsWith("PCI") Then
            ' Unlike the first Select, this one compares Pack.KB without Math.Abs, so a negative
            ' KB matches none of these cases.
            Select Case Pack.KB
                ' The first driver package keeps the plain name. Each later KB below takes the
                ' next revision number, from -r2 up to -r24, so adding one means using the next
                ' free number.
                Case 4099950

                ' The revision numbers follow the order of this list, not the KB numbers. For
                ' example, 4093118 (-r2) is lower than 4099950, which keeps the plain name.
                ' Inserting a KB in the middle would shift none of the existing endings, but it
                ' would need a number that is not taken yet.
                Case 4093118
                    tmp = Set_Revision(Pack.filename, ".exe", "-r2.exe")
                Case 4093113
                    tmp = Set_Revision(Pack.filename, ".exe", "-r3.exe")
                Case 4103718
                    tmp = Set_Revision(Pack.filename, ".exe", "-r4.exe")
                Case 4103713
                    tmp = Set_Revision(Pack.filename, ".exe", "-r5.exe")
                Case 4284826
                    tmp = Set_Revision(Pack.filename, ".exe", "-r6.exe")
                Case 4284842
                    tmp = Set_Revision(Pack.filename, ".exe", "-r7.exe")

                Case 4338818
                    tmp = Set_Revision(Pack.filename, ".exe", "-r8.exe")

                Case 4345459
                    tmp = Set_Revision(Pack.filename, ".exe", "-r9.exe")

                Case 4343900
                    tmp = Set_Revision(Pack.filename, ".exe", "-r10.exe")
                Case 4343894
                    tmp = Set_Revision(Pack.filename, ".exe", "-r11.exe")

                Case 4457144
                    tmp = Set_Revision(Pack.filename, ".exe", "-r12.exe")
                Case 4457139
                    tmp = Set_Revision(Pack.filename, ".exe", "-r13.exe")

                Case 4462923
                    tmp = Set_Revision(Pack.filename, ".exe", "-r14.exe")

                Case 4462927
                    tmp = Set_Revision(Pack.filename, ".exe", "-r15.exe")

                Case 4467107
                    tmp = Set_Revision(Pack.filename, ".exe", "-r16.exe")
                Case 4467108
                    tmp = Set_Revision(Pack.filename, ".exe", "-r17.exe")

                Case 4471318
                    tmp = Set_Revision(Pack.filename, ".exe", "-r18.exe")

                Case 4480970
                    tmp = Set_Revision(Pack.filename, ".exe", "-r19.exe")

                Case 4480955
                    tmp = Set_Revision(Pack.filename, ".exe", "-r20.exe")

                Case 4486563
                    tmp = Set_Revision(Pack.filename, ".exe", "-r21.exe")
                Case 4486565
                    tmp = Set_Revision(Pack.filename, ".exe", "-r22.exe")

                Case 4489878
                    tmp = Set_Revision(Pack.filename, ".exe", "-r23.exe")

                ' These three KBs all map to the same -r24 name.
                Case 4489892, 4493472,
                     4493453
                    tmp = Set_Revision(Pack.filename, ".exe", "-r24.exe")

                ' Every KB in this list maps to the same -r25 name, so these packages share one
                ' local file name.
                Case 5014012, 4499164, 4499175, 4499178, 4503292, 4503277, 4507449, 4507437, 4512506, 4512514, 4516065,
                     4516048, 4525157, 4519972, 4519976, 4525235, 4525251, 4530734, 4534310, 4539601, 4537820, 4540688,
                     4550964, 4556836, 4561643, 4565524, 4571729, 4577051, 4580345, 4586827, 4592471, 4598279, 4601347,
                     5000841, 5001335, 5003233, 5003667, 5004953, 5004289, 5005088, 5005633, 5006743, 5007236, 5008244,
                     5009610, 5010404, 5011552, 5012626, 5014012
                    tmp = Set_Revision(Pack.filename, ".exe", "-r25.exe")
            End Select
        End If

        ' The result is Pack.filename, a fixed name, or a name from Set_Revision, and this
        ' function never assigns to Pack or its fields. For a PCI file, the second Select decides
        ' the result whenever its KB is listed there.
        Return tmp
    End Function

End Module
