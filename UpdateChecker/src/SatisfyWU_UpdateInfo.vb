''' <summary>
''' Builds one long text report of update numbers that Windows Update may still offer, with advice
''' for each, and shows it in a new DisplayInfo dialog. Each section is appended only when its
''' combination of shared installation flags, such as IE11_is_installed or RDP80_is_installed, and
''' checkbox states on getop2 matches, so the report reflects those values at call time. The text is
''' assembled top to bottom in a fixed order, then placed in the dialog's Label1 and shown modally,
''' blocking until the user closes it.
''' </summary>
Module SatisfyWU_UpdateInfo
    Public Sub Display_SatisfyWU_UpdateInfo(Optional topmost As Boolean = False)
        Dim Info_Text As String = ""
        ' A fresh DisplayInfo instance is created on each call, so nothing from an earlier report
        ' carries over.
        Dim F_DisplayInfo = New DisplayInfo
        ' ShowAll is fixed at False and never reassigned here, so every Or ShowAll = True term has
        ' no effect; setting it True would print every section that has such a term, while
        ' sections without it (rollup, end-of-support, VMdriver, both-RDP) still depend on their
        ' flags.
        Dim ShowAll As Boolean = False

        ' Applied before ShowDialog, because that call blocks until the dialog closes.
        F_DisplayInfo.TopMost = topmost
        ' Leading blank lines pad the top of the label, matching the padding appended at the end.
        Info_Text = vbCrLf & vbCrLf & vbCrLf & vbCrLf
        Info_Text &= vbCrLf & "The following Updates may popup in Windows update: " & vbCrLf & vbCrLf


        ' SPECIAL UPDATES - ONLY show if not installed
        '------------------------------------------
        If Last_RollupFix_KB_is_installed = True Then
            Info_Text &= "Monthly quality rollup   will be reoffered after you add IE11 or system language packs." & vbCrLf & vbCrLf
        End If

        If IE11_is_installed = False Or ShowAll = True Then
            Info_Text &= "2841134             (Internet Explorer 11)" & vbCrLf
        End If

        If (Telemetry_is_installed = False And Foundation_is_W2008R2CORE = False) Or ShowAll = True Then
            Info_Text &= "3150513, 2952664    (Telemetry)" & vbCrLf
        End If

        If WUC_is_installed = False Or ShowAll = True Then
            Info_Text &= "3138612             (Windows Update Client)" & vbCrLf
        End If

        If (Foundation_is_Server = True And ServerBPA_is_installed = False) Or ShowAll = True Then ' SERVER 8.1 , 7 , 2012 ,2012R2
            Info_Text &= " 977236, 977238,    (7 Server BPA's)" & vbCrLf &
                         " 977239, 981111,          "" " & vbCrLf &
                         " 981390, 981391,          "" " & vbCrLf &
                         " 981392                   "" " & vbCrLf
        End If

        If RDP80_is_installed = False Or ShowAll = True Then ' 7 8.1
            Info_Text &= "2592687             (RDP 8.0)" & vbCrLf
        End If


        If RDP81_is_installed = False Or ShowAll = True Then ' 7
            Info_Text &= "2830477             (RDP 8.1)" & vbCrLf
        End If
        If PlatformUpdate_is_installed = False Or ShowAll = True Then
            Info_Text &= "2670838             (PlatformUpdate)" & vbCrLf
        End If

        ' No ShowAll term, so this notice depends only on a non-embedded client foundation.
        If Foundation_is_Client = True And Foundation_is_Embedded = False Then
            Info_Text &= "4493132,4524752     (End of support (2020-01-14) notification)" & vbCrLf
        End If

        Info_Text &= vbCrLf
        ' PRE-REQUEST OF Sevicing Stack
        '------------------------------------------
        ' win7 x86
        If KB2533552_is_Installed = False And Foundation_is_x86 = True Or ShowAll = True Then
            Info_Text &= "SP1(976932)  =3.9MB (OLD ServicingStack 2533552)  ====> not needed!" & vbCrLf
        End If
        ' win7 x64
        If KB2533552_is_Installed = False And Foundation_is_x64 = True Or ShowAll = True Then
            Info_Text &= "SP1(976932)  =9.1MB (OLD ServicingStack 2533552)  ====> not needed!" & vbCrLf
        End If
        'win7 x64
        If (Foundation_is_x64 = True And KB2603229_is_installed = False) Or ShowAll = True Then
            Info_Text &= "2603229             (OwnerCorrection)             ====> run BRITENIX online" & vbCrLf
        End If

        If KB3046269_is_installed = False Or ShowAll = True Then
            Info_Text &= "3046269             (DefenderTask)                ====> run BRITENIX online" & vbCrLf
        End If

        ' PlatformUpdate
        '------------------------------------------
        If PlatformUpdate_is_installed = True Or ShowAll = True Then
            Info_Text &= "2834140, 2912390,   (PlatformUpdate updates)      ====> run BRITENIX and re-add ""SP2"" " & vbCrLf &
                         "3035126, 3035132,              "" " & vbCrLf &
                         "3078601, 3109094,              "" " & vbCrLf &
                         "3110329                        "" " & vbCrLf
            Info_Text &= "3156016, 3156019    (installed before PlatformU.) ====> re-add this updates" & vbCrLf
        End If

        ' WorkFolder
        '------------------------------------------
        If WorkFolder_is_installed = True Or ShowAll = True Then
            Info_Text &= "3081954             (WorkFolder update)           ====> run BRITENIX and re-add ""SP2"" " & vbCrLf
        End If

        'VMdriver
        '------------------------------------------
        If getop2.USE_VMdriver.Checked = False Then
            Info_Text &= "3063109,            (VMdriver update)             ====> run BRITENIX and check VMdriver" & vbCrLf
        End If

        ' RDP 8.1
        '------------------------------------------
        If RDP81_is_installed = True Or ShowAll = True Then
            Info_Text &= "2923545, 3020388,   (RDP 8.1 updates)             ====> run BRITENIX and re-add ""SP2"" " & vbCrLf &
                         "3075226                  "" " & vbCrLf
        End If

        ' RDP 8.0
        '------------------------------------------
        If RDP80_is_installed = True Or ShowAll = True Then
            ' win7
            If Foundation_is_Client = True Or ShowAll = True Then
                Info_Text &= "2965788, 2984976,   (RDP 8.0 updates)             ====> run BRITENIX and re-add ""SP2"" " & vbCrLf &
                              "3020387, 3075222,       "" " & vbCrLf &
                         "3126446                 "" " & vbCrLf
            End If

            'server2008 r2 and 2012
            If Foundation_is_Server = True Or ShowAll = True Then
                Info_Text &= "2984976, 3020387,   (RDP 8.0 updates Servers)     ====> run BRITENIX and re-add ""SP2"" " & vbCrLf &
                        "3075222                  "" " & vbCrLf
            End If
        End If

        ' RDP
        '------------------------------------------
        If RDP80_is_installed = True And RDP81_is_installed = True Then
            Info_Text &= "2592687             (but RDP 8.0 is installed)    ====> run BRITENIX uncheck RDP8.0 and RDP8.1 - reboot - re-check" & vbCrLf
        End If
        ' Grouped as (RDP80 And Not RDP81) Or ShowAll, which keeps it exclusive with the line
        ' above while ShowAll is False.
        If RDP80_is_installed = True And RDP81_is_installed = False Or ShowAll = True Then ' 7 8.1
            Info_Text &= "2592687             (but RDP 8.0 is installed)    ====> run BRITENIX uncheck RDP8.0 - reboot - re-check" & vbCrLf
        End If
        If RDP81_is_installed = True Or ShowAll = True Then ' 7
            Info_Text &= "2830477             (but RDP 8.1 is installed)    ====> run BRITENIX uncheck RDP8.1 - reboot - re-check" & vbCrLf
        End If

        'USB Driver
        '------------------------------------------
        If Foundation_is_Client = True And KB4016754_is_Installed = False And Foundation_is_Embedded = False Or ShowAll = True Then ' 7, 8.1, 10 - x86,x64 ,ha,rt
            Info_Text &= "4016754             (removes a bad usb driver)    ====> add this manual or use WU" & vbCrLf
        End If

        ' Win-Man 3.0 has updates for win7 x64
        '------------------------------------------

        If (WinMan30_is_installed = True And Foundation_is_x64 = True) Or ShowAll = True Then
            Info_Text &= "2823180 <=230KB     (WMF30 update 2809215)        ====> run BRITENIX" & vbCrLf
        End If


        ' GroupP , ( only checkes GroupPolicy must run a second time)
        ' ----------------------------------------
        If getop2.USE_GroupP.Checked = False Or ShowAll = True Then
            Info_Text &= "3159398             (GroupPolicy Update)          ====> run BRITENIX check GroupP" & vbCrLf
        End If


        ' staged
        '------------------------------------------
        If Foundation_is_Embedded = True Or ShowAll = True Then '        EMBEDDED
            Info_Text &= "2984972, 3042058,   (Staged Updates)              ====> run BRITENIX two times" & vbCrLf &
                         "3126587                    "" " & vbCrLf

        End If


        ' if current rollup_KB is a preview, then add the baseline updates for opt1
        ' ---------------------------------------------------------------------------
        If 1 = 1 Or ShowAll = True Then ' 7 8.1 10 , x86 x64 x86he, ha x64
            Info_Text &= vbCrLf &
             "3185319,            (last rollup is preview)      ====> unckeck ignore ""Satisfy WU"" updates only for preview" & vbCrLf &
              "2676562, 3076949,          "" " & vbCrLf &
             "3123479, 3124280,          "" " & vbCrLf &
              "2846960, 3118401           "" " & vbCrLf


        End If

        ' Every line from here on is appended unconditionally, so the report always ends with the
        ' SP2, language-pack and unsupported-product notes.
        Info_Text &= vbCrLf
        Info_Text &= ">= 140 updates      (""SP2"" not installed)         ====> run BRITENIX to install ""SP2"" " & vbCrLf
        Info_Text &= ">= 30-70 updates    (you add a new LP)            ====> 1. run BRITENIX check re-add LP related updates " & vbCrLf &
                     "                                                        2. install the rest(0-10) with WU" & vbCrLf
        Info_Text &= vbCrLf & vbCrLf & ".Net 4.x, Definition(915597), MRT(890830),        ====> not supported by BRITENIX" & vbCrLf &
            "Silverlight, Security Essentials, Office, ..." & vbCrLf

        Info_Text &= vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf ' add some rows to show
        ' The whole report goes into Label1 as one string; ShowDialog then blocks until the user
        ' closes the dialog.
        F_DisplayInfo.Label1.Text = Info_Text
        F_DisplayInfo.ShowDialog()


    End Sub

End Module
