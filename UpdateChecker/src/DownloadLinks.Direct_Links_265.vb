Partial Module DownloadLinks

    ''' <summary>
    ''' Appends this method's 261 rows to Direct_Link. Each row is written at the index
    ''' AnzDirectLinks reaches after that row's own increment. With the counter at 0 on entry, the
    ''' rows land at indices 1 to 261 and index 0 is never touched. With the counter at 400, they
    ''' land at 401 to 661. Every one of those indices must already exist in Direct_Link; if one is
    ''' missing, the method stops with an exception after the counter has already been raised. The
    ''' counter is never reset here, so a second call without lowering it first appends a second
    ''' copy of all 261 rows behind the first.
    ''' </summary>
    Public Sub Get_Direct_Links_265()

        ' The increment comes before the writes. So while a row is being filled, the counter names
        ' the slot being filled, and between rows it names the last slot filled. Moving the
        ' increment below the writes would make the first row here overwrite the last row already
        ' in the table, and the counter would end one past the last filled slot.
        AnzDirectLinks += 1
        ' ver is text, not a number. In this method it takes the values "", "2", "3", "9", "IE8",
        ' "IE9" and "IE10", where "" is a row with no variant label. Rows that share an Nr differ
        ' only in ver, or in VersionText where ver is equal. A new row must not repeat an existing
        ' Nr and ver pair unless VersionText separates them.
        Direct_Link(AnzDirectLinks).ver = "IE10"
        ' Nr holds the knowledge-base number as a plain integer, without the "KB" prefix the file
        ' names carry. Rows run in ascending Nr from 2650043 to 2699988, and all rows of one Nr
        ' sit next to each other. Nothing in this method depends on that order, but it keeps a
        ' repeated Nr and ver pair easy to spot.
        Direct_Link(AnzDirectLinks).Nr = 2650043
        ' "no download link" is stored as literal text in both columns of three rows: this one, Nr
        ' 2664313 and Nr 2686872. It is not the same value as "", which rows such as Nr 2651992
        ' ver "2" use for a missing address. A check for an empty string therefore does not see
        ' these three rows as having no address.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        ' This row ends without setting cab, only_on_BRITENIX_server or VersionText, and so do most
        ' rows below. Those fields keep whatever the slot held before this method ran, so the
        ' slots must start cleared. A slot reused from an earlier fill could still carry True in
        ' cab or only_on_BRITENIX_server, or an old VersionText.
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        ' With AnzDirectLinks at 0 on entry, the first row went to index 1, and this increment
        ' raises the counter to 2, so Nr 2650146 lands at index 2. With 400 on entry it lands at
        ' 402. Each row adds exactly one, so a row's index is the entry value plus its position.
        ' For example, the twelfth row, Nr 2652984, sits at entry value plus 12: index 12 from 0,
        ' or 412 from 400.
        AnzDirectLinks += 1
        ' Rows without a variant label still write "" into ver instead of skipping the assignment.
        ' A slot reused from an earlier fill therefore cannot keep a label such as "2" or "IE8"
        ' that belonged to a different row. The same holds for Nr, x64 and x86, which every row in
        ' this method writes.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2650146
        ' The address is one string built with & _ across lines. & adds nothing between the
        ' pieces, so ".Ne" and "t%20Framework" join into ".Net%20Framework", and "_zip." and "exe"
        ' join into "_zip.exe". When rewrapping, split only where no character is dropped or
        ' doubled. The dash after "2.0" is an en dash character, not an ASCII hyphen, and it sits
        ' in the path unencoded. The file must stay in an encoding that keeps this character, and
        ' replacing it with "-" gives a different address.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Ne" & _
            "t%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv955670/50727.5719/free/444104_intl_x64_zip." & _
            "exe"
        ' The x86 column holds the file named with "i386", in the same numbered folder as the x64
        ' file; only the file name differs. The %20 sequences stand for spaces, while the comma
        ' and parentheses stay literal. The x86 file number (444103) is not derived from the x64
        ' one (444104), so both are copied, never computed.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Ne" & _
            "t%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv955670/50727.5719/free/444103_intl_i386_zip." & _
            "exe"

        AnzDirectLinks += 1
        ' Nr 2651992 has two rows. This ver "2" row has no address and is marked
        ' only_on_BRITENIX_server, while the ver "3" row below carries the direct addresses. Only
        ' ver tells the pair apart.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2651992
        ' Both address columns are written as "" even though the flag set two lines below already
        ' marks this row. Writing them overwrites any address a reused slot may still hold.
        ' Without that, an old address would sit beside a True only_on_BRITENIX_server, which
        ' breaks the pattern that server-only rows carry no address.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        ' only_on_BRITENIX_server is set to True only on rows whose x64 and x86 are both "", never
        ' on a row that has an address. The flag is never set to False in this method, so every
        ' row that leaves it out depends on the slot starting False.
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        ' The flag set on the row above belongs to that row's slot only. This increment moves to a
        ' new slot, so the ver "3" row does not inherit True. It relies on its own slot holding
        ' False, because it never writes the flag. With 0 on entry the ver "2" row is at index 3
        ' and this row at index 4.
        AnzDirectLinks += 1
        ' This ver "3" row points into the .Net Framework 3.0 tree with version folder 30729.5798,
        ' while the 2.0 row above uses 50727.5719. In every .Net Framework row here, 2.0 paths
        ' carry a 50727 version folder and 3.0 paths a 30729 one. The label and the folder are
        ' copied together from the published address, not combined by hand.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2651992
        ' The DevDiv folder, DevDiv960608, is the same in the x64 and x86 addresses of this row.
        ' Only the trailing file number and architecture tag differ: 445999 with x64, and 445998
        ' with i386. Editing one column without the other would leave the row pointing at files
        ' from two different folders.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Ne" & _
            "t%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv960608/30729.5798/free/445999_intl_x64_zip." & _
            "exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Ne" & _
            "t%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv960608/30729.5798/free/445998_intl_i386_zip." & _
            "exe"

        AnzDirectLinks += 1
        ' A ver "2" row does not need a ver "" row for the same Nr. Nr 2652013 has only this row,
        ' and Nr 2699779 likewise starts at "2". Nr 2664825 and Nr 2681584 exist only as ver "3".
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2652013
        ' The split sits inside "R2": the first piece ends with "R" and the second starts with
        ' "2", and & joins them with nothing in between. These Windows paths write "Server2008"
        ' with no %20 before 2008, while the .Net Framework paths write "Server%202008". The two
        ' forms are different strings, and each is kept exactly as written.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix384545/7600/free/443023_intl_x64_zip.exe"
        ' An x64 address with x86 = "" means this update has an x64 download only. The x86 column
        ' is set to "" explicitly rather than left out, so a reused slot cannot keep an old x86
        ' address.
        Direct_Link(AnzDirectLinks).x86 = ""

        ' Every Windows hotfix address in this method has the same shape: sp2, then a Fix folder,
        ' then 7600, then free, then the file name. The Fix folder, here Fix385998, appears in
        ' both columns of the row. The x64 file 443010 and the x86 file 443009 both sit under it.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2652029
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix385998/7600/free/443010_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix385998/7600/free/443009_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' Fix folder numbers do not rise with Nr. Nr 2652029 uses Fix385998, this Nr 2652034 uses
        ' Fix392829, and the next row with addresses, Nr 2652246, drops back to Fix390030. A check
        ' that expects Fix numbers in Nr order would reject correct rows, so each folder is taken
        ' as published.
        Direct_Link(AnzDirectLinks).Nr = 2652034
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392829/7600/free/443661_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392829/7600/free/443662_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' Nr 2652137 has only this server-only row; no ver "2" or "3" row with an address follows
        ' it. A server-only ver "" row therefore does not imply a later row with addresses for the
        ' same Nr. Nr 2655087, 2663957, 2665875 and 2697537 are single server-only rows of the
        ' same kind.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2652137
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        ' With 0 on entry this row lands at index 9. The eight rows before it, from Nr 2650043 to
        ' Nr 2652137, each raised the counter by one. Inserting a row anywhere above would move
        ' this row to index 10.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2652246
        ' Hotfix file names follow a fixed order: file number, "_intl_", architecture tag,
        ' "_zip.exe". The tag is "x64" in this column and "i386" in the x86 column, never "x86".
        ' Copying the x64 address and swapping only the tag gives a wrong address, because the x86
        ' file number differs too (441822 here against 441821).
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390030/7600/free/441822_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390030/7600/free/441821_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2652553
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391791/7600/free/442642_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391791/7600/free/442629_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2652611
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393225/7600/free/444464_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393225/7600/free/444462_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2652984
        ' The .cab file name starts with "wssg-kb" and has "-x64-enu_" before its suffix. This
        ' differs from the "windows6.1-kb" names of the .msu rows on the same host, so the two
        ' kinds of names are not built from one template. With 0 on entry this is the twelfth row,
        ' at index 12.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2" & _
            "012/02/wssg-kb2652984-x64-enu_681e5fbf7a553f42527e0ca1ba7ad84bc5ce3b3f.cab"
        Direct_Link(AnzDirectLinks).x86 = ""
        ' cab = True is set on exactly two rows, this one and Nr 2699813, and both addresses end
        ' in ".cab". Keep the flag in step with the file type: a new .cab row needs it, and since
        ' no other row sets it, every other row relies on the slot starting False.
        Direct_Link(AnzDirectLinks).cab = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2653030
        ' In each hotfixv4 row below, the x64 and x86 lines are identical up to the file number
        ' and the architecture tag. A mistyped Fix folder in only one of the two lines therefore
        ' shows up as a visible difference between them.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391394/7600/free/442549_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391394/7600/free/442547_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2653312
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix389997/7600/free/441959_intl_x64_zip.exe"
        ' Here the x86 file number 441951 is eight below the x64 number 441959, while for Nr
        ' 2656946 the x86 number is one above. No arithmetic rule links the two, so each is taken
        ' exactly as published.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix389997/7600/free/441951_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2653385
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix389740/7600/free/442232_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix389740/7600/free/442220_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2653810
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392839/7600/free/444193_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392839/7600/free/444191_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' This is the first download.windowsupdate.com .msu row here. The folder below "software"
        ' varies by row: secu, updt, htfx, ftpk and uprl all occur in this method. That folder is
        ' part of the address, so it is copied per row and never chosen by a rule such as the
        ' update type.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2653956
        ' Each download.windowsupdate.com file name ends in a long suffix after an underscore.
        ' That suffix is part of the address and must be copied character for character. Its
        ' letter case differs between rows: it is lower case here, but upper case for Nr 2656373
        ' without ver, Nr 2667402 without ver, Nr 2675157 and Nr 2699988. URL paths are
        ' case-sensitive unless the server treats them otherwise, so the case is kept as written.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/03/windows6.1-kb2653956-x64_6b501a6dca4a50178e2c45ac648ce637b7c0839a.msu"
        ' On this host the file name carries the Nr as "kb" followed by the number, and the
        ' architecture as "x64" or "x86", not "i386" as on hotfixv4. In every
        ' download.windowsupdate.com row of this method, the kb number in the file name equals the
        ' row's Nr. Comparing the two is a quick check when adding a row.
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/03/windows6.1-kb2653956-x86_e6c5e179d7c2336f2e599cb20c024b2eb7cdd9ac.msu"

        AnzDirectLinks += 1
        ' Nr 2654097 also appears only as ver "3"; this method has no ver "" or ver "2" row for
        ' it. A lone ver "3" row is therefore a valid shape, not a gap that another row must fill.
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2654097
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix381291/7600/free/443652_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix381291/7600/free/443651_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2654269
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395571/7600/free/445169_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395571/7600/free/445074_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' This .Net Framework 2.0 address has the same version folder, 50727.5719, as Nr 2650146,
        ' but a different DevDiv folder: DevDiv956340 instead of DevDiv955670. The version folder
        ' alone does not identify an update. Two rows may share every part of the path except the
        ' DevDiv folder and the file numbers.
        Direct_Link(AnzDirectLinks).Nr = 2654347
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Ne" & _
            "t%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv956340/50727.5719/free/444033_intl_x64_zip." & _
            "exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Ne" & _
            "t%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv956340/50727.5719/free/444032_intl_i386_zip." & _
            "exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2654363
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390058/7600/free/441983_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390058/7600/free/441947_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2654428
        ' Each .msu file name ends in an underscore and a suffix of its own. The x64 and x86
        ' suffixes of one row are different strings, so the x86 address cannot be made from the
        ' x64 one by changing "x64" to "x86". Both are copied separately.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/01/windows6.1-kb2654428-x64_90e2edc247e44993622492f88722edbcdced2460.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/01/windows6.1-kb2654428-x86_022bc62d902450b9fd9c059bee4470259d72e281.msu"

        AnzDirectLinks += 1
        ' This ver "" row is one of the pairs named further down, where the server-only row comes
        ' first. Here its ver "2" partner carries download.microsoft.com addresses rather than
        ' hotfixv4 ones. The host of the address row does not depend on the pair pattern.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2654644
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2654644
        ' download.microsoft.com addresses use https, while the hotfixv4.microsoft.com and
        ' download.windowsupdate.com addresses here use http. Each row keeps the scheme it was
        ' given. This ver "2" row has "-v2-" in its file names, which matches its ver; the ver ""
        ' row above has no address.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/6/A/2/6A296EC0-3886-42CA-BD" & _
            "0A-E1024178440A/Windows6.1-KB2654644-v2-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/6/A/2/6A296EC0-3886-42CA-BD" & _
            "0A-E1024178440A/Windows6.1-KB2654644-v2-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2654852
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390019/7600/free/442323_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390019/7600/free/442321_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2654875
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390836/7600/free/441816_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390836/7600/free/441808_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Like Nr 2652137, this server-only row stands alone. The next row already belongs to Nr
        ' 2655244, so no address row exists for Nr 2655087 in this method.
        Direct_Link(AnzDirectLinks).Nr = 2655087
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        ' ver and the emptiness of x86 are set independently. Among ver "2" rows here, some have
        ' both addresses, for example Nr 2652034, and some have only x64, as this row and Nr
        ' 2662672 show. Neither field can be inferred from the other.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2655244
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393288/7600/free/443207_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2655960
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391405/7600/free/441819_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2655992
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/06/windows6.1-kb2655992-x64_3617279c9899e225293612f99fc13ae2aa75c4e0.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/06/windows6.1-kb2655992-x86_bc362726536d7bb36754720f5379a2b0619a8715.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2655998
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391163/7600/free/442886_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391163/7600/free/442883_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2656356
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "011/12/windows6.1-kb2656356-x64_21f31fbcee734ececd14a99a368103a3e43324d1.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "011/12/windows6.1-kb2656356-x86_a92970f92243857978df017f47a8beaaacc4fc40.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2656373
        ' The first row for Nr 2656373 has no version tag in its file names, and the ver "2" row
        ' below has "-v2-". Nr 2667402 is laid out the same way. When adding a later version, keep
        ' each row's ver matching the tag in its own address.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/03/windows6.1-kb2656373-x64_6348DF6CA1A2C792F877382BFA6BBDEFAB4D3DD5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/03/windows6.1-kb2656373-x86_D6D1E372742FEFA8E7CBD825CC4693D7036D33BB.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2656373
        ' The ver "2" row of Nr 2656373 sits in a different folder from the ver "" row above. Its
        ' suffixes are in lower case, while the ver "" suffixes are in upper case. No part of the
        ' first row's file names can be reused for the second beyond the host and the category
        ' folder.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/04/windows6.1-kb2656373-v2-x64_da7ee58f39fd2c75b00d0eb972c85944c3ad200c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/04/windows6.1-kb2656373-v2-x86_cf212347b09bbf50b11498f105bdc8837ac4cce5.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2656411
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/03/windows6.1-kb2656411-x64_28d25ae4cd1d0642327a68ed0f9515fc12617c4d.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/03/windows6.1-kb2656411-x86_5a88a53ba86bfd2c32c58067cb6b7ce458097bfb.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2656692
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390860/7600/free/443465_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390860/7600/free/443464_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2656875
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393243/7600/free/445344_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393243/7600/free/445340_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2656946
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix389774/7600/free/442906_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix389774/7600/free/442907_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2657025
        ' Unlike most rows, the x64 and x86 files here lie in different folders, so each column
        ' carries its own full path. Nr 2695962 and Nr 2698707 are built the same way.
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/1/C/A/1CA98D81-77F4-4177-B1" & _
            "ED-96F72E8F3F61/Windows6.1-KB2657025-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/A/1/7/A170FF5C-B701-4DF8-94" & _
            "B0-6D843299C5BF/Windows6.1-KB2657025-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2658846
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/03/windows6.1-kb2658846-x64_73114a7444d73bf79003a43ee78d2f92a405ab86.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/03/windows6.1-kb2658846-x86_43378d38ca8302c0064878ab2a90058dd1da9edd.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2659071
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390037/7600/free/442641_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390037/7600/free/442639_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2659158
        ' x86 is assigned before x64 in this row, as for Nr 2675806 and Nr 2698666. The two
        ' assignments set separate fields, so their order has no effect.
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix389805/7600/free/442391_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix389805/7600/free/442392_intl_x64_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2659262
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/05/windows6.1-kb2659262-x64_a1d9dfd240c9ac8eb51299ff7e16cb6504b62022.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/05/windows6.1-kb2659262-x86_5d700adc97ce9983047836f2fdbf5a1f99ea53cf.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2659440
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390092/7600/free/443973_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390092/7600/free/443850_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2659493
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393832/7600/free/442608_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393832/7600/free/442550_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2660075
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2" & _
            "012/02/windows6.1-kb2660075-x64_5722b20af2ebb81da4661a350e21d005e2d2b09b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2" & _
            "012/02/windows6.1-kb2660075-x86_e6431b5444b18281fbb4bbdbebd488f588ee33d1.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2660114
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391100/7600/free/443028_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391100/7600/free/443027_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2660465
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/01/windows6.1-kb2660465-x64_22fe6160fc8a003c7af658a703192fdc6c8f74d5.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/01/windows6.1-kb2660465-x86_359c8648d18e9f47af3166367c1e51561a9e6175.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2660649
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/04/windows6.1-kb2660649-x64_ab72ec19c8277540cacdfb1675d482e5bad2320b.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/04/windows6.1-kb2660649-x86_79a93999b9103cb18e50d008eaf0db8ff5474ca8.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2660677
        ' This .Net Framework 3.0 row uses version folder 30729.5804, not the 30729.5798 of Nr
        ' 2651992 ver "3". Version folders differ even within one framework, so the folder comes
        ' from each update's own address, never from a neighbouring row.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Ne" & _
            "t%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv960559/30729.5804/free/446599_intl_x64_zip." & _
            "exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Ne" & _
            "t%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv960559/30729.5804/free/446598_intl_i386_zip." & _
            "exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2661001
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392095/7600/free/443160_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392095/7600/free/443159_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2661010
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392639/7600/free/442613_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392639/7600/free/442611_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2661227
        ' Nr 2661227 has two rows. This ver "" row uses a path with an ASCII "-" and no SP1. The
        ' ver "2" row below uses the path with the en dash and SP1. The two dashes are different
        ' characters, and each address keeps its own.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.NET%20Framework%203.0%20-%20Win7%20(" & _
            "CBS)/sp2/DevDiv956169/30729.5781/free/444304_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.NET%20Framework%203.0%20-%20Win7%20(" & _
            "CBS)/sp2/DevDiv956169/30729.5781/free/444303_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2661227
        ' The ver "2" row of Nr 2661227 is split like the other en dash rows: ".Ne", then the long
        ' middle piece, then "exe". Its DevDiv960560 and 30729.5798 both differ from the ver ""
        ' row above, which has DevDiv956169 and 30729.5781. The two rows share only the Nr.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Ne" & _
            "t%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv960560/30729.5798/free/446003_intl_x64_zip." & _
            "exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Ne" & _
            "t%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv960560/30729.5798/free/446002_intl_i386_zip." & _
            "exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2661254
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2" & _
            "012/06/windows6.1-kb2661254-x64_1a9a4a5a27cdc9772e6ac8cceef00f6d81d24274.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2" & _
            "012/06/windows6.1-kb2661254-x86_b3a686f3ab54d1770502c1b65888f207d8dad729.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2661332
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391103/7600/free/444202_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391103/7600/free/444201_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2661530
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391307/7600/free/443094_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2661641
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390899/7600/free/442770_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390899/7600/free/442766_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2661663
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2661663
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390912/7600/free/443017_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390912/7600/free/443015_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2661672
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix389954/7600/free/443013_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix389954/7600/free/443003_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2661794
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393487/7600/free/443012_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393487/7600/free/442978_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' Nr 2661796 has only this ver "2" row, even though the next lower Nr, 2661794, is a plain
        ' ver "" row. Neighbouring Nr values are separate updates; they do not share or pair rows.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2661796
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392512/7600/free/442637_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392512/7600/free/442635_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2662288
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix389960/7600/free/442643_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix389960/7600/free/442633_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2662585
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391409/7600/free/442976_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391409/7600/free/442975_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2662672
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393834/7600/free/443005_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2663352
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix394768/7600/free/442868_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix394768/7600/free/442867_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2663418
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix388037/7600/free/442967_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix388037/7600/free/442966_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2663607
        ' Nr 2663607 uses Fix453308, the highest Fix folder in this method, and file numbers
        ' 464497 and 464496, the highest file numbers here. The row just before it, Nr 2663418,
        ' has Fix388037 and 442967. Folder and file numbers do not follow Nr, so they cannot be
        ' estimated from nearby rows.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix453308/7600/free/464497_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix453308/7600/free/464496_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2663685
        ' This download.windowsupdate.com .msu is filed under htfx and, unlike most .msu rows
        ' here, has no x86 file. Nr 2682997 and Nr 2688074 are also x64-only htfx rows.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2" & _
            "012/12/windows6.1-kb2663685-x64_5298c9f538bc0caf72709d441ad818a1046fd79c.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2663820
        ' The download.microsoft.com rows name files "Windows6.1-KB…" with a capital W and KB,
        ' while the download.windowsupdate.com rows use "windows6.1-kb…". The case is part of each
        ' address and stays as written. Here both files share one folder, so the two lines differ
        ' only in "x64" and "x86".
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/C/7/3/C73BFFB7-D74C-4CAF-87" & _
            "B3-B60985EF2E3E/Windows6.1-KB2663820-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/C/7/3/C73BFFB7-D74C-4CAF-87" & _
            "B3-B60985EF2E3E/Windows6.1-KB2663820-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2663957
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2664055
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix388662/7600/free/442894_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix388662/7600/free/442871_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2664186
        ' This is the only row here with an x86 address and an empty x64. So an x64 of "" does not
        ' by itself mean a row has no address; the x86 column has to be looked at too.
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/0/5/3/0532CA82-E561-44CB-A8" & _
            "14-378906A2274A/Windows6.1-KB2664186-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2664203
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390901/7600/free/442902_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390901/7600/free/442896_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2664313
        ' This is the second of the three "no download link" rows. Unlike the server-only rows, it
        ' carries no flag, so only the literal text marks it.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2664375
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix394378/7600/free/443604_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix394378/7600/free/443594_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2664408
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397022/7600/free/444150_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397022/7600/free/444149_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2664446
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391155/7600/free/442983_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391155/7600/free/442981_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2664825
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2664888
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2664888
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393072/7600/free/442970_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393072/7600/free/442969_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2665206
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395922/7600/free/445408_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395922/7600/free/445403_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2665347
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390762/7600/free/445407_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2665362
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393100/7600/free/443394_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393100/7600/free/443392_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2665364
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/02/windows6.1-kb2665364-x64_24b2c8387dd5295c70a2adff31ac1b81385b2c9a.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/02/windows6.1-kb2665364-x86_1d3bb181842f7467d58ab56349a412a37af2cdb5.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2665616
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395451/7600/free/444130_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395451/7600/free/444129_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2665720
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2665720
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392515/7600/free/445351_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392515/7600/free/445347_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2665790
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391423/7600/free/443248_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391423/7600/free/443247_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2665809
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392222/7600/free/443663_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392222/7600/free/443664_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2665875
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2666300
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392724/7600/free/444228_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392724/7600/free/444249_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2666390
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix387415/7600/free/443462_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix387415/7600/free/443460_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2666484
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393374/7600/free/444231_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393374/7600/free/444230_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2666703
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393731/7600/free/444153_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr 2666914 has five rows. All have ver "", all are only_on_BRITENIX_server, and none has
        ' an address, so VersionText is the only field that tells them apart. VersionText is set
        ' on seven rows in this method: these five and the two for Nr 2670838. Every other row
        ' leaves it as the slot held it.
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7601.17767"
        Direct_Link(AnzDirectLinks).Nr = 2666914
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' The five VersionText values are in ascending order and have the same length, so text
        ' order and numeric order agree for them. A value with fewer digits in the last part would
        ' break that. As text, "7.1.7601.9999" sorts after "7.1.7601.17767", although 9999 is
        ' smaller than 17767.
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7601.17851"
        Direct_Link(AnzDirectLinks).Nr = 2666914
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7601.17874"
        Direct_Link(AnzDirectLinks).Nr = 2666914
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7601.17932"
        Direct_Link(AnzDirectLinks).Nr = 2666914
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7601.18340"
        Direct_Link(AnzDirectLinks).Nr = 2666914
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2666938
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix388668/7600/free/444243_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix388668/7600/free/444254_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2667227
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix387554/7600/free/443359_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix387554/7600/free/443358_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2667241
        ' This uses the same ASCII "-" path form as Nr 2661227 without ver. The ver "3" row below
        ' for the same Nr uses the en dash form and is split at different points.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.NET" & _
            "%20Framework%203.0%20-%20Win7,%20Windows%20Server%202008%20R2%20(CBS)/sp2/DevDiv956421/30729.5790/free/444567_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.NET" & _
            "%20Framework%203.0%20-%20Win7,%20Windows%20Server%202008%20R2%20(CBS)/sp2/DevDiv956421/30729.5790/free/444566_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2667241
        ' This split falls inside the host name: "microsoft." and "com/.Net..." join into
        ' "microsoft.com/.Net...". The third piece starts with "/", so "free" and the file name
        ' still meet with exactly one slash.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft." & _
            "com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv956422/30729.5790/free" & _
            "/444569_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft." & _
            "com/.Net%20Framework%203.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv956422/30729.5790/free" & _
            "/444568_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2667402
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/02/windows6.1-kb2667402-x64_A2FCDF28571FE29E87067DFB72D84BEFE212CC8A.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/02/windows6.1-kb2667402-x86_1CD6240E0247C2AAE7795D6C8ED586D8096DDFEE.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' Besides the "-v2-" tag, the ver "2" row of Nr 2667402 differs from the ver "" row in its
        ' folder and in the case of its suffixes. It is a separate download, and nothing from the
        ' ver "" address can be carried over.
        Direct_Link(AnzDirectLinks).Nr = 2667402
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/05/windows6.1-kb2667402-v2-x64_15c04bd5944cd9b34a294a25b96911057593c465.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/05/windows6.1-kb2667402-v2-x86_eec6812d9c6f710a6c1e640e8b928c99f215f39e.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2668084
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395851/7600/free/446396_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2668395
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395741/7600/free/445350_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395741/7600/free/445334_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2669522
        ' This is the third .Net Framework 2.0 row with version folder 50727.5719, after Nr
        ' 2650146 and Nr 2654347. Its DevDiv folder, DevDiv956583, again differs from both, which
        ' confirms that the DevDiv folder, not the version folder, separates these addresses.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Ne" & _
            "t%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv956583/50727.5719/free/444275_intl_x64_zip." & _
            "exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Ne" & _
            "t%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv956583/50727.5719/free/444274_intl_i386_zip." & _
            "exe"

        AnzDirectLinks += 1
        ' Nr 2669658 uses Fix411967 and file numbers 452778 and 452777, well above the rows around
        ' it; the next row, Nr 2670567, is back at Fix393563 and 445035. This is the same kind of
        ' jump as Nr 2663607, and it too is copied as published.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2669658
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix411967/7600/free/452778_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix411967/7600/free/452777_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2670567
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393563/7600/free/445035_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393563/7600/free/445034_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2670667
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392409/7600/free/444046_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392409/7600/free/444044_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2670762
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396211/7600/free/446042_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396211/7600/free/446038_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' Nr 2670838 has two rows. Both have ver "", so VersionText alone separates them: the
        ' 16440 row has no address and is only_on_BRITENIX_server, and the 16492 row below has
        ' direct addresses.
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7601.16440"
        Direct_Link(AnzDirectLinks).Nr = 2670838
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        ' This is the only row here that sets VersionText and also carries addresses. In the other
        ' six rows that set VersionText, both address columns are "". A field scan that assumes
        ' VersionText only appears on server-only rows would miss this one.
        Direct_Link(AnzDirectLinks).VersionText = "7.1.7601.16492"
        Direct_Link(AnzDirectLinks).Nr = 2670838
        ' This address breaks after "ftpk", and its second piece begins with the slash; most
        ' windowsupdate rows break after a slash instead. Nr 2682997 breaks the same way as this
        ' row. Either way there is exactly one slash between the two folders, and when rewrapping
        ' the slash must end up in exactly one of the pieces.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/ftpk" & _
            "/2013/02/windows6.1-kb2670838-x64_9f667ff60e80b64cbed2774681302baeaf0fc6a6.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/ftpk" & _
            "/2013/02/windows6.1-kb2670838-x86_984b8d122a688d917f81c04155225b3ef31f012e.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2671874
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2671874
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix398690/7600/free/447387_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix398690/7600/free/447386_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2672277
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393146/7600/free/443600_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393146/7600/free/443591_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2672484
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391835/7600/free/444051_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391835/7600/free/444050_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2672620
        ' Nr 2672620 uses Fix335234, the lowest Fix folder in this method, and it is x64 only. Its
        ' folder is far below those of its neighbours, such as Fix391835 just before. Sorting rows
        ' by Fix number would place it first, far from its Nr position.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix335234/7600/free/443654_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2673007
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392505/7600/free/445415_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2673042
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2673042
        ' The htfx ver "2" row of Nr 2673042 carries "-v2-" in its file names, matching its ver,
        ' while the ver "" row above has no address at all. So the tag in a file name shows up
        ' only on rows that actually have an address.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2" & _
            "013/02/windows6.1-kb2673042-v2-x64_00dd3551a6bfa8bbbfd73083cb03aaab80466e56.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2" & _
            "013/02/windows6.1-kb2673042-v2-x86_c18f549a9212e3a80af338dd15d70f7ef92d2724.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2673129
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix394471/7600/free/444232_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2673347
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397213/7600/free/448148_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397213/7600/free/448146_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2673977
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391160/7600/free/444053_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391160/7600/free/444048_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2674100
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393105/7600/free/444177_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393105/7600/free/444176_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2674365
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392174/7600/free/444166_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392174/7600/free/444165_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2674551
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392672/7600/free/444266_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2674705
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393384/7600/free/445473_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393384/7600/free/445468_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2674913
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391421/7600/free/444233_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391421/7600/free/444217_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' In this row Nr is written before ver, as in a few others. The fields are separate, so
        ' the order of these assignments has no effect. Nr 2675157 has an IE8 row and an IE9 row;
        ' the IE9 file names start with "ie9-", and ver is the only field that separates the pair.
        Direct_Link(AnzDirectLinks).Nr = 2675157
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/03/windows6.1-kb2675157-x64_D956F1C33D116001F51B2DE557E732AF0EB841B4.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/03/windows6.1-kb2675157-x86_A5455191D546CAF271A916332DF3272E98AA35DB.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2675157
        ' The IE9 files sit in the same folder as the IE8 files, with "ie9-" before "windows6.1".
        ' Both rows of Nr 2675157 are adjacent and differ only in ver and addresses. Swapping the
        ' two ver values would silently give each variant the other's files; nothing in this
        ' method would raise an error.
        Direct_Link(AnzDirectLinks).ver = "IE9"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/03/ie9-windows6.1-kb2675157-x64_24E2433CE4E924110E03AD1FE6A0211B1B82211F.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/03/ie9-windows6.1-kb2675157-x86_74F1A565B04026317EEF954CA8E6E9C976DA20F1.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2675275
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395387/7600/free/444205_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395387/7600/free/444204_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' Nr 2675332 is an IE8 row on hotfixv4, not on download.windowsupdate.com like Nr 2675157.
        ' A ver value therefore says nothing about the host or the shape of the address.
        Direct_Link(AnzDirectLinks).Nr = 2675332
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix387906/7600/free/445877_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix387906/7600/free/445875_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2675469
        ' This .Net Framework 2.0 row has version folder 50727.5720, one above the 50727.5719 of
        ' Nr 2650146, 2654347 and 2669522, together with its own DevDiv956416. The last digits of
        ' the version folder change from update to update and are copied as published.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Ne" & _
            "t%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv956416/50727.5720/free/444343_intl_x64_zip." & _
            "exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Ne" & _
            "t%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp2/DevDiv956416/50727.5720/free/444342_intl_i386_zip." & _
            "exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2675498
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391424/7600/free/444215_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix391424/7600/free/444214_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2675611
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390077/7600/free/444192_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390077/7600/free/444189_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2675612
        ' This address uses a different path on the same host, and its file names carry "ENU"
        ' where the other rows carry "intl". It is copied as is, not assembled from the common
        ' path.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Utilities%20and%20SDK%20for%20Win7%20" & _
            "and%20Win2K8R2/latest/PKG19582/639/free/446942_ENU_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Utilities%20and%20SDK%20for%20Win7%20" & _
            "and%20Win2K8R2/latest/PKG19582/639/free/446941_ENU_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2675614
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2675614
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396676/7600/free/447581_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396676/7600/free/447579_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2675625
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396150/7600/free/444196_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396150/7600/free/444195_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2675785
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix387621/7600/free/444235_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix387621/7600/free/444248_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2675806
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix388736/7600/free/444225_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix388736/7600/free/444247_intl_x64_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2676562
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/04/windows6.1-kb2676562-x64_446b9165a9a52540896cefb69f6de1d193416056.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/04/windows6.1-kb2676562-x86_16ce9be3400bc75c415b1a90518c150d1927b8df.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2677070
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2" & _
            "012/05/windows6.1-kb2677070-x64_30bcf5b5cc07a36bbeada43529186d910a9745bf.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2" & _
            "012/05/windows6.1-kb2677070-x86_ac88f7a81ee8a3a112d3db5ae70802e6821397f7.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2677246
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395644/7600/free/445067_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395644/7600/free/445065_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2677323
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix402264/7600/free/448217_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2678068
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392099/7600/free/444860_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392099/7600/free/444844_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2678241
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix394272/7600/free/444558_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2679054
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix394710/7600/free/445306_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        ' Nr 2679255 exists only as ver "2", and its file names carry "-v2-"; this method has no
        ' ver "" row for it. A tagged address can therefore be the only row of its Nr, as with Nr
        ' 2699779.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2679255
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2" & _
            "012/03/windows6.1-kb2679255-v2-x64_bebd9119d6887e045856564452d97957155e3588.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2" & _
            "012/03/windows6.1-kb2679255-v2-x86_78ab6692bdadb4121a7ae8cb299b70c8a5605971.msu"

        AnzDirectLinks += 1
        ' Nr 2679255 and the four rows after it, Nr 2680097, 2680243, 2680464 and 2680906, are all
        ' ver "2". Each of the four is the only row of its Nr, and their hotfixv4 file names carry
        ' no version tag. For these rows, ver is the only place the variant is recorded.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2680097
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396221/7600/free/445196_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396221/7600/free/445191_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2680243
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395665/7600/free/444507_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395665/7600/free/444477_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2680464
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396218/7600/free/444465_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396218/7600/free/444456_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2680906
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396879/7600/free/445248_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396879/7600/free/445246_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2681116
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397799/7600/free/445020_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397799/7600/free/445018_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        ' Nr 2681584 combines a lone ver "3" with an x64-only address; x86 is written as "". None
        ' of the fields constrains another: ver, the host and which columns are filled all vary
        ' independently from row to row.
        Direct_Link(AnzDirectLinks).Nr = 2681584
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397179/7600/free/444707_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2682011
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix388835/7600/free/445345_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix388835/7600/free/445339_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2682616
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395273/7600/free/444585_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395273/7600/free/444584_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2682814
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390839/7600/free/445167_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix390839/7600/free/445072_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2682997
        ' This address has an extra "/d" segment before "msdownload" that the other
        ' download.windowsupdate.com rows lack. The segment belongs to this address and is not to
        ' be dropped to match the others.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/d/msdownload/update/software/htfx" & _
            "/2013/08/windows6.1-kb2682997-x64_57ab16192ac2e50e3b793249c1bafb4cbeab11a9.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2683484
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395526/7600/free/445236_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395526/7600/free/445235_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2683549
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396035/7600/free/445310_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396035/7600/free/445309_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2683817
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396132/7600/free/445050_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396132/7600/free/445049_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2683913
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395909/7600/free/444841_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395909/7600/free/444836_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' Another run of rows that exist only as ver "2" starts here: Nr 2684479, 2684578 and
        ' 2684600. Like the run at Nr 2680097, none of them has a ver "" row or a version tag in
        ' its file names.
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2684479
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396562/7600/free/445056_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396562/7600/free/445053_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2684578
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397670/7600/free/445430_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397670/7600/free/445427_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2684600
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix398110/7600/free/445342_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix398110/7600/free/445337_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2684681
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396259/7600/free/445355_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396259/7600/free/445349_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2684793
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395140/7600/free/445231_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395140/7600/free/445230_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2684965
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393096/7600/free/445068_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix393096/7600/free/445066_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2684982
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix394276/7600/free/445058_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix394276/7600/free/445055_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2685007
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix401711/7600/free/447595_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix401711/7600/free/447593_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2685051
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397210/7600/free/446674_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397210/7600/free/446672_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2685088
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix400115/7600/free/447393_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix400115/7600/free/447392_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2685747
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/B/4/E/B4E95DD6-DDE4-46D0-B2" & _
            "D6-8FC7E8DC2AA9/Windows6.1-KB2685747-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/B/4/E/B4E95DD6-DDE4-46D0-B2" & _
            "D6-8FC7E8DC2AA9/Windows6.1-KB2685747-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2685811
        ' Nr 2685811 and Nr 2685813 sit in the same updt folder and differ in the kb number and
        ' the suffixes. Copying one row into the other and changing only the kb number would keep
        ' the wrong suffixes and give an address that differs from the published one.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2" & _
            "012/11/windows6.1-kb2685811-x64_191e09df632b70fd4f4b27d4cb9227f7c5a1c98c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2" & _
            "012/11/windows6.1-kb2685811-x86_4db620a8b8e85bab4822626530d01fd923c28786.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2685813
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2" & _
            "012/11/windows6.1-kb2685813-x64_22a969bada171678b0936bb320e6a7778e8adc07.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2" & _
            "012/11/windows6.1-kb2685813-x86_d2c51b6b97d4ffcb069bcaafbff3135e96fe18e5.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2685867
        ' This path lies outside the Windows 7 tree used by most hotfixv4 rows and has a version
        ' folder in place of the numbered folder. There is an x64 file only, as for Nr 2686857 and
        ' Nr 2686867.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/SBS%202011%20Essentials/nosp/KB2685867" & _
            "/6.1.8800.16396/free/446482_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2685888
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396042/7600/free/445315_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396042/7600/free/445314_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2685889
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix394445/7600/free/445409_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix394445/7600/free/445404_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2685891
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396097/7600/free/445343_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2685893
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396171/7600/free/445238_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396171/7600/free/445237_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2685909
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395428/7600/free/446032_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395428/7600/free/446011_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2685939
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/05/windows6.1-kb2685939-x64_77e00094178df5b33701741cbddb5df861cec20c.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/05/windows6.1-kb2685939-x86_cac98814ead01349d47680ad3ee187024d6b105a.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2686369
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396623/7600/free/445443_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396623/7600/free/445426_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2686795
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix389803/7600/free/445463_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix389803/7600/free/445461_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2686831
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/05/windows6.1-kb2686831-x64_38627b142dc96c05310500fe246a797a3c3b973f.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/05/windows6.1-kb2686831-x86_a1c7b74bbd35ee2d53ee54ec626872d4e16041a4.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2686857
        ' This split falls inside the version folder: "1639" and "6" join into "16396", the same
        ' version folder that Nr 2685867 and Nr 2686867 show whole.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/WHS%202011/nosp/KB2686857/6.1.8800.1639" & _
            "6/free/446483_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2686867
        ' This split falls inside a folder name: "nos" and "p/KB2686867" join into
        ' "nosp/KB2686867".
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Win08%20R2%20Storage%20Essentials/nos" & _
            "p/KB2686867/6.1.8800.16396/free/446484_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2686872
        ' This is the third "no download link" row. It has ver "" and no flag, just like Nr
        ' 2664313.
        Direct_Link(AnzDirectLinks).x64 = "no download link"
        Direct_Link(AnzDirectLinks).x86 = "no download link"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2686921
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397215/7600/free/445410_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397215/7600/free/445414_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2687190
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395367/7600/free/445424_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395367/7600/free/445393_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' Here a server-only row with ver "" is followed by a ver "2" row with addresses. The same
        ' pattern recurs for Nr 2654644, 2661663, 2664888, 2665720, 2673042, 2675614, 2693010,
        ' 2695321 and 2695426. Nr 2671874 and Nr 2697738 follow it with ver "3" instead. In every
        ' such pair here, the server-only row comes first.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2687646
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        ' The address row of Nr 2687646 is itself x64 only. A ver "2" row that follows a
        ' server-only row does not need both columns filled; here x86 is written as "" as on any
        ' x64-only row.
        Direct_Link(AnzDirectLinks).Nr = 2687646
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix388849/7600/free/445464_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2687741
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix388724/7600/free/445436_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2687753
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392120/7600/free/445413_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392120/7600/free/445401_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2687799
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396159/7600/free/445593_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396159/7600/free/445591_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2687862
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396542/7600/free/445431_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396542/7600/free/445429_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2688074
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/htfx/2" & _
            "012/12/windows6.1-kb2688074-x64_a5ecaecb7dcd7abd6ed7bf18389f07c5d550c2c2.msu"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2688203
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix399283/7600/free/446380_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix399283/7600/free/446379_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2688338
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/04/windows6.1-kb2688338-x64_aaea556a4bec3a5e3495f240499729c2a586d478.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/04/windows6.1-kb2688338-x86_561587e8bfd7a9e53cfd2e1f858e8526ae6286ef.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2688730
        ' This .Net Framework 2.0 address has "sp1" where every other .Net Framework row here has
        ' "sp2", and its version folder is 50727.5723. The segment is copied as published;
        ' changing it to match the other rows would give a different address.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/.Ne" & _
            "t%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp1/DevDiv965999/50727.5723/free/446502_intl_x64_zip." & _
            "exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/.Ne" & _
            "t%20Framework%202.0%20–%20Win7%20SP1,%20Windows%20Server%202008%20R2%20SP1%20(CBS)/sp1/DevDiv965999/50727.5723/free/446501_intl_i386_zip." & _
            "exe"

        ' Nr 2688892 has only this ver "2" row, and it has no address. Like Nr 2664825 ver "3", a
        ' row can be server-only without any ver "" row for the same Nr.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2688892
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2689311
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix398706/7600/free/445602_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix398706/7600/free/445601_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2690528
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395446/7600/free/446015_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395446/7600/free/446013_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2690533
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/04/windows6.1-kb2690533-x64_b29b40f47cdf66f570c3729d36680f1d00dd9c66.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/04/windows6.1-kb2690533-x86_b6d7cced04f684e14527d6e9ea8c1b2d303fe6c9.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2690750
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397895/7600/free/446313_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397895/7600/free/446312_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2691043
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix399588/7600/free/446934_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix399588/7600/free/446933_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2691156
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix399605/7600/free/447390_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix399605/7600/free/447388_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2691442
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/06/windows6.1-kb2691442-x64_4bc9945086b6b1f3d4af7af7952f2474c591b906.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/06/windows6.1-kb2691442-x86_800d78093e13793f2e81fc023327aae97c5c56f0.msu"

        AnzDirectLinks += 1
        ' ver "9" appears only here. ver is text, so "9" is not compared as a number with "2" or
        ' "3". As text it sorts after both, and "IE10" sorts before "IE8" and "IE9", because the
        ' character "1" comes before "8" and "9".
        Direct_Link(AnzDirectLinks).ver = "9"
        Direct_Link(AnzDirectLinks).Nr = 2691586
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396274/7600/free/445622_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396274/7600/free/445620_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2691785
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396068/7600/free/445744_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396068/7600/free/445743_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2691967
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/8/6/6/86666E01-170B-486F-82" & _
            "78-3F3E7F185A82/Windows6.1-KB2691967-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/8/6/6/86666E01-170B-486F-82" & _
            "78-3F3E7F185A82/Windows6.1-KB2691967-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2692929
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395847/7600/free/446374_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395847/7600/free/446373_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2693010
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2693010
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix400074/7600/free/450376_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix400074/7600/free/450362_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2693187
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395756/7600/free/446119_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395756/7600/free/446118_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2693391
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396312/7600/free/445777_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396312/7600/free/445775_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2695150
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397275/7600/free/446279_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397275/7600/free/446277_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' This IE8 row has no IE9 partner in this method; neither do Nr 2675332 and Nr 2695422. A
        ' ver of "IE8" therefore does not imply that an "IE9" row exists for the same Nr.
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).Nr = 2695166
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix402493/7600/free/446957_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix402493/7600/free/446955_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2695207
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395695/7600/free/446302_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395695/7600/free/446301_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2695321
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2695321
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix399800/7600/free/449908_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix399800/7600/free/449909_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2695401
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395797/7600/free/446461_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395797/7600/free/446459_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2695422
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix399398/7600/free/445888_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix399398/7600/free/445876_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2695426
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2695426
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix407271/7600/free/450983_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix407271/7600/free/450984_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2695584
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix398717/7600/free/446018_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix398717/7600/free/446017_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2695962
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/F/1/6/F16BAC38-1DA4-4F08-9A" & _
            "B9-BD5DAE550922/Windows6.1-KB2695962-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/9/9/0/99074F29-ED99-41D5-B0" & _
            "7C-6B98C4B5FD54/Windows6.1-KB2695962-x86.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2696020
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397631/7600/free/446437_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397631/7600/free/446439_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2696718
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395712/7600/free/446924_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix395712/7600/free/446922_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2696739
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397328/7600/free/446121_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397328/7600/free/446120_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2697479
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396437/7600/free/446445_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396437/7600/free/446440_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2697537
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2697645
        ' Nr 2697645, 2697737 and 2697738 follow each other closely, yet they are separate
        ' updates: 2697737 has one plain row, while 2697738 has a server-only row and a ver "3"
        ' row. A Nr typed one off would move a row to a neighbouring update, and nothing in this
        ' method would notice.
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397222/7600/free/446308_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397222/7600/free/446310_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2697737
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396882/7600/free/446303_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396882/7600/free/446307_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2697738
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2697738
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397737/7600/free/446305_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397737/7600/free/446309_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2697865
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397052/7600/free/446377_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397052/7600/free/446375_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2698152
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix398282/7600/free/446443_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix398282/7600/free/446441_intl_i386_zip.exe"

        AnzDirectLinks += 1
        ' Nr 2698155 has three rows. The ver "" and ver "2" rows are both only_on_BRITENIX_server
        ' with no address; the ver "3" row carries the direct addresses. Only ver separates the
        ' three.
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2698155
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2698155
        Direct_Link(AnzDirectLinks).x64 = ""
        Direct_Link(AnzDirectLinks).x86 = ""
        Direct_Link(AnzDirectLinks).only_on_BRITENIX_server = True

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "3"
        Direct_Link(AnzDirectLinks).Nr = 2698155
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397378/7600/free/446408_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397378/7600/free/446407_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2698279
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397993/7600/free/446419_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397993/7600/free/446418_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2698365
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/06/windows6.1-kb2698365-x64_f3ad859582ad240c95b9ed867bc9b99e39d15ba9.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/06/windows6.1-kb2698365-x86_d9f8e37cc61ab4abce802c29fe20a8e270321373.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2698654
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix398472/7600/free/446455_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2698666
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix387509/7600/free/446447_intl_i386_zip.exe"
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix387509/7600/free/446448_intl_x64_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2698672
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix396764/7600/free/446462_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = ""

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2698707
        Direct_Link(AnzDirectLinks).x64 = "https://download.microsoft.com/download/5/5/A/55AD8E76-1FCB-41ED-86" & _
            "3C-5ADEDA5FFB07/Windows6.1-KB2698707-x64.msu"
        Direct_Link(AnzDirectLinks).x86 = "https://download.microsoft.com/download/E/4/8/E486FA51-C0F0-4E1F-93" & _
            "30-299230C236F0/Windows6.1-KB2698707-x86.msu"

        ' Nr 2698800 appears only as ver "2", as does Nr 2698957 below. Neither has a version tag
        ' in its hotfixv4 file names. Their ver is copied as published and is not derived from the
        ' address.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2698800
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix398093/7600/free/446453_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix398093/7600/free/446452_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2698888
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix401703/7600/free/446525_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix401703/7600/free/446492_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2698957
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix400417/7600/free/446477_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix400417/7600/free/446476_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = "2"
        Direct_Link(AnzDirectLinks).Nr = 2699779
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/updt/2" & _
            "012/06/windows6.1-kb2699779-v2-x64_5e7442a8c5f6e36bba86127ecc2f08bf9a887189.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/updt/2" & _
            "012/06/windows6.1-kb2699779-v2-x86_93183481f93aa0b8081da1eb40842d76fa8118be.msu"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2699780
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397920/7600/free/446475_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix397920/7600/free/446473_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2699813
        ' This is the second .cab row. Its address sits under a different folder name than the
        ' first one, and again there is no x86 file.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/uprl/2" & _
            "012/06/wssg-kb2699813-x64-enu_7d2b175259ca3598776f98ff120cf188d62259c1.cab"
        Direct_Link(AnzDirectLinks).x86 = ""
        ' cab must be set here just as for Nr 2652984. If it were left out, this row would keep
        ' whatever cab value its slot held before.
        Direct_Link(AnzDirectLinks).cab = True

        ' The row above set cab = True on its own slot only. This row writes a new slot, never
        ' writes cab, and so relies on its slot starting False. The same holds for every row after
        ' a cab or only_on_BRITENIX_server row.
        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).ver = ""
        Direct_Link(AnzDirectLinks).Nr = 2699817
        Direct_Link(AnzDirectLinks).x64 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392065/7600/free/446490_intl_x64_zip.exe"
        Direct_Link(AnzDirectLinks).x86 = "http://hotfixv4.microsoft.com/Windows%207/Windows%20Server2008%20R" & _
            "2%20SP1/sp2/Fix392065/7600/free/446489_intl_i386_zip.exe"

        AnzDirectLinks += 1
        Direct_Link(AnzDirectLinks).Nr = 2699988
        Direct_Link(AnzDirectLinks).ver = "IE8"
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/05/windows6.1-kb2699988-x64_EF4438C952B2EF46C90AD963097E94C6C7C1397E.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/05/windows6.1-kb2699988-x86_EFBD38FFFCBD41D42565FBB2B5C81A7C6D481702.msu"

        ' If Direct_Link is shorter than the rows need, the method stops partway. For example,
        ' with counter 0 on entry and an array upper bound of 100, rows 1 to 100 are written, then
        ' the next increment raises the counter to 101 and the write at index 101 throws. After
        ' this final increment without a failure, the counter is one above the value it held at
        ' the IE8 row of Nr 2699988.
        AnzDirectLinks += 1
        ' This is the last row of the method. When the method returns, AnzDirectLinks equals this
        ' row's index, for example 261 if it was 0 on entry. Adding or removing a row anywhere
        ' above shifts the index of every later row by one, so no code may rely on a fixed index
        ' into these rows.
        Direct_Link(AnzDirectLinks).Nr = 2699988
        Direct_Link(AnzDirectLinks).ver = "IE9"
        ' The IE9 files again start with "ie9-" and sit in the same folder as the IE8 files of the
        ' row above, which lands one index lower. As with Nr 2675157, ver is the only field
        ' besides the addresses that tells the two rows of Nr 2699988 apart.
        Direct_Link(AnzDirectLinks).x64 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/05/ie9-windows6.1-kb2699988-x64_5E9BD26B8D993D64CD0EE8B352E4207305ABCEDB.msu"
        Direct_Link(AnzDirectLinks).x86 = "http://download.windowsupdate.com/msdownload/update/software/secu/2" & _
            "012/05/ie9-windows6.1-kb2699988-x86_2820E2FD398378D2CF4B1EDDE7A086764438F7C2.msu"

    End Sub


End Module
