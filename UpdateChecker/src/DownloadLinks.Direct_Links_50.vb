' Appends four Windows update records to the shared Direct_Link table, each pairing a KB number
' with direct x64 and x86 .msu download addresses, and advances the shared AnzDirectLinks counter
' as it goes.
Partial Module DownloadLinks

    ''' <summary>
    ''' Each record first raises AnzDirectLinks and then fills that slot, so the counter always
    ''' names the last filled index. If it is 10 on entry, the records land in slots 11 to 14 and it
    ''' ends at 14. Direct_Link must already have room for those slots.
    ''' </summary>
    Sub Get_Direct_Links_50()

        AnzDirectLinks += 1
        ' ver is left empty for every record here.
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr matches the kb number in both file names below.
        Direct_Link(AnzDirectLinks).Nr = 5004378
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/07/windows6.1-kb5004378-x64_e295e0dfb732d1d4712c6aa5ac72aa28a7067359.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/07/windows6.1-kb5004378-x86_7f71df13245adc8c835fccdeba92303b08e26a10.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5006749
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2021/10/windows6.1-kb5006749-x64_4934673a816c4c0e5d6c380e0a61428da8aab4ac.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2021/10/windows6.1-kb5006749-x86_99d455a36c7a77b89cf45c303b728f06ace34332.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5010451
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/01/windows6.1-kb5010451-x64_992659d57fa1fab0b083f29b7e323cf5cb856f24.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/c/msdownload/update/software/secu/2022/01/windows6.1-kb5010451-x86_c059fc27db2ff7529da5c8c694a4551601458f28.msu"

        ' Last record of this batch.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 5011649
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2022/02/windows6.1-kb5011649-x64_e3da05ce0ed02d8d121824cc518f2a08656cad14.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/d/msdownload/update/software/secu/2022/02/windows6.1-kb5011649-x86_fce83439d6e9707053b0db1a3eb21f5caedd2e7b.msu"

    End Sub

End Module
