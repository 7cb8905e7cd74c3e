' Turns a package listing from the Deployment Image Servicing and Management tool into an array of
' Package records. The listing is either read from a file or, for a reference file, taken as lines
' the caller has already split. Get_Data_From_File first screens the file for encoding, output
' from the wrong OS and tool error text, then checks twelve header lines and learns the table's
' column positions from the dashed separator row. Each data row is cut into columns, and its
' identity string is split at "~" into name, hex code, platform, language and version. A large
' Select on the name then assigns KB numbers, download file names, status texts and category
' flags. For non-reference input it also sets module-level "installed" flags and summary texts
' that the rest of MainProgram reads, and ErrorText ends up empty only after a complete run.
Partial Module MainProgram

    ''' <summary>
    ''' Preconditions: PackInput must already be sized by the caller, because rows are stored from
    ''' index 1 up to DataLines and nothing here resizes it. line11words needs slots 1 to 4.
    ''' FileType selects reference mode only when it equals "ReferenceFile " exactly, trailing space
    ''' included; in that mode the file is never opened and ainput must already hold the listing
    ''' split at carriage returns. FoundationType is read as well as written: some cases set it only
    ''' while it is still 0.
    ''' </summary>
    Public Sub Get_Data_From_File(FileIn As String, ByRef DataLines As Long, ByRef PackInput() As Package, ByRef FoundationType As Integer,
                                  ByRef Language As String, ByRef line11words() As String, ByRef English_lp_installed As Boolean, FileType As String, ByRef ErrorText As String,
                                  Optional ByRef ainput() As String = Nothing)

        Dim savelines(30), line As String
        ' Expected text for each header line, indexed by that line's number 1 to 12. Some slots
        ' are addressed through module constants instead of literals. Slots used as prefix
        ' patterns for the data rows are kept here as well.
        Dim datapos(30) As String
        ' sp(1), sp(2) and sp(3) are the 1-based positions of the three "|" characters in the
        ' separator row, and sp(0) is that row's length. They are computed once in Case 10 and
        ' then reused to slice the column header and every data row, so all rows must share the
        ' separator row's column layout.
        Dim sp(3) As Integer
        Dim i, z As Long
        Dim spaces As Boolean
        Dim pack As Package
        Dim reader As System.IO.StreamReader
        Dim strVers As String
        Dim x As Long
        Dim w$
        ' True when the next element to read lies past the end of ainput; the header loop checks
        ' it to report a truncated file instead of indexing past the array.
        Dim end_loop As Boolean
        ' Width used to cut the Install Time column, derived from sp after the header is parsed;
        ' see the worked example where it is computed.
        Dim Install_time_length As Integer

        ' Preset so that any early Exit Sub that does not write its own message still reports a
        ' bad format. Only the final assignment after the data loop clears ErrorText, so the
        ' caller can treat a non-empty ErrorText as failure.
        ErrorText = "Bad File Format" & vbNewLine
        ' Exceptions from malformed rows end up in the Catch. Examples are Mid with a negative
        ' length when a "~" or space is missing, Convert.ToInt64 on non-hex text, CDbl or CLng on
        ' non-numeric text, and an index past the end of ainput. The Catch replaces ErrorText with
        ' the exception message, and rows already stored in PackInput and counted in DataLines
        ' stay as they are.
        Try
            datapos(1) = ""
            datapos(2) = "Deployment Image Servicing and Management tool"
            datapos(3) = "Version: "
            datapos(4) = ""
            datapos(5) = "Image Version: 6."
            datapos(6) = ""
            datapos(7) = "Packages listing:"
            datapos(8) = ""
            datapos(9) = ""
            ' Default separator pattern only. Case 10 rebuilds this slot from the actual separator
            ' row, so column widths in the input may differ from this literal.
            datapos(SBS2011) = "----------------------------------------------------------------------------------------------------------------- | ---------- | --------------- | ----------------"
            ' Default column-header pattern only. Case 11 rebuilds it from the real header,
            ' keeping the titles found there at the positions taken from the separator row.
            datapos(WSS2008) = "Package Identity                                                                                                  | State      | Release Type    | Install Time"
            datapos(WHS2011) = datapos(8)
            ' Prefix that marks identities handled on the ordinary update path. Its 18 characters
            ' are skipped later by Mid$(pack.Identity, 19).
            datapos(PosReady7) = "Microsoft-Windows-"
            ' Prefix for "Package_for_KB" identities. Its 14 characters are skipped later by
            ' Mid$(pack.Identity, 15), so the remainder begins with the KB number.
            datapos(ThinPC) = "Package_for_KB"
            datapos(15) = ""
            datapos(16) = "The operation completed successfully."
            datapos(17) = "Package_for_RollupFix"

            '=====================================================================

            'All following lines are only for German systems with german input file
            '   (obsolete, because PACKAGE.TXT is always created with /ENGLISH switch)

            '=====================================================================

            savelines(2) = "Tool zur Abbildverwaltung f" & Chr(129) & "r die Bereitstellu"             ' f<ü> die Bereitstellung von Windows- = OK
            savelines(5) = "Abbildversion: 6."                                                        ' 6.3.9600.16384 = OK
            savelines(7) = "Paketauflistung:"
            savelines(16) = "Der Vorgang wurde erfolgreich beendet"

            Dim UnicodeCoding As New System.Text.UnicodeEncoding
            Dim ASCIICoding As New System.Text.ASCIIEncoding
            ' ASCII is the default decoding; the first-line probe below switches to
            ' UnicodeEncoding (UTF-16 little-endian) only when it sees a byte-order mark.
            Dim coding As System.Text.Encoding = ASCIICoding

            ' Reference mode skips every file access and error screening and goes straight to
            ' header validation on the caller's ainput.
            If FileType <> "ReferenceFile " Then
                ' Legacy VB file I/O on file number 1, opened binary and read-only with writes by
                ' others blocked. FileOpen raises an error if number 1 is already open, so no
                ' other open may use that number during this call.
                FileOpen(1, FileIn, OpenMode.Binary, OpenAccess.Read, OpenShare.LockWrite)
                z = 0
                If EOF(1) = False Then

                    line = LineInput(1)

                    ' The first line read in binary mode is compared with the two bytes FF FE, the
                    ' UTF-16 little-endian byte-order mark. Only an exact match switches the
                    ' reader below to Unicode decoding.
                    If line = Chr(255) & Chr(254) Then                                   'unicode code must be checked
                        coding = UnicodeCoding
                    End If
                    ' A listing whose first line starts with "Current Edition" comes from a
                    ' different tool output. It is rejected with its own message before anything
                    ' is parsed, and the file is closed first so the Return leaves nothing open.
                    If line.StartsWith("Current Edition") Then
                        FileClose(1)
                        ErrorText = "This file is not for Windows7! " & "Bad File Format" & vbNewLine
                        Return
                    End If
                End If

                ' The probe handle is closed before the file is reopened through a StreamReader
                ' with the chosen encoding, so the file is not held open twice.
                FileClose(1)

                reader = My.Computer.FileSystem.OpenTextFileReader(FileIn, coding)

                ' Split only at carriage returns, so with CRLF line ends every element after the
                ' first begins with a line feed. Example: "A" CR LF "B" CR LF gives "A", LF+"B",
                ' LF. The header and data loops strip that leading LF from each next element
                ' before reading it, and the error scans below allow for it.
                ainput = reader.ReadToEnd().Split(Chr(13))
                reader.Close()

                If ainput.Length >= 1 Then line = ainput(0)

                ' Probe for elevation error 740. If the second element is not exactly "Error:
                ' 740", the first pass jumps straight to the test label with z = 0. Otherwise up
                ' to six following elements are appended to ErrorText, and z > 1 makes the method
                ' return with that text.
                While z < ainput.Length - 1 And z < 6
                    line = ainput(z + 1)

                    If (line <> "Error: 740" And z = 0) Then GoTo test

                    z = z + 1
                    ErrorText = ErrorText & vbNewLine & line
                End While
test:
                ' Exit Sub only when the 740 loop ran more than once; a z of 0 or 1 falls through
                ' to the general error scan.
                If z > 1 Then Exit Sub

                ' spaces here means "a tool error line was found", not whitespace. ErrorText is
                ' reset so that text from the 740 probe does not leak into this scan.
                spaces = False
                ErrorText = "Bad File Format" & vbNewLine
                z = 0
                ' Scans at most the nine elements after the first. A listing that starts normally
                ' has its header there, so a tool error message appears early if it appears at
                ' all.
                While z < ainput.Length - 1 And z < 9
                    line = ainput(z + 1)                                                      'Maximal 8 lines until English Code Page
                    ' Position 2 is checked as well as position 1 because an element after the CR
                    ' split may still begin with the line feed left from the CRLF pair.
                    If Mid(line, 1, 7) = "Error: " Or Mid(line, 2, 7) = "Error: " Then
                        spaces = True
                        ErrorText = "Dism Error" & vbNewLine
                    End If
                    z = z + 1
                    ' Elements that are empty or a single character, such as a bare leftover line
                    ' feed, are not appended to the error text.
                    If line <> "" And line.Length <> 1 Then ErrorText = ErrorText & line
                End While
                ' Once an error line is seen, collection continues up to element 11 so the tool's
                ' full message reaches the caller, and then the method returns with "Dism Error"
                ' at the start of ErrorText.
                If spaces Then
                    While z < ainput.Length - 1 And z < 11
                        line = ainput(z + 1)
                        z = z + 1
                        If line <> "" And line.Length <> 1 Then ErrorText = ErrorText & line
                    End While
                    Exit Sub
                End If
            End If

            ' DataLines restarts at 0 on every call. Stale entries in PackInput beyond the new
            ' count are not cleared, so callers must rely on DataLines and not on the array
            ' length.
            DataLines = 0
            i = 0

            For z = 1 To 12
                end_loop = i >= ainput.Length
                If Not end_loop Then

                    line = ainput(i)
                    i = i + 1
                    ' After line z is taken from element z - 1, element z is the next line to
                    ' read. Its leading LF from the CR split is removed now so that prefix
                    ' comparisons on it start at the real first character.
                    If z < ainput.Length AndAlso Left(ainput(z), 1) = vbLf Then
                        ainput(z) = Mid(ainput(z), 2)
                    End If
                    ' Written before each check so that any Exit Sub in the Select reports which
                    ' header line failed and what it held.
                    ErrorText = "Bad File Format" & vbNewLine & vbNewLine & "at line " & z & " of inputfile!" & vbNewLine & vbNewLine & "Line content: " & vbNewLine & line

                    Select Case z

                        Case 10
                            sp(1) = InStr(line, "|")
                            If sp(1) = 0 Then Exit Sub
                            sp(2) = InStr(sp(1) + 1, line, "|")
                            If sp(2) = 0 Then Exit Sub
                            sp(3) = InStr(sp(2) + 1, line, "|")
                            If sp(3) = 0 Then Exit Sub
                            sp(0) = Len(line)

                            ' Rebuilds the separator from the measured positions so the row must
                            ' be only dashes and " | ". Example: "---- | --- | -- | -----" gives
                            ' sp(1) = 6, sp(2) = 12, sp(3) = 17 and sp(0) = 23, so the dash counts
                            ' are 6-2 = 4, 12-6-3 = 3, 17-12-3 = 2 and 23-17-1 = 5, which
                            ' reproduces the row exactly.
                            datapos(SBS2011) = StrDup(sp(1) - 2, "-") & " | " & StrDup(sp(2) - sp(1) - 3, "-") & " | " & StrDup(sp(3) - sp(2) - 3, "-") & " | " & StrDup(sp(0) - sp(3) - 1, "-")
                            ' The same layout with dashes turned into spaces becomes the blank
                            ' template into which Case 11 writes the column titles.
                            datapos(WSS2008) = Replace(datapos(SBS2011), "-", " ")
                            ' The comparison takes Len(pattern) characters from the start of the
                            ' row and uses datapos(z), so it checks against the rebuilt slot only
                            ' where that constant names this line's slot.
                            If Mid(line, 1, Len(datapos(z))) <> datapos(z) Then Exit Sub

                        Case 11
                            line11words(1) = RTrim(Mid(line, 1, sp(1) - 1))
                            line11words(2) = RTrim(Mid(line, sp(1) + 2, sp(2) - sp(1) - 2))
                            line11words(3) = RTrim(Mid(line, sp(2) + 2, sp(3) - sp(2) - 2))
                            line11words(4) = RTrim(Mid(line, sp(3) + 2))
                            ' The Mid statement overwrites characters in place without changing
                            ' the string's length, so each title lands at its column start. With
                            ' the example widths, title 2 starts at 6+2 = 8. A title longer than
                            ' the rest of the template is cut off.
                            Mid(datapos(WSS2008), 1) = line11words(1)
                            Mid(datapos(WSS2008), sp(1) + 2) = line11words(2)
                            Mid(datapos(WSS2008), sp(2) + 2) = line11words(3)
                            Mid(datapos(WSS2008), sp(3) + 2) = line11words(4)
                            datapos(WSS2008) = RTrim(datapos(WSS2008))
                            ' The header must then match the rebuilt template, which means its
                            ' titles start exactly at the column positions taken from the
                            ' separator row.
                            If Mid(line, 1, Len(datapos(z))) <> datapos(z) Then Exit Sub

                        Case -2, 1, 3, 4, 6, 12
                            If Mid(line, 1, Len(datapos(z))) <> datapos(z) Then Exit Sub

                        Case 2
                            w = Mid(line, 1, Len(datapos(z)))
                            Select Case w
                                Case datapos(z)
                                    Language = "English"
                                Case Else
                                    ErrorText = vbNewLine & vbNewLine & vbNewLine & "Unsupported Language! " & vbNewLine & "Use the '/ENGLISH' switch to create Packages.Txt" & vbNewLine & vbNewLine & "or bad code page" & vbNewLine & "use chcp 850"
                                    Exit Sub
                            End Select

                    End Select
                Else
                    ErrorText = "Bad File Format" & vbNewLine & "unexpected end of file in line : " & z
                    Exit Sub
                End If
            Next

            ' Width of the last column from its first character, sp(3)+2, through the row length,
            ' plus three more. Example: sp(0) = 23 and sp(3) = 17 give 23 - 19 + 1 + 3 = 8, so
            ' install times up to three characters longer than the separator's last column are
            ' still kept whole.
            Install_time_length = sp(0) - (sp(3) + 2) + 1 + 3
            If FileType <> "ReferenceFile " Then
                ' Only a user listing publishes its width to the module-level
                ' Install_time_length_of_input_file; parsing a reference file leaves that value
                ' alone.
                Install_time_length_of_input_file = Install_time_length
            End If

            ' z now counts input lines for error messages. Data rows start after the twelve header
            ' lines, so a failing row is reported as z + 1.
            z = 12                                                    'First datalines (Below split up lines from line 12)
            end_loop = i > ainput.Length

            ' One Package per data row, appended in input order until an empty line or the end of
            ' ainput.
            While (Not end_loop)

                ' Each row starts from Pack0, so fields that a row's branch does not set keep
                ' Pack0's values instead of values from the previous row.
                pack = Pack0
                ErrorText = "Bad File Format" & vbNewLine & "unexpected end of file in line : " & z + 1
                line = ainput(i)
                i = i + 1
                ' Strips the leading LF from the element that the next pass will read, as in the
                ' header loop, so that an empty line really has length 0 and ends the loop.
                If Left(ainput(i), 1) = vbLf Then
                    ainput(i) = Mid(ainput(i), 2)
                End If

                ' An empty element ends the table. This is normally the blank line before the
                ' tool's closing status text, which is never parsed.
                If Len(line) = 0 Then Exit While

                ' Identity keeps the padding before the first "|" (sp(1)-1 characters, the last
                ' being the space of " | "). That trailing space is what lets the version be cut
                ' at the first space further down.
                pack.Identity = Mid(line, 1, sp(1) - 1)
                ' State and ReleaseType are cut between separators and right-trimmed, so later
                ' tests such as State = "Superseded" or StartsWith("Staged") see bare words.
                pack.State = Mid(line, sp(1) + 2, sp(2) - sp(1) - 2)
                pack.State = RTrim(pack.State)
                pack.ReleaseType = Mid(line, sp(2) + 2, sp(3) - sp(2) - 2)
                pack.ReleaseType = RTrim(pack.ReleaseType)
                ' Install Time is cut at sp(3)+2 with the widened length and right-trimmed. A
                ' blank cell gives an empty string, and both inner branches store the same trimmed
                ' text.
                If RTrim(Mid(line, sp(3) + 2, Install_time_length)) <> "" Then
                    strVers = RTrim(Mid(line, sp(3) + 2, Install_time_length))
                    If Install_time_length <= 16 Then
                        pack.InstallTime = strVers
                    Else
                        pack.InstallTime = strVers
                    End If
                Else
                    pack.InstallTime = ""
                End If
                ' Any "?" characters are removed from the install time text, keeping only the
                ' other characters.
                If pack.InstallTime.Contains("?") Then pack.InstallTime = pack.InstallTime.Replace("?", "")
                '-------------------------------------------------------------------------
                Dim Is_PosReady7_pack As Boolean = False
                Dim Is_ThinPC_pack As Boolean = False
                Dim Is_Embed_pack As Boolean = False
                Dim sInput As String = ""
                ' Routing of the identity. An identity with the datapos(PosReady7) prefix has that
                ' prefix dropped. "Package_for_KB" identities, or any identity containing
                ' "_for_KB", go to the KB path. Everything else counts as an ordinary named
                ' package with the whole identity as input.
                If Mid(line, 1, Len(datapos(PosReady7))) = datapos(PosReady7) Then
                    Is_PosReady7_pack = True
                    sInput = Mid$(pack.Identity, 19)
                End If
                ' This test is independent of the PosReady7 test. An identity that has the
                ' PosReady7 prefix and also contains "_for_KB" ends up on the KB path, with sInput
                ' taken after "_for_KB".
                If Mid(line, 1, Len(datapos(ThinPC))) = datapos(ThinPC) Then
                    Is_ThinPC_pack = True
                    sInput = Mid$(pack.Identity, 15)
                Else
                    ' "_for_KB" in any other place, for example "Package_2_for_KB1234567~…", still
                    ' yields a KB number, taken from the text after those seven characters, but
                    ' the row is marked BAD.
                    x = InStr(pack.Identity, "_for_KB")
                    If x > 0 Then
                        Is_ThinPC_pack = True
                        sInput = Mid$(pack.Identity, x + 7)
                        pack.StatusOfPack = "BAD"
                    End If
                End If
                ' Rows that match neither prefix are ordinary updates. They reuse the
                ' Is_PosReady7_pack flag so that they reach the big name-based Select below.
                If Is_PosReady7_pack = False And Is_ThinPC_pack = False Then                'This line is for normal updates
                    Is_PosReady7_pack = True
                    sInput = Mid$(pack.Identity, 1)
                End If
                RTrim(pack.Identity)
                '-------------------------------------------------------------------------
                x = InStr(sInput, "~")
                ' Name is everything before the first "~". With no "~", InStr returns 0, Mid gets
                ' length -1 and throws, and the Catch reports the exception.
                pack.Name = Mid$(sInput, 1, x - 1)
                sInput = Mid$(sInput, x + 1)

                ' A name ending in "_BF" is marked as an embedded LDR package. Example:
                ' "1234567_BF" passes the check because Val gives 1234567. "01234_BF" fails
                ' because Val gives 1234, which rebuilds as "1234_BF", so the row is marked BAD.
                If Right(pack.Name, 3) = "_BF" Then
                    Is_Embed_pack = True
                    pack.LDR_Pack = True
                    If ((CStr(Val(pack.Name)) & "_BF") <> pack.Name) Then pack.StatusOfPack = "BAD" ' bad KB number
                End If

                ' KB derivation for "_for_KB" rows. A valid _BF name becomes KB plus a "BF_" name.
                ' A purely numeric name becomes a positive KB. "number-TopLevel" is moved to the
                ' ordinary path with a positive KB. Anything else gets a negative KB and BAD.
                If Is_ThinPC_pack Then
                    If Is_Embed_pack = True And pack.StatusOfPack <> "BAD" Then
                        ' Example: name "1234567_BF" gives KB 1234567 and name "BF_1234567".
                        pack.KB = Val(Mid(pack.Name, 1, Len(pack.Name) - 3))
                        pack.Name = "BF_" & pack.KB
                    Else
                        strVers = CStr(Val(pack.Name))
                        If strVers <> pack.Name Or pack.StatusOfPack = "BAD" Then
                            ' Val stops at the first non-digit, so "1234567-TopLevel" gives
                            ' strVers "1234567". The rebuilt text matches, the row switches to the
                            ' ordinary-name path and keeps KB 1234567.
                            If strVers & "-TopLevel" = pack.Name Then
                                Is_ThinPC_pack = False
                                Is_PosReady7_pack = True
                                pack.KB = CLng(strVers)
                            Else
                                If Is_Embed_pack = True Then pack.Name = "BF_" & strVers
                                ' A negative KB marks a package that failed to install or could
                                ' not be parsed. Its absolute value still identifies the update,
                                ' which is why later lookups use Math.Abs(pack.KB).
                                pack.KB = -CDbl(strVers)
                                pack.StatusOfPack = "BAD"
                            End If
                        Else
                            pack.KB = CLng(pack.Name)
                        End If
                    End If
                End If

                If Math.Abs(pack.KB) = 2574819L And FileType = "ReferenceFile " And pack.LDR_Pack = False Then
                    pack.Identity = pack.Identity.Replace("6.1.1.7", "6.1.2.0")
                    sInput = sInput.Replace("6.1.1.7", "6.1.2.0")
                End If

                x = InStr(sInput, "~")
                ' The second "~" field is read as base-16. Example: "abcd" gives HexCode 43981,
                ' and text that is not hex throws into the Catch.
                pack.HexCode = Convert.ToInt64(Mid$(sInput, 1, x - 1), 16)
                sInput = Mid$(sInput, x + 1)

                x = InStr(sInput, "~")
                pack.Platform = Mid$(sInput, 1, x - 1)
                sInput = Mid$(sInput, x + 1)
                ' "amd64" is normalised to "x64" here, and every download file name below is built
                ' from this normalised platform.
                If pack.Platform = "amd64" Then pack.Platform = "x64"

                x = InStr(sInput, "~")
                ' x is 1 for an empty language field ("~~") and 0 when no "~" follows; both give
                ' an empty Language. With x = 0, Mid$(sInput, 1) leaves the rest unchanged, so
                ' version parsing still works.
                If x <= 1 Then
                    pack.Language = ""
                Else
                    pack.Language = Mid$(sInput, 1, x - 1)
                End If
                sInput = Mid$(sInput, x + 1)

                x = InStr(sInput, " ")
                pack.VersionText = Mid$(sInput, 1, x - 1)

                x = InStr(sInput, ".")
                pack.Version.Major = Mid$(sInput, 1, x - 1)
                sInput = Mid$(sInput, x + 1)

                x = InStr(sInput, ".")
                pack.Version.Minor = Mid$(sInput, 1, x - 1)
                sInput = Mid$(sInput, x + 1)

                x = InStr(sInput, ".")
                pack.Version.Build = Mid$(sInput, 1, x - 1)
                sInput = Mid$(sInput, x + 1)

                x = InStr(sInput, " ")
                pack.Version.Revision = Mid$(sInput, 1, x - 1)

                ' Hyphenation and spelling parent packages carry their language as a name suffix.
                ' Example: "IE-Hyphenation-Parent-Package-de-DE" gives Language "de-DE" and the
                ' bare name, so the Select below matches one Case for every language.
                If Is_PosReady7_pack = True Then

                    If (pack.Name.Contains("IE-Hyphenation-Parent-Package-")) Then
                        pack.Language = Mid(pack.Name, Len("IE-Hyphenation-Parent-Package-") + 1)
                        pack.Name = "IE-Hyphenation-Parent-Package"
                        ' A provisional KB from the version prefix. For matching versions, the
                        ' Select Case for the bare name assigns KB again and overrides this value.
                        If pack.VersionText.StartsWith("10.2.9200") Then
                            pack.KB = 2764913
                        Else
                            If pack.VersionText.StartsWith("11.2.9412") Then
                                pack.KB = 2849696
                            End If
                        End If
                    End If
                    If (pack.Name.Contains("IE-Spelling-Parent-Package-")) Then
                        pack.Language = Mid(pack.Name, Len("IE-Spelling-Parent-Package-") + 1)
                        pack.Name = "IE-Spelling-Parent-Package"
                        If pack.VersionText.StartsWith("10.2.9200") Then
                            pack.KB = 2764916
                        Else
                            If pack.VersionText.StartsWith("11.2.") Then
                                pack.KB = 2849696
                            End If
                        End If
                    End If
                End If

                ' Name clean-up before the Select. Suffixed IdentityServer names collapse to one
                ' name, and "-SP1-Restore" names are cut down to their base WinEmb name and tagged
                ' "Feature Pack", so they can reach the WinEmb cases and the feature-pack branch
                ' in Case Else.
                If Is_PosReady7_pack = True Then

                    If pack.Name.StartsWith("IdentityServer-Proxy-Package-TopLevel") Then pack.Name = "IdentityServer-Proxy-Package-TopLevel"
                    If pack.Name.StartsWith("IdentityServer-STS-Package-TopLevel") Then pack.Name = "IdentityServer-STS-Package-TopLevel"

                    If pack.Name.Contains("-SP1-Restore") Then
                        pack.Name = pack.Name.Replace("-Core-Package-SP1-Restore", "")
                        pack.Name = pack.Name.Replace("-Package-SP1-Restore", "")
                        pack.Name = pack.Name.Replace("WinEMB-", "WinEmb-")
                        pack.ReleaseType = "Feature Pack"
                        ' The restore package's version text "6.1.1.17514" is mapped to
                        ' "6.1.7601.17514", and Version is rebuilt from it so the numeric fields
                        ' match the new text.
                        If pack.VersionText = "6.1.1.17514" Then
                            pack.VersionText = "6.1.7601.17514"
                            pack.Version = VersionText_to_Version(pack.VersionText)
                        End If
                    End If

                    ' Maps each known package name to a KB, a download file name and category
                    ' flags. A Case with no matching version text leaves KB and filename as set
                    ' earlier, usually Pack0's values. Module-level flags change only when
                    ' FileType is not "ReferenceFile ", so comparing against a reference listing
                    ' cannot alter what the user's system reports.
                    Select Case pack.Name
                        Case "MediaFeaturePack-Basic-OOB-Package", "MediaFeaturePack-Premium-OOB-Package", "MediaFeaturePack-TopLevel-OOB-Package-TopLevel-MergedCab", "MediaFeaturePack-TopLevel-OOB-Package"
                            pack.KB = 968211
                            pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & "-RefreshPkg.msu"
                            ' The >= here is a string comparison, not a numeric one. Example:
                            ' "6.1.7601.2" >= "6.1.7601.17514" is True because "2" sorts after
                            ' "1".
                            If pack.VersionText >= "6.1.7601.17514" Then
                                If FileType <> "ReferenceFile " Then
                                    Debug.WriteLine("")
                                End If
                            End If
                        Case "Media-Format-OOB-Package-TopLevel-MergedCab", "Media-Format-OOB-Package"
                            pack.KB = 968212
                            pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & "-RefreshPkg.msu"
                            If pack.VersionText >= "6.1.7601.17514" Then
                                If FileType <> "ReferenceFile " Then
                                    ' Depends on row order: Foundation_is_Embedded is only True if
                                    ' an earlier row, such as an embedded language pack,
                                    ' EmbeddedCore-Package or a WinEmb feature pack, has already
                                    ' set it.
                                    If Foundation_is_Embedded Then pack.StatusInfoOfPack = "This update does nothing on embedded systems. "
                                End If
                            End If
                        Case "PlatformUpdate-Win7-SRV08R2-Package-TopLevel"
                            pack.KB = 2670838
                            pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            If pack.VersionText >= "7.1.7601.16492" Then
                                If FileType <> "ReferenceFile " Then
                                    ' Set only for a user listing and only when the version text
                                    ' is at least "7.1.7601.16492" by string order.
                                    PlatformUpdate_is_installed = True
                                End If
                            End If
                        Case "WinEmb-Tablet-Core", "WinEmb-Tablet"

                            ' The WinEmb feature cases share one pattern. The row is flagged
                            ' embedded, a module-level flag records the feature for user listings,
                            ' and KB comes from Get_Embedded_Feature_pack_index applied to the
                            ' cleaned name.
                            pack.Is_Embedded_update = True
                            If FileType <> "ReferenceFile " Then WinEmb_Tablet_is_installed = True
                            pack.KB = Get_Embedded_Feature_pack_index(pack.Name)

                        Case "WinEmb-Branding-Embedded-POSReady7",
                                 "WinEmb-SKU-POSReady7",
                                 "WinEmb-Security-SPP-PkeyConfig-POSReady7",
                                 "WinEmb-Security-SPP-SKU-GVLK-POSReady7"

                            pack.Is_Embedded_update = True
                            If FileType <> "ReferenceFile " Then Foundation_is_PosReady7 = True
                            pack.KB = Get_Embedded_Feature_pack_index(pack.Name)
                        Case "WinEmb-Branding-Embedded-ThinPC",
                                 "WinEmb-SKU-ThinPC",
                                 "WinEmb-Security-SPP-PkeyConfig-ThinPC",
                                 "WinEmb-Security-SPP-SKU-GVLK-ThinPC"

                            pack.Is_Embedded_update = True
                            If FileType <> "ReferenceFile " Then Foundation_is_ThinPC = True
                            pack.KB = Get_Embedded_Feature_pack_index(pack.Name)

                        Case "WinEmb-Keyboard-Filter-TopLevel"
                            pack.Is_Embedded_update = True
                            If FileType <> "ReferenceFile " Then WinEmb_Keyboard_Filter_is_installed = True
                            pack.KB = Get_Embedded_Feature_pack_index(pack.Name)
                        Case "WinEmb-EWFProvider-Package"
                            pack.Is_Embedded_update = True
                            If FileType <> "ReferenceFile " Then WinEmb_EWF_Provider_is_installed = True
                            pack.KB = Get_Embedded_Feature_pack_index(pack.Name)
                        Case "WinEmb-FBWFProvider-Package"
                            pack.Is_Embedded_update = True
                            If FileType <> "ReferenceFile " Then WinEmb_FBWF_Provider_is_installed = True
                            pack.KB = Get_Embedded_Feature_pack_index(pack.Name)
                        Case "WinEmb-MediaCenter"
                            pack.Is_Embedded_update = True
                            If FileType <> "ReferenceFile " Then WinEmb_MediaCenter_is_installed = True
                            pack.KB = Get_Embedded_Feature_pack_index(pack.Name)
                        Case "WinEmb-usbboot"
                            pack.Is_Embedded_update = True
                            If FileType <> "ReferenceFile " Then WinEmb_usbboot_is_installed = True
                            pack.KB = Get_Embedded_Feature_pack_index(pack.Name)
                        Case "WinEmb-usbboot-TopLevel"
                            pack.Is_Embedded_update = True
                            ' Three exact version texts select the matching KB and file name. Any
                            ' other version of this package keeps its previous KB and filename.
                            If pack.VersionText = "6.1.7601.17950" Then                 ' new usbboot version
                                pack.KB = 2654644
                                pack.filename = "Windows6.1-KB" & pack.KB & "-v2-" & pack.Platform & ".msu"
                            Else
                                If pack.VersionText = "6.1.7601.18254" Then                 ' new usbboot version
                                    pack.KB = 2862331
                                    pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & "-USB-Boot.msu"
                                Else
                                    If pack.VersionText = "6.1.7601.19180" Then                 ' new usbboot version
                                        pack.KB = 3139399
                                        pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                                    End If
                                End If
                            End If
                        Case "WinEmb-Security-SPP-SKU-POSReady7"
                            pack.Is_Embedded_update = True
                            If pack.VersionText = "6.1.7601.17514" Then
                                pack.KB = 9769321155
                                pack.filename = ""
                            Else
                                If pack.VersionText = "6.1.7601.17764" Then
                                    pack.KB = 2663820
                                    pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                                End If
                            End If

                        Case "WinEmb-Security-SPP-SKU-ThinPC"
                            pack.Is_Embedded_update = True
                            pack.KB = 2664186
                            pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                        ' Each of these component packages gets its own fixed KB value. A file
                        ' name is set only for the two listed version texts, with "-r2" added for
                        ' the 7601 one, and other versions leave filename as it was.
                        Case "WinEmb-AppSupport-ComBase" ' component package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682001
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-Boot-Screen-Filter" ' system update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682002
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-DIMS" ' update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682003
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"

                        Case "WinEmb-Font-Bitmap-Miscellaneous" ' update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682004
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-Font-Western-Required" ' update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682005
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-HelpBasic" ' update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682006
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-Interface-Explorer" ' system update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682007
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-Lpk-Setup" ' system update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682008
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-MessageBoxDefaultReply" ' update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682009
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-Networking-QoS"
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682010
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-Networking-TelnetServer" ' system update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682011
                            ' Unlike the other components in this group, the telnet component also
                            ' sets a module-level installed flag for user listings.
                            If FileType <> "ReferenceFile " Then WinEmb_TelnetServer_is_installed = True
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-Peer-To-Peer-Networking" ' update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682012
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-PremiumCodecs-MPEG2andDolbyDecoder" ' system update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682013
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-PremiumCodecs-MPEG2-Decoder" ' system update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682014
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-PremiumCodecs-MPEG3" ' system update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682015
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-PremiumCodecs-MPEG4" ' system update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682016
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-Ramdisk-ROOTENUM" ' update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682017
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-RemoteAssistance" ' system update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682018
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-RPC" ' system update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682019
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-Security-EFS"
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682020
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-Security-TPM"
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682021
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-SxS" ' update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682022
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-TextServicesFramework" ' update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682023
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "WinEmb-VSS-Foundation" ' update package
                            pack.Is_Embedded_update = True
                            pack.KB = 3189682024
                            If pack.VersionText = "6.1.7600.16385" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & ".cab"
                            If pack.VersionText = "6.1.7601.17514" Then pack.filename = "Windows6.1-KB3189682-" & pack.Name & "-" & pack.Platform & "-r2.cab"
                        Case "Embedded-LanguagePack-Package"
                            pack.Is_Embedded_update = True
                            ' The language decides the reported flags. en-US sets the ByRef
                            ' English_lp_installed even for a reference file, because the caller
                            ' owns that value, while the module-level French flag and the language
                            ' list change only for user listings.
                            Dim sLanguage = pack.Language
                            Select Case sLanguage
                                Case "en-US"
                                    English_lp_installed = True
                                Case "fr-FR"
                                    If FileType <> "ReferenceFile " Then Frensh_LP_installed = True
                            End Select
                            If FileType <> "ReferenceFile " Then Add_language_if_not_exists(pack.Language)
                            ' The foundation code is taken from the platform only while it is
                            ' still 0, so the first such row decides it. Later rows such as
                            ' ServerCore-Package or the product packages overwrite it regardless.
                            If FoundationType = 0 Then
                                Select Case pack.Platform
                                    Case "x86"
                                        FoundationType = 9
                                        Foundation_is_Embedded = True
                                    Case "x64"
                                        FoundationType = 8
                                        Foundation_is_Embedded = True
                                End Select
                            End If
                            If pack.VersionText = "6.1.7601.17514" Then
                                pack.KB = 976932
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "EmbeddedCore-Package"
                            pack.Is_Embedded_update = True
                            If FoundationType = 0 Then
                                Select Case pack.Platform
                                    Case "x86"
                                        FoundationType = 9
                                        Foundation_is_Embedded = True
                                    Case "x64"
                                        FoundationType = 8
                                        Foundation_is_Embedded = True
                                End Select
                            End If
                            If pack.VersionText = "6.1.7601.17514" Then
                                pack.KB = 976932
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        ' An empty name, which occurs when the identity starts with "~", gets no
                        ' mapping here and keeps its earlier KB.
                        Case ""
                        Case "ADRMS-BPA-Package-TopLevel"
                            ' The BPA cases share a pattern. The row is flagged as a BPA update
                            ' with a display name, and for user listings the server flags are set
                            ' and a short tag is added to ServerBPA_Txt once, since Contains(tag &
                            ' vbCrLf) prevents duplicates.
                            pack.Is_BPA_update = True
                            pack.Is_BPA_Name = "Active Directory Rights Management Service (ADRMS)"
                            If FileType <> "ReferenceFile " Then
                                ServerBPA_is_installed = True
                                ServerAddition_is_installed = True
                                If ServerBPA_Txt.Contains("ADRMS" & vbCrLf) = False Then ServerBPA_Txt += "ADRMS" & vbCrLf
                            End If
                            ' C:\Windows\servicing\Packages\ADRMS-BPA-Package-TopLevel~31bf3856ad364e35~amd64~~7.1.7600.16398.mum
                            ' C:\Windows\servicing\ServerOptionalFeatures\ADRMS.cbs.xml
                            If pack.VersionText = "7.1.7600.16398" Then
                                pack.KB = 981391
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "Aurora-Product"
                            ' Product packages set FoundationType unconditionally, so they
                            ' override any value an earlier language pack set.
                            FoundationType = SBS2011
                            If pack.VersionText = "6.1.8800.1635" Then
                                pack.KB = 0
                                pack.filename = "(included)"
                            End If
                        Case "WinMan-WinIP-Package-TopLevel"
                            ' The version prefix picks the add-on generation: 7.1 and 7.2 each map
                            ' to one name and one KB. Every branch adds the name to
                            ' Other_Addition_Txt only if that name plus vbCrLf is not already
                            ' there.
                            If pack.VersionText.StartsWith("7.1.7601") Then
                                pack.Is_Other_Addition_update = True
                                pack.Is_Other_Addition_name = WinMan30
                                If FileType <> "ReferenceFile " Then
                                    Other_Addition_is_installed = True
                                    WinMan30_is_installed = True
                                    If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                        Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                    End If
                                End If
                                pack.KB = 2506143
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"        'WMF 3.0 Update 2506143
                            End If
                            If pack.VersionText.StartsWith("7.2.7601") Then
                                pack.Is_Other_Addition_update = True
                                pack.Is_Other_Addition_name = WinMan40
                                If FileType <> "ReferenceFile " Then
                                    Other_Addition_is_installed = True
                                    WinMan40_is_installed = True
                                    If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                        Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                    End If
                                End If
                                pack.KB = 2819745
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"        'WMF 4.0 Update 2819745
                            End If
                            If pack.VersionText.StartsWith("7.3.7601") Then
                                pack.Is_Other_Addition_update = True
                                ' For 7.3 versions the revision splits the two names: below 1187
                                ' is WinMan50, and 1187 or above is WinMan51.
                                If pack.Version.Revision < 1187 Then
                                    pack.Is_Other_Addition_name = WinMan50
                                Else
                                    pack.Is_Other_Addition_name = WinMan51
                                End If
                                If FileType <> "ReferenceFile " Then
                                    Other_Addition_is_installed = True
                                    If pack.Version.Revision < 1187 Then
                                        WinMan50_is_installed = True
                                    Else
                                        WinMan51_is_installed = True
                                    End If
                                    If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                        Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                    End If
                                End If
                                ' The revision suffixes are tested in this order, and the first
                                ' match wins. The last two tests have no leading dot, so any
                                ' revision ending in "853" or "933" matches them. With no match,
                                ' KB keeps its earlier value and the file name is still built from
                                ' it.
                                If pack.VersionText.EndsWith(".16384") Then
                                    pack.KB = 3191566
                                ElseIf pack.VersionText.EndsWith(".1187") Then
                                    pack.KB = 3156424
                                ElseIf pack.VersionText.EndsWith(".1008") Then
                                    pack.KB = 3094176
                                ElseIf pack.VersionText.EndsWith(".1023") Then
                                    pack.KB = 3134760
                                ElseIf pack.VersionText.EndsWith("853") Then
                                    pack.KB = 2908075
                                ElseIf pack.VersionText.EndsWith("933") Then
                                    pack.KB = 3066439
                                End If
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "WIN8IP-Microsoft-Windows-WMI-Providers"          'Windows 8 System Package
                            ' Same version-to-name mapping as the WinMan case, but it sets no
                            ' module-level flags and adds nothing to Other_Addition_Txt, so this
                            ' package alone does not report the add-on as installed.
                            pack.Is_Other_Addition_update = True
                            If pack.VersionText.StartsWith("7.1.7601") Then
                                pack.Is_Other_Addition_name = WinMan30
                                pack.KB = 2506143
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"        'WMF 3.0 Update 2506143
                            End If
                            If pack.VersionText.StartsWith("7.2.7601") Then
                                pack.Is_Other_Addition_name = WinMan40
                                pack.KB = 2819745
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"        'WMF 4.0 Update 2819745
                            End If
                            If pack.VersionText.StartsWith("7.3.7601") Then
                                If pack.Version.Revision < 1187 Then
                                    pack.Is_Other_Addition_name = WinMan50
                                Else
                                    pack.Is_Other_Addition_name = WinMan51
                                End If
                                If pack.VersionText.EndsWith("1008") Then pack.KB = 3094176
                                If pack.VersionText.EndsWith("1023") Then pack.KB = 3134760
                                If pack.VersionText.EndsWith("16384") Then pack.KB = 3191566
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "Agent-Package-TopLevel"
                            ' The add-on cases share this pattern: pack flags always, module flags
                            ' and a deduplicated Other_Addition_Txt entry only for user listings,
                            ' then a KB and file name only for the one expected version text.
                            pack.Is_Other_Addition_update = True
                            pack.Is_Other_Addition_name = MSAgent
                            If FileType <> "ReferenceFile " Then
                                Other_Addition_is_installed = True
                                MSAgent_is_installed = True
                                If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                    Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                End If
                            End If
                            ' C:\Windows\servicing\Packages\Agent-Package-TopLevel~31bf3856ad364e35~amd64~~7.1.7600.16426.mum 
                            If pack.VersionText = "6.1.7600.16426" Then
                                pack.KB = 969168
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"    'KB969168  Microsoft agent adds to support the display of animated help characters, also known as agents
                            End If
                        Case "EnterpriseClientSync-Host-Win7-Package-TopLevel"
                            pack.Is_Other_Addition_update = True
                            pack.Is_Other_Addition_name = WorkFolder
                            If FileType <> "ReferenceFile " Then
                                Other_Addition_is_installed = True
                                WorkFolder_is_installed = True
                                If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                    Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                End If
                            End If
                            If pack.VersionText = "7.2.7601.17021" Then
                                pack.KB = 2891638
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "Embedded-EmbeddedLockdown-Package-TopLevel"
                            pack.Is_Other_Addition_update = True
                            pack.Is_Other_Addition_name = LockdownManager
                            If FileType <> "ReferenceFile " Then
                                Other_Addition_is_installed = True
                                LockdownManager_is_installed = True
                                If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                    Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                End If
                            End If
                            If pack.VersionText = "7.1.7601.17116" Then
                                pack.KB = 2959936
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"        ' Embedded-EmbeddedLockdown-Package~31bf3856ad364e35~x86~~7.1.7601.17116.mum
                            End If
                            If pack.VersionText = "7.1.7601.16511" Then
                                pack.KB = 2932354
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        ' Each known integration-services version maps to its own KB and .cab
                        ' name. Is_VMdriver_update is set after the checks, so it applies to every
                        ' version, including versions with no KB.
                        Case "Microsoft-Hyper-V-Integration-Services-Package"
                            If FileType <> "ReferenceFile " Then
                            End If
                            If pack.VersionText = "6.3.9600.16385" Then
                                pack.KB = 2761936
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".cab"        ' Microsoft-Windows-HyperV-Drivers-Package~31bf3856ad364e35~x64~~6.3.9600.16385
                            End If
                            If pack.VersionText = "6.3.9600.17388" Then
                                pack.KB = 3004908
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".cab"
                            End If
                            If pack.VersionText = "6.3.9600.17681" Then
                                pack.KB = 3037623
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".cab"
                            End If
                            If pack.VersionText = "6.3.9600.17728" Then
                                pack.KB = 3024995
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".cab"
                            End If
                            If pack.VersionText = "6.3.9600.17831" Then
                                pack.KB = 3063283
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".cab"
                            End If
                            If pack.VersionText = "6.3.9600.17903" Then
                                pack.KB = 3071740
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".cab"
                            End If
                            If pack.VersionText = "6.3.9600.18080" Then
                                pack.KB = 3063109
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".cab"
                            End If
                            If pack.VersionText = "6.3.9600.18339" Then
                                pack.KB = 3158626
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".cab"        '  build.revision
                            End If
                            If pack.VersionText = "6.3.9600.18398" Then
                                pack.KB = 3158627
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".cab"        '  build.revision
                            End If
                            If pack.VersionText = "6.3.9600.18692" Then
                                pack.KB = 4021918
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".cab"        '  build.revision
                            End If
                            If pack.VersionText = "6.3.9600.18907" Then
                                pack.KB = 4072650
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".cab"        '  build.revision
                            End If
                            If pack.VersionText = "6.3.9600.19456" Then
                                pack.KB = 4072650
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & "-r2.cab"        '  build.revision
                            End If
                            pack.Is_VMdriver_update = True
                        Case "ApplicationServer-BPA-Package-TopLevel"
                            pack.Is_BPA_update = True
                            pack.Is_BPA_Name = "Application Server"
                            pack.Is_Other_Addition_update = True
                            pack.Is_Other_Addition_name = ServerBPA
                            If FileType <> "ReferenceFile " Then
                                ServerBPA_is_installed = True
                                ServerAddition_is_installed = True
                                If ServerBPA_Txt.Contains("AppServer" & vbCrLf) = False Then ServerBPA_Txt += "AppServer" & vbCrLf    ' & and &= needed for Msgbox
                            End If
                            If pack.VersionText = "7.1.7600.16400" Then
                                pack.KB = 981392
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu" '  build.revision
                            End If
                        Case "Microsoft-Hyper-V-Gic-Win61-Package"
                            If pack.VersionText = "6.1.7601.17514" Then
                                pack.KB = 955484
                                pack.filename = "Windows6.1-KB955484-" & pack.Platform & ".cab"        ' Microsoft-Windows-HyperV-Drivers-Package~31bf3856ad364e35~x64~~6.1.7601.17514
                                pack.BRITENIX_TYP = "Driver, VM driver, "
                            End If
                            If pack.VersionText = "6.1.7601.23403" Then
                                pack.KB = 955484
                                pack.filename = "Windows6.1-KB955484-" & pack.Platform & "-r2.cab"        ' Microsoft-Windows-HyperV-Drivers-Package~31bf3856ad364e35~x64~~6.1.7601.23403
                                pack.BRITENIX_TYP = "Driver, VM driver, "
                            End If
                        ' Client and LIP language packs decide the language flags the same way as
                        ' the embedded ones. They set FoundationType to 4 for x86 or 3 for x64
                        ' only while it is still 0, and map both the SP1 version and any 6.1.7600
                        ' version to one KB.
                        Case "Client-LanguagePack-Package", "Client-Refresh-LanguagePack-Package", "LIP-LanguagePack-Package"
                            Dim sLanguage = pack.Language
                            Select Case sLanguage
                                Case "en-US"
                                    English_lp_installed = True
                                Case "fr-FR"
                                    If FileType <> "ReferenceFile " Then Frensh_LP_installed = True
                            End Select
                            If FileType <> "ReferenceFile " Then Add_language_if_not_exists(pack.Language)
                            If FoundationType = 0 Then
                                Select Case pack.Platform
                                    Case "x86"
                                        FoundationType = 4
                                    Case "x64"
                                        FoundationType = 3
                                End Select
                            End If

                            If pack.VersionText = "6.1.7601.17514" Then
                                pack.KB = 976932
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                            If pack.VersionText.StartsWith("6.1.7600.") Then
                                pack.KB = 976932
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "CodecPack-Basic-Package"
                            If pack.VersionText = "6.1.7601.17514" Then
                                pack.KB = 976932
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If

                        Case "CodecPack-H264-Package"
                            If pack.VersionText = "7.1.7600.16385" Then
                                pack.KB = 2483177
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "DHCP-BPA-Package-TopLevel"
                            pack.Is_BPA_update = True
                            pack.Is_BPA_Name = "Dynamic Host Configuration Protocol (DHCP) server"
                            If FileType <> "ReferenceFile " Then
                                ServerBPA_is_installed = True
                                ServerAddition_is_installed = True
                                If ServerBPA_Txt.Contains("DHCP" & vbCrLf) = False Then ServerBPA_Txt += "DHCP" & vbCrLf    ' & and &= needed for Msgbox
                            End If
                            '  C:\Windows\servicing\Packages\DHCP-BPA-Package-TopLevel~31bf3856ad364e35~amd64~~7.1.7600.16388.mum
                            If pack.VersionText = "7.1.7600.16388" Then
                                pack.KB = 977236
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu" '  build.revision
                            End If
                        Case "Microsoft-DirectAccess-Connectivity-Assistant-Package-TopLevel"
                            pack.Is_Other_Addition_update = True
                            pack.Is_Other_Addition_name = DirectAccess20
                            If FileType <> "ReferenceFile " Then
                                Other_Addition_is_installed = True
                                DirectAccess20_is_installed = True
                                If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                    Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                End If
                            End If
                            pack.KB = 2666914
                            pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                        Case "RDP-WinIP-Package-TopLevel"
                            pack.Is_Other_Addition_update = True
                            pack.Is_Other_Addition_name = RDP80
                            If FileType <> "ReferenceFile " Then
                                Other_Addition_is_installed = True
                                RDP80_is_installed = True
                                If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                    Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                End If
                            End If
                            pack.KB = 2592687
                            pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                        Case "RDP-BlueIP-Package-TopLevel"
                            pack.Is_Other_Addition_update = True
                            pack.Is_Other_Addition_name = RDP81
                            If FileType <> "ReferenceFile " Then
                                Other_Addition_is_installed = True
                                ' State drives the RDP 8.1 flags. "Install…" means installed.
                                ' "Staged" means not installed, RDP81_is_staged is set and the row
                                ' is marked REMOVE. Any other state sets neither installed nor
                                ' staged.
                                If pack.State.StartsWith("Install") Then
                                    RDP81_is_installed = True
                                Else
                                    RDP81_is_installed = False
                                    If pack.State.StartsWith("Staged") Then
                                        RDP81_is_staged = True
                                        pack.StatusOfPack = "REMOVE"
                                    End If
                                End If
                                If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                    Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                End If
                            End If
                            pack.KB = 2830477
                            pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                        Case "DirectoryServices-ADAM-Package-Client-TopLevel", "DirectoryServices-ADAM-Package-TopLevel"
                            If FileType <> "ReferenceFile " Then ADLDS_is_installed = True
                            pack.Is_ADLDS_update = True

                            ' Both ADAM top-level names are stored under the client name, so later
                            ' comparisons see one package name whichever variant was listed.
                            pack.Name = "DirectoryServices-ADAM-Package-Client-TopLevel"
                            pack.KB = 975541
                            pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"

                        Case "DirectoryServices-ADAM-Package-Client"
                            If FileType <> "ReferenceFile " Then
                                ADLDS_7601_is_installed = True
                                ADLDS_is_installed = True
                            End If
                            pack.Is_ADLDS_update = True

                            If pack.VersionText = "6.1.7601.17514" Then
                                pack.KB = 976932
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu" '  KB976932  'Windows6.1-KB976932-x64.msu
                            End If
                        Case "FileServices-BPA-Package-TopLevel"
                            pack.Is_BPA_update = True
                            pack.Is_BPA_Name = "File Services"
                            If FileType <> "ReferenceFile " Then
                                ServerBPA_is_installed = True
                                ServerAddition_is_installed = True
                                If ServerBPA_Txt.Contains("FileServer" & vbCrLf) = False Then ServerBPA_Txt += "FileServer" & vbCrLf    ' & and &= needed for Msgbox
                            End If
                            'C:\Windows\Servicing\ServerOptionalFeatures\FileServices.cbs.xml

                            If pack.VersionText = "7.1.7600.16422" Then
                                pack.KB = 981111
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & "-r2.msu" '  build.revision
                            End If

                            If pack.VersionText = "7.1.7600.16421" Then                 ' C:\Windows\servicing\Packages\FileServices-BPA-Package-TopLevel~31bf3856ad364e35~x86~~7.1.7600.16421.mum
                                pack.KB = 981111
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu" '  build.revision
                            End If

                        Case "Fmapi-Package"
                            pack.Is_Other_Addition_name = Fmapi
                            pack.Is_Other_Addition_update = True
                            If FileType <> "ReferenceFile " Then
                                Other_Addition_is_installed = True
                                Fmapi_is_installed = True
                                If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                    Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                End If
                            End If
                            If pack.VersionText = "6.1.7651.0" Then
                                pack.KB = 943790
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "Foundation-Package"
                            ' The RTM foundation package left as Superseded or Uninstall Pending
                            ' is a leftover backup: it gets KB 0 and is marked REMOVE. Any other
                            ' state or version goes through the OS checks below.
                            If pack.VersionText = "6.1.7600.16385" And (pack.State = "Superseded" Or pack.State = "Uninstall Pending") Then
                                pack.KB = 0
                                pack.filename = ""
                                pack.StatusOfPack = "REMOVE"
                                pack.StatusInfoOfPack = "Backup of old RTM version"
                            Else
                                ' Foundation versions starting with 6.2 or 6.3 stop the whole
                                ' parse with a not-supported message; rows already stored are kept
                                ' but the error text tells the caller to stop.
                                If pack.VersionText.StartsWith("6.2.") Then
                                    ErrorText = vbNewLine & vbNewLine & vbNewLine & "Win8 not supported! " & vbNewLine & "Use BRITENIX for Win8"
                                    Exit Sub
                                Else
                                    If pack.VersionText.StartsWith("6.3.") Then
                                        ErrorText = vbNewLine & vbNewLine & vbNewLine & "Win8.1 not supported! " & vbNewLine & "Use BRITENIX for Win8.1"
                                        Exit Sub
                                    End If
                                End If
                                ' Only the SP1 foundation version is accepted. Any other version
                                ' ends parsing with the service-pack message, which includes the
                                ' input file path.
                                If pack.VersionText <> "6.1.7601.17514" Then
                                    ErrorText = vbNewLine & vbNewLine & vbNewLine & "Win7 Service Pack 1 not found or version not supported! " & vbNewLine & "Send """ & FileIn & """ to Melnetia, if SP1 is installed!"
                                    Exit Sub
                                End If
                                pack.KB = 976932
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "HyperV-BPA-Package-TopLevel"

                            pack.Is_BPA_update = True
                            pack.Is_BPA_Name = "Hyper-V"
                            If FileType <> "ReferenceFile " Then
                                ServerBPA_is_installed = True
                                ServerAddition_is_installed = True
                                If ServerBPA_Txt.Contains("Hyper-V" & vbCrLf) = False Then ServerBPA_Txt += "Hyper-V" & vbCrLf    ' & and &= needed for Msgbox
                            End If
                            '   C:\Windows\servicing\ServerOptionalFeatures\HyperV.cbs.xml
                            If pack.VersionText = "7.1.7600.16387" Then
                                pack.KB = 977238
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu" '  build.revision
                            End If
                        Case "Identity-Foundation-Package-TopLevel"
                            If FileType <> "ReferenceFile " Then WIF_is_installed = True
                            pack.Is_WIF_update = True

                            If pack.VersionText = "6.1.7600.16394" Then
                                pack.KB = 974405
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "IdentityServer-Proxy-Package-TopLevel-MergedCab", "IdentityServer-Proxy-Package-TopLevel"
                            If FileType <> "ReferenceFile " Then
                                ADFS_is_installed = True
                                ServerAddition_is_installed = True
                            End If
                            pack.Is_ADFS_update = True
                            If pack.VersionText = "6.1.7600.16405" Then
                                pack.KB = 974408
                                ' readd_ALL chooses between per-role .msu names and the single
                                ' .exe name for the same KB.
                                If readd_ALL Then
                                    pack.filename = "Windows6.1-KB974408-x64-adfs-proxy.msu"
                                Else
                                    pack.filename = "Windows6.1-KB974408-x64.exe"
                                End If
                            End If
                        Case "IdentityServer-STS-Package-TopLevel-MergedCab", "IdentityServer-STS-Package-TopLevel"
                            If FileType <> "ReferenceFile " Then
                                ADFS_is_installed = True
                                ServerAddition_is_installed = True
                            End If
                            pack.Is_ADFS_update = True
                            If pack.VersionText = "6.1.7600.16405" Then
                                pack.KB = 974408
                                If readd_ALL Then
                                    pack.filename = "Windows6.1-KB974408-x64-adfs-sts.msu"
                                Else
                                    pack.filename = "Windows6.1-KB974408-x64.exe"
                                End If
                            End If
                        Case "IE-Troubleshooters-Package"
                            If pack.VersionText = "6.1.7601.17514" Then

                                pack.KB = 976932
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                                pack.Is_IE8_update = True
                                If FileType <> "ReferenceFile " Then IE8_is_installed = True
                                '   C:\Windows\servicing\Packages\IE-Troubleshooters-Package~31bf3856ad364e35~amd64~fr-FR~7.0.7601.17514.mum
                            End If
                        Case "InternetExplorer-LanguagePack", "InternetExplorer-LIPPack"
                            ' The version prefix decides the browser generation. Each match
                            ' appends the language to Name, so language packs for different
                            ' languages stay distinct rows, and sets the matching generation flag.
                            If Mid(pack.VersionText, 1, 8) = "9.4.8112" Then
                                pack.KB = 982861
                                Dim download_lcode_IE9 As String = Convert_Language_Code_to_download_code_IE9(pack.Language, True)
                                pack.Name = pack.Name & " " & pack.Language
                                ' When Convert_Language_Code_to_download_code_IE9 returns an empty
                                ' string, the raw language code from the identity is used in the
                                ' file name.
                                If download_lcode_IE9 <> "" Then
                                    pack.filename = "IE9-Windows6.1-LanguagePack-" & pack.Platform & "-" & download_lcode_IE9 & ".msu"
                                Else
                                    pack.filename = "IE9-Windows6.1-LanguagePack-" & pack.Platform & "-" & pack.Language & ".msu"
                                End If
                                pack.Is_IE9_update = True
                                If FileType <> "ReferenceFile " Then Add_IE9_language_if_not_exists(pack.Language)
                            End If
                            If Mid(pack.VersionText, 1, 9) = "10.2.9200" Then
                                ' For this generation, revisions below 16521 get the beta KB and
                                ' file name prefix, and later revisions get the release ones.
                                If pack.Version.Revision < 16521 Then
                                    pack.KB = 2650043
                                    pack.filename = "IE10BETA-Windows6.1-LanguagePack-" & pack.Platform & "-" & pack.Language.ToLower & ".msu"
                                Else
                                    pack.KB = 2718695
                                    pack.filename = "IE10-Windows6.1-LanguagePack-" & pack.Platform & "-" & pack.Language.ToLower & ".msu"
                                End If
                                pack.Name = pack.Name & " " & pack.Language
                                pack.Is_IE10_update = True
                                If FileType <> "ReferenceFile " Then Add_IE10_language_if_not_exists(pack.Language)
                            End If
                            If Mid(pack.VersionText, 1, 5) = "11.2." Then
                                ' Builds below 9600, or build 9600 with a revision below 16428,
                                ' select the BETA file name. The KB is the same either way.
                                If pack.Version.Build < 9600 Or (pack.Version.Build = 9600 And pack.Version.Revision < 16428) Then
                                    pack.KB = 2841134
                                    pack.filename = "IE11BETA-Windows6.1-LanguagePack-" & pack.Platform & "-" & pack.Language.ToLower & ".msu"
                                Else
                                    pack.KB = 2841134
                                    pack.filename = "IE11-Windows6.1-LanguagePack-" & pack.Platform & "-" & pack.Language.ToLower & ".msu"
                                End If
                                pack.Name = pack.Name & " " & pack.Language
                                pack.Is_IE11_update = True
                                If FileType <> "ReferenceFile " Then Add_IE11_language_if_not_exists(pack.Language)
                            End If
                        Case "InternetExplorer-Optional-Package", "ImageBasedSetup-IE-Package-Base-Downlevel"
                            If pack.VersionText = "8.0.7601.17514" Then
                                pack.KB = 976932
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                                pack.Is_IE8_update = True
                                If FileType <> "ReferenceFile " Then IE8_is_installed = True
                            End If
                            If Mid(pack.VersionText, 1, 8) = "9.4.8112" Then
                                pack.KB = 982861
                                Dim download_lcode_IE9 As String = Convert_Language_Code_to_download_code_IE9(pack.Language, True)
                                pack.Name = pack.Name & " " & pack.Language
                                If download_lcode_IE9 <> "" Then
                                    pack.filename = "IE9-Windows6.1-LanguagePack-" & pack.Platform & "-" & download_lcode_IE9 & ".msu"
                                Else
                                    pack.filename = "IE9-Windows6.1-LanguagePack-" & pack.Platform & "-" & pack.Language & ".msu"
                                End If
                                pack.Is_IE9_update = True
                            End If
                            'IE10 BetaRev16521 Language pack (x86) for Windows 7 = KB2650043
                            If Mid(pack.VersionText, 1, 9) = "10.2.9200" Then
                                If pack.Version.Revision < 16521 Then
                                    pack.KB = 2650043
                                    pack.filename = "IE10BETA-Windows6.1-LanguagePack-" & pack.Platform & "-" & pack.Language.ToLower & ".msu"
                                Else
                                    pack.KB = 2718695
                                    pack.filename = "IE10-Windows6.1-LanguagePack-" & pack.Platform & "-" & pack.Language.ToLower & ".msu"
                                End If
                                pack.Name = pack.Name & " " & pack.Language
                                pack.Is_IE10_update = True
                            End If
                            ' This case also accepts version texts starting with "6.3" for the
                            ' newest generation, which the language-pack case above does not.
                            If Mid(pack.VersionText, 1, 5) = "11.2." Or Mid(pack.VersionText, 1, 3) = "6.3" Then
                                If pack.Version.Build < 9600 Or (pack.Version.Build = 9600 And pack.Version.Revision < 16428) Then
                                    pack.KB = 2841134 'IE11BETA Language pack (x64) for Windows 7
                                    pack.filename = "IE11BETA-Windows6.1-LanguagePack-" & pack.Platform & "-" & pack.Language.ToLower & ".msu"
                                Else
                                    pack.KB = 2841134 'IE11 Language pack (x64) for Windows 7
                                    pack.filename = "IE11-Windows6.1-LanguagePack-" & pack.Platform & "-" & pack.Language.ToLower & ".msu"
                                End If
                                pack.Name = pack.Name & " " & pack.Language
                                pack.Is_IE11_update = True
                            End If
                        Case "IE-Hyphenation-Parent-Package"

                            Dim xlanguage_code As String = ""
                            Dim download_lcode As String = ""
                            If Mid(pack.VersionText, 1, 9) = "10.2.9200" Then
                                ' Name keeps the original language suffix, and Language is then
                                ' replaced with whatever xlanguage_code holds after the conversion
                                ' call. The download code goes into the file name, or the new
                                ' Language is used when the code comes back empty.
                                download_lcode = Convert_Language_Code_to_download_code_IE10(pack.Language, xlanguage_code, True)
                                pack.KB = 2764913
                                pack.Name = pack.Name & "-" & pack.Language
                                pack.Language = xlanguage_code
                                If download_lcode <> "" Then
                                    pack.filename = "IE-Hyphenation-" & download_lcode & ".msu"
                                Else
                                    pack.filename = "IE-Hyphenation-" & pack.Language & ".msu"
                                End If
                                If FileType <> "ReferenceFile " Then
                                End If
                                pack.Is_IE10_update = True
                            End If

                            If Mid(pack.VersionText, 1, 9) = "11.2.9412" Then
                                download_lcode = Convert_Language_Code_to_download_code_IE11(pack.Language, xlanguage_code, True)
                                ' This KB replaces the value the hyphenation pre-step assigned for
                                ' the same version prefix.
                                pack.KB = 2849697
                                pack.Name = pack.Name & "-" & pack.Language
                                pack.Language = xlanguage_code
                                If download_lcode <> "" Then
                                    pack.filename = "IE11-Hyphenation-" & download_lcode & ".msu"
                                Else
                                    pack.filename = "IE11-Hyphenation-" & pack.Language & ".msu"
                                End If
                                If FileType <> "ReferenceFile " Then
                                End If
                                pack.Is_IE11_update = True
                            End If
                        Case "IE-Spelling-Parent-Package"

                            Dim xlanguage_code As String = ""
                            Dim download_lcode As String = ""
                            If Mid(pack.VersionText, 1, 9) = "10.2.9200" Then
                                pack.KB = 2764916
                                download_lcode = Convert_Language_Code_to_download_code_IE10(pack.Language, xlanguage_code, True)
                                pack.Name = pack.Name & "-" & pack.Language
                                pack.Language = xlanguage_code
                                If download_lcode <> "" Then
                                    pack.filename = "IE-Spelling-" & download_lcode & ".msu"
                                Else
                                    pack.filename = "IE-Spelling-" & pack.Language & ".msu"
                                End If
                                If FileType <> "ReferenceFile " Then
                                End If
                                pack.Is_IE10_update = True
                            End If

                            If Mid(pack.VersionText, 1, 5) = "11.2." Then
                                pack.KB = 2849696
                                download_lcode = Convert_Language_Code_to_download_code_IE11(pack.Language, xlanguage_code, True)
                                pack.Name = pack.Name & "-" & pack.Language
                                pack.Language = xlanguage_code
                                If download_lcode <> "" Then
                                    pack.filename = "IE11-Spelling-" & download_lcode & ".msu"
                                Else
                                    pack.filename = "IE11-Spelling-" & pack.Language & ".msu"
                                End If
                                If FileType <> "ReferenceFile " Then
                                End If
                                pack.Is_IE11_update = True
                            End If

                        Case "InternetExplorer-Package-TopLevel"                                    ' C:\Windows\servicing\Packages\Microsoft-Windows-InternetExplorer~31bf3856ad364e35~wow64~~7.1.7600.16385.mum
                            If Mid(pack.VersionText, 1, 8) = "9.4.8112" Then                        ' C:\Windows\servicing\Packages\Microsoft-Windows-InternetExplorer~31bf3856ad364e35~x86~~9.4.8112.16590.mum
                                If FileType <> "ReferenceFile " Then IE9_is_installed = True       ' http://go.microsoft.com/?linkid=9462088
                                pack.Is_IE9_update = True
                                pack.KB = 982861
                                pack.filename = "IE9-Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                            If Mid(pack.VersionText, 1, 9) = "10.2.9200" Then
                                If FileType <> "ReferenceFile " Then IE10_is_installed = True      '          Windows6.1-KB2182652-v2-x86.msu  = IE10BETA (Rev15027) deleted from microsoft.com
                                pack.Is_IE10_update = True
                                If pack.Version.Revision < 16521 Then
                                    pack.KB = 2650043
                                    pack.filename = "IE10BETA-Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".cab"
                                Else
                                    pack.KB = 2718695
                                    pack.filename = "IE10-Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".cab"
                                End If
                            End If
                            'IE11 BetaRev16210 Update (x86) for Windows 7 = KB2841134
                            If Mid(pack.VersionText, 1, 5) = "11.2." Then
                                If FileType <> "ReferenceFile " Then IE11_is_installed = True     ' http://go.microsoft.com/?linkid=9495798
                                pack.Is_IE11_update = True
                                ' Here the beta file name is chosen for builds below 9600 or for
                                ' revision exactly 16384 of build 9600; both branches use the same
                                ' KB.
                                If pack.Version.Build < 9600 Or (pack.Version.Build = 9600 And pack.Version.Revision = 16384) Then
                                    pack.KB = 2841134 ' IE11 Update BetaRev (x64) for Windows 7 
                                    pack.filename = "IE11BETA-Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".cab"
                                Else
                                    pack.KB = 2841134 ' IE11 Update (x64) for Windows 7 
                                    pack.filename = "IE11-Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".cab"
                                End If
                            End If
                        Case "NAS-Product"
                            FoundationType = WSS2008
                            If pack.VersionText = "6.1.8800.16385" Then
                                pack.KB = 0
                                pack.filename = "(included)"
                            End If
                        Case "MediaServer-Admin-Package-TopLevel-TopLevel"                          'C:\Windows\servicing\Packages\MediaServer-Admin-Package-TopLevel-TopLevel~31bf3856ad364e35~amd64~~7.1.7600.16564.mum
                            pack.Is_RSAT_update = True
                            If pack.VersionText = "7.1.7600.16564" Then
                                pack.KB = 970985
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"    'KB970985
                            End If
                        Case "MediaServer-Combined-Package-TopLevel"                                'C:\Windows\servicing\Packages\MediaServer-Combined-Package-TopLevel~31bf3856ad364e35~amd64~~7.1.7600.16564.mum
                            If FileType <> "ReferenceFile " Then
                                MediaServer_is_installed = True
                                ServerAddition_is_installed = True
                            End If
                            pack.Is_MediaServer_update = True
                            If pack.VersionText = "7.1.7600.16564" Then
                                pack.KB = 963697
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"    'KB963697
                            End If

                        Case "iSCSITarget-DiskProviders-Win7-Package-TopLevel"
                            If FileType <> "ReferenceFile " Then
                                iSCSI_TargetDisk_is_installed = True
                                ServerAddition_is_installed = True
                            End If

                            pack.KB = 2652137
                            pack.Is_iSCSI_TargetDisk_update = True

                            'iSCSITarget-DiskProviders-Win7-Package-TopLevel~31bf3856ad364e35~amd64~~7.2.7601.16384.mum
                            pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                        Case "NPAS-BPA-Package-TopLevel"
                            pack.Is_BPA_update = True
                            pack.Is_BPA_Name = "Network Policy and Access Services (NPAS)"
                            If FileType <> "ReferenceFile " Then
                                ServerBPA_is_installed = True
                                ServerAddition_is_installed = True
                                If ServerBPA_Txt.Contains("NPAS" & vbCrLf) = False Then ServerBPA_Txt += "NPAS" & vbCrLf    ' & and &= needed for Msgbox
                            End If
                            'C:\Windows\servicing\ServerOptionalFeatures\NPAS.cbs.xml
                            If pack.VersionText = "7.1.7600.16386" Then
                                pack.KB = 977239
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu" '  build.revision
                            End If
                        Case "NTBackup-Package-TopLevel"
                            pack.Is_Other_Addition_update = True
                            pack.Is_Other_Addition_name = NTBackup
                            If FileType <> "ReferenceFile " Then
                                Other_Addition_is_installed = True
                                NTBackup_is_installed = True
                                If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                    Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                End If
                            End If
                            ' C:\Windows\servicing\Packages\NTBackup-Package-TopLevel~31bf3856ad364e35~amd64~~7.1.7600.16420.mum
                            If pack.VersionText = "6.1.7600.16420" Then
                                pack.KB = 974150
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"    'KB974150
                            End If
                        Case "NtBackup-RestoreUtility-Package-TopLevel",
                                 "NtBackup-RestoreUtility-Package",
                                 "NtBackup-RestoreUtility-Package-MiniLP"
                            pack.Is_Other_Addition_update = True
                            pack.Is_Other_Addition_name = NTBackup
                            If FileType <> "ReferenceFile " Then                ' C:\Windows\servicing\Packages\NTBackup-RestoreUtility-Package~31bf3856ad364e35~amd64~~7.1.7600.16444.mum 
                                Other_Addition_is_installed = True              ' ==> KB974674
                                NTBackup_is_installed = True
                                If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                    Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                End If
                            End If
                            If pack.VersionText = "6.1.7600.16444" Then
                                pack.KB = 974674
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"    'KB974674
                            End If
                        Case "RemoteServerAdministrationTools-Package-TopLevel"
                            If FileType <> "ReferenceFile " Then RSAT_is_installed = True
                            pack.Is_RSAT_update = True
                            If pack.VersionText = "6.1.7600.16385" Then
                                pack.KB = 958830
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "RemoteServerAdministrationTools-Package",
                                 "RemoteServerAdministrationTools-Package-TopLevel-MergedCab"
                            If FileType <> "ReferenceFile " Then RSAT_is_installed = True
                            pack.Is_RSAT_update = True
                            ' The RTM and SP1 versions are both treated as the SP1 refresh
                            ' package. VersionText, Build and Revision are rewritten, so later
                            ' version comparisons see 7601.17514 either way.
                            If pack.VersionText = "6.1.7601.17514" Or pack.VersionText = "6.1.7600.16385" Then
                                pack.KB = 958830
                                pack.VersionText = "6.1.7601.17514"
                                pack.Version.Build = "7601"
                                pack.Version.Revision = "17514"
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & "-RefreshPkg.msu"    'KB958830 for Windows 7 or Windows Server 2008 R2 (KB958830),
                            End If
                        Case "Security-WindowsActivationTechnologies-Package"
                            pack.Is_Other_Addition_name = WindowsActivation
                            pack.Is_Other_Addition_update = True
                            If FileType <> "ReferenceFile " Then
                                Other_Addition_is_installed = True
                                WindowsActivation_is_installed = True
                                If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                    Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                End If
                            End If
                            If pack.VersionText = "7.1.7600.16395" Then
                                ' C:\Windows\servicing\Packages\Security-WindowsActivationTechnologies-Package~31bf3856ad364e35~amd64~~7.1.7600.16395.mum
                                pack.KB = 971033
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "ServerCore-Package"
                            FoundationType = 2
                            If pack.VersionText = "6.1.7601.17514" Then
                                pack.KB = 976932
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "ServerHomeStandardEdition-Codec-Package-TopLevel"
                            If pack.VersionText = "6.1.7601.17514" Then
                                pack.KB = 2390772
                                pack.filename = "(included)"
                                pack.StatusOfPack = "OK"
                                pack.StatusInfoOfPack = "included in OS"
                            End If
                        Case "Server-LanguagePack-Package", "Server-Refresh-LanguagePack-Package"
                            Dim sLanguage = pack.Language
                            Select Case sLanguage
                                Case "en-US"
                                    English_lp_installed = True
                                Case "fr-FR"
                                    If FileType <> "ReferenceFile " Then Frensh_LP_installed = True
                            End Select
                            If FileType <> "ReferenceFile " Then Add_language_if_not_exists(pack.Language)
                            If FoundationType = 0 Then FoundationType = 1
                            If pack.VersionText = "6.1.7601.17514" Then
                                pack.KB = 976932
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "VirtualPC-Package-TopLevel"
                            If FileType <> "ReferenceFile " Then VPC_is_installed = True
                            pack.Is_VPC_update = True
                            If pack.VersionText = "7.1.7600.16393" Then
                                pack.KB = 958559
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "VirtualPC-Package",
                                 "VirtualPC-Package-TopLevel-MergedCab"
                            ' C:\Windows\servicing\Packages\VirtualPC-Package~31bf3856ad364e35~amd64~~7.1.7601.17514.mum
                            If FileType <> "ReferenceFile " Then VPC_is_installed = True
                            pack.Is_VPC_update = True
                            ' Like the RSAT case, both versions map to the refresh package, but
                            ' only VersionText is rewritten and the numeric Version fields keep
                            ' the listed values.
                            If pack.VersionText = "7.1.7601.17514" Or pack.VersionText = "7.1.7600.16393" Then
                                pack.KB = 958559
                                pack.VersionText = "7.1.7601.17514"
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & "-RefreshPkg.msu"
                            End If
                        Case "WSUS-BPA-Package-TopLevel"
                            pack.Is_BPA_update = True
                            pack.Is_BPA_Name = "Windows Server Update Services (WSUS)"
                            pack.Is_Other_Addition_update = True
                            pack.Is_Other_Addition_name = ServerBPA
                            If FileType <> "ReferenceFile " Then
                                ServerBPA_is_installed = True
                                ServerAddition_is_installed = True
                                If ServerBPA_Txt.Contains("WSUS" & vbCrLf) = False Then ServerBPA_Txt += "WSUS" & vbCrLf    ' & and &= needed for Msgbox
                            End If
                            'C:\Windows\Servicing\ServerOptionalFeatures\WSUS.cbs.xml
                            If pack.VersionText = "7.1.7600.16399" Then
                                pack.KB = 981390
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu" '  build.revision
                            End If

                        Case "WindowsHomeServer-Product"
                            FoundationType = WHS2011
                            If pack.VersionText = "6.1.8800.16385" Then
                                pack.KB = 0
                                pack.filename = "(included)"
                            End If
                        Case "WSEClient-Win7-Package-TopLevel"
                            pack.Is_Other_Addition_name = EssConnector
                            pack.Is_Other_Addition_update = True
                            If FileType <> "ReferenceFile " Then
                                Other_Addition_is_installed = True
                                EssConnector_is_installed = True
                                If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                    Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                End If
                            End If
                            'WSEClient-Win7-Package-TopLevel~31bf3856ad364e35~amd64~~7.2.7601.16384.mum
                            If pack.VersionText = "7.2.7601.16384" Then
                                pack.KB = 2790621
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "Winhelp-Update-Client-TopLevel"
                            pack.Is_Other_Addition_name = WinHelp
                            pack.Is_Other_Addition_update = True
                            If FileType <> "ReferenceFile " Then
                                Other_Addition_is_installed = True
                                WinHelp_is_installed = True
                                If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                    Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                End If
                            End If
                            ' C:\Windows\servicing\Packages\Winhelp-Update-Client-TopLevel~31bf3856ad364e35~amd64~~6.1.0.1.mum
                            If pack.VersionText = "6.1.0.1" Then
                                pack.KB = 917607
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                            End If
                        Case "Winhelp-Update-Server-TopLevel"
                            pack.Is_Other_Addition_name = WinHelp
                            pack.Is_Other_Addition_update = True
                            If FileType <> "ReferenceFile " Then
                                Other_Addition_is_installed = True
                                WinHelp_is_installed = True
                                If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                    Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                End If
                            End If
                            If pack.VersionText = "6.1.0.1" Then
                                pack.KB = 917607
                                pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & "-server.msu"
                            End If
                        Case "WUClient-SelfUpdate-ActiveX",
                                 "WUClient-SelfUpdate-Aux-TopLevel",
                                 "WUClient-SelfUpdate-Core-TopLevel"
                            ' C: Windows\servicing\Packages\WUClient-SelfUpdate-Aux-TopLevel~31bf3856ad364e35~x86~~7.4.7600.226.mum
                            If FileType <> "ReferenceFile " Then WUC_is_installed = True
                            pack.Is_WUC_update = True
                            ' Each known client version maps to one KB. The file name is built
                            ' from the package name, the platform and that KB, and an unknown
                            ' version leaves both unchanged.
                            Select Case pack.VersionText
                                Case "7.4.7600.226"
                                    pack.KB = 949104
                                    pack.filename = pack.Name & "-" & pack.Platform & "_949104" & ".cab"
                                Case "7.4.7600.229"
                                    pack.KB = 982010
                                    pack.filename = pack.Name & "-" & pack.Platform & "_982010" & ".cab"
                                Case "7.6.7600.243"
                                    pack.KB = 2607070
                                    pack.filename = pack.Name & "-" & pack.Platform & "_2607070" & ".cab"
                                Case "7.6.7600.256"
                                    pack.KB = 946928
                                    pack.filename = pack.Name & "-" & pack.Platform & "_946928" & ".cab"
                                Case "7.6.7600.320"
                                    pack.KB = 2887535
                                    pack.filename = pack.Name & "-" & pack.Platform & "_2887535" & ".cab"
                            End Select

                        ' These two names set FoundationType to 5 unconditionally and mark the
                        ' file as included.
                        Case "2460765-TopLevel", "2460767-TopLevel"                 'Canonical Display Driver
                            pack.filename = "(included)"
                            FoundationType = 5
                        Case "Package_for_RollupFix"                                'Windows 7
                            Dim OSbuild_minor = pack.VersionText.Substring(0, WSS2008)
                            ' Rollup identities carry the build first, for example
                            ' "7601.24002.1.4". The first WSS2008 characters are matched against
                            ' the eleven-character labels ending in a dot, so a label can match
                            ' only when that length is eleven. A version text shorter than that
                            ' makes Substring throw into the Catch.
                            Select Case pack.VersionText.Substring(0, WSS2008)
                                Case "7601.23545."
                                    pack.KB = 3185278
                                Case "7601.23547."
                                    pack.KB = 3185330
                                Case "7601.23567."
                                    pack.KB = 3192403
                                Case "7601.23586."
                                    pack.KB = 3197868
                                Case "7601.23587."
                                    pack.KB = 3197869
                                Case "7601.23615."
                                    pack.KB = 3207752
                                Case "7601.23642."
                                    pack.KB = 3212646
                                Case "7601.23710."
                                    pack.KB = 4012215
                                Case "7601.23715."
                                    pack.KB = 4012218
                                Case "7601.23741."
                                    pack.KB = 4015549
                                Case "7601.23742."
                                    pack.KB = 4015552
                                Case "7601.23797."
                                    pack.KB = 4019264
                                Case "7601.23798."
                                    pack.KB = 4019265
                                Case "7601.23833."
                                    pack.KB = 4022719
                                Case "7601.23846."
                                    pack.KB = 4022168
                                Case "7601.23862."
                                    pack.KB = 4025341
                                Case "7601.23879."
                                    pack.KB = 4034664
                                Case "7601.23881."
                                    pack.KB = 4034670
                                Case "7601.23907."
                                    pack.KB = 4038777
                                Case "7601.23909."
                                    pack.KB = 4038803
                                Case "7601.23914."
                                    pack.KB = 4041681
                                Case "7601.23915."
                                    pack.KB = 4041686
                                Case "7601.23934."
                                    pack.KB = 4048957
                                Case "7601.23963."
                                    pack.KB = 4051034
                                Case "7601.23964."
                                    pack.KB = 4054518
                                Case "7601.24002."
                                    pack.KB = 4056894
                                Case "7601.24023."
                                    pack.KB = 4057400
                                Case "7601.24055."
                                    pack.KB = 4074598
                                Case "7601.24058."
                                    pack.KB = 4075211
                                Case "7601.24075."
                                    pack.KB = 4091290
                                Case "7601.24076."
                                    pack.KB = 4088875
                                Case "7601.24089."
                                    pack.KB = 4088881
                                Case "7601.24106."
                                    pack.KB = 4093118
                                Case "7601.24130."
                                    pack.KB = 4093113
                                Case "7601.24136."
                                    pack.KB = 4103718
                                Case "7601.24137."
                                    pack.KB = 4103713
                                Case "7601.24149."
                                    pack.KB = 4284826
                                Case "7601.24150."
                                    pack.KB = 4284842
                                Case "7601.24180."
                                    pack.KB = 4338818
                                Case "7601.24208."
                                    pack.KB = 4338821
                                Case "7601.24214."
                                    pack.KB = 4343900
                                Case "7601.24237."
                                    pack.KB = 4343894
                                Case "7601.24241."
                                    pack.KB = 4457144
                                Case "7601.24261."
                                    pack.KB = 4457139
                                Case "7601.24263."
                                    pack.KB = 4462923
                                Case "7601.24264."
                                    pack.KB = 4462927
                                Case "7601.24289."
                                    pack.KB = 4467107
                                Case "7601.24290."
                                    pack.KB = 4467108
                                Case "7601.24312."
                                    pack.KB = 4471318
                                Case "7601.24334."
                                    pack.KB = 4480970
                                Case "7601.24355."
                                    pack.KB = 4480955
                                Case "7601.24356."
                                    pack.KB = 4486563
                                Case "7601.24383."
                                    pack.KB = 4486565
                                Case "7601.24385."
                                    pack.KB = 4489878
                                Case "7601.24405."
                                    pack.KB = 4489892
                                Case "7601.24411."
                                    pack.KB = 4493472
                                Case "7601.24417."
                                    pack.KB = 4493453
                                Case "7601.24443."
                                    pack.KB = 4499164
                                Case "7601.24465."
                                    pack.KB = 4499178
                                Case "7601.24468."
                                    pack.KB = 4503292
                                Case "7601.24491."
                                    pack.KB = 4503277
                                Case "7601.24494."
                                    pack.KB = 4507449
                                Case "7601.24496."
                                    pack.KB = 4507437
                                Case "7601.24511."
                                    pack.KB = 4512506
                                Case "7601.24515."
                                    pack.KB = 4512514
                                Case "7601.24519."
                                    pack.KB = 4516065
                                Case "7601.24525."
                                    pack.KB = 4516048
                                Case "7601.24530."
                                    pack.KB = 4524157
                                Case "7601.24533."
                                    pack.KB = 4519976
                                Case "7601.24534."
                                    pack.KB = 4519972
                                Case "7601.24535."
                                    pack.KB = 4525235
                                Case "7601.24536."
                                    pack.KB = 4525251
                                Case "7601.24540."
                                    pack.KB = 4530734
                                Case "7601.24544."
                                    pack.KB = 4534310
                                Case "7601.24546."
                                    pack.KB = 4539601
                                Case "7601.24548."
                                    pack.KB = 4537820
                                Case "7601.24550."
                                    pack.KB = 4540688
                                Case "7601.24552."
                                    pack.KB = 4550964
                                Case "7601.24554."
                                    pack.KB = 4556836
                                Case "7601.24556."
                                    pack.KB = 4561643
                                Case "7601.24557."
                                    pack.KB = 4565524
                                Case "7601.24559."
                                    pack.KB = 4571729
                                Case "7601.24560."
                                    pack.KB = 4577051
                                Case "7601.24561."
                                    pack.KB = 4580345
                                Case "7601.24562."
                                    pack.KB = 4586827
                                Case "7601.24563."
                                    pack.KB = 4592471
                                Case "7601.24564."
                                    pack.KB = 4598279
                                Case "7601.24565."
                                    pack.KB = 4601347
                                Case "7601.24566."
                                    pack.KB = 5000841
                                Case "7601.24576."
                                    pack.KB = 5001335
                                Case "7601.24600."
                                    pack.KB = 5003233
                                Case "7601.25632."
                                    pack.KB = 5003667
                                Case "7601.25633."
                                    pack.KB = 5004953
                                Case "7601.25661."
                                    pack.KB = 5004289
                                Case "7601.25685."
                                    pack.KB = 5005088
                                Case "7601.25712."
                                    pack.KB = 5005633
                                Case "7601.25740."
                                    pack.KB = 5006743
                                Case "7601.25769."
                                    pack.KB = 5007236
                                Case "7601.25796."
                                    pack.KB = 5008244
                                Case "7601.25829."
                                    pack.KB = 5009610
                                Case "7601.25860."
                                    pack.KB = 5010404
                                Case "7601.25898."
                                    pack.KB = 5011552
                                Case "7601.25924."
                                    pack.KB = 5012626
                                Case "7601.25954."
                                    ' The newest listed build maps to Last_RollupFix_KB and not to
                                    ' a fixed number, so this entry follows that module value.
                                    pack.KB = Last_RollupFix_KB
                            End Select
                            pack.Name = "RollupFix"
                            ' Only a recognised rollup gets its Minor appended to Name and a file
                            ' name. Example: "7601.24002.1.4" gives "RollupFix 24002" and
                            ' "Windows6.1-KB4056894-x64.msu", while Build 2 would add "-v2". An
                            ' unknown build keeps KB 0 and the bare name.
                            If pack.KB > 0 Then
                                pack.Name += " " & CStr(pack.Version.Minor)
                                pack.filename = "Windows6.1-KB" & pack.KB
                                If pack.Version.Build > 1 Then pack.filename = pack.filename & "-v" & pack.Version.Build
                                pack.filename = pack.filename & "-" & pack.Platform & ".msu"
                            End If

                        Case Else
                            ' LocalPack rows at the SP1 version map to the service-pack KB and
                            ' take two characters of the name, starting at position WSS2008, as
                            ' their language. The Exit Select then leaves the outer Select, so
                            ' none of the checks below run for them.
                            If Mid(pack.Name, 1, 9) = "LocalPack" Then

                                If pack.VersionText = "6.1.7601.17514" Then
                                    pack.KB = 976932
                                    pack.filename = "Windows6.1-KB" & pack.KB & "-" & pack.Platform & ".msu"
                                    pack.Language = Mid(pack.Name, WSS2008, 2)
                                    'C:\Windows\servicing\Packages\LocalPack_ar-sa_Package~31bf3856ad364e35~amd64~ar-SA~7.3.7601.17514.mum
                                    Exit Select
                                End If
                            End If

                            Select Case pack.Name
                                Case "Microsoft-Management-Odata-Package",
                                         "PowerShell-Client-WTR-Package",   'x64 Windows PowerShell Web Access Team Extensions in Windows 8.1
                                         "PowerShell-WTR-Package",          'x64 Windows PowerShell Web Access Team Extensions in Windows 8.1
                                         "WIN8IP-Microsoft-Windows-WMI-Package",      'Win 8 Packages
                                         "WinMan-WinIP-Package",
                                         "WinMan-WinIP-Package-MiniLP",
                                         "Windows-Management-Protocols-Package-Win7",      'x86 or x64 Late WMI Provider Updates for Windows 7 and Windows Server 2008 R2,
                                         "123456_client"
                                    ' These names are sub-packages that should only appear inside
                                    ' their top-level package, so the row is marked BAD. The 7.1
                                    ' or 7.2 version prefix picks the add-on name and a negative
                                    ' KB, and the file name negates the KB back to positive.
                                    If pack.VersionText.StartsWith("7.1.7601") Then
                                        pack.Is_Other_Addition_update = True                ' needed for MSU file name
                                        pack.Is_Other_Addition_name = WinMan30
                                        pack.KB = -2506143
                                    Else
                                        If pack.VersionText.StartsWith("7.2.7601") Then
                                            pack.Is_Other_Addition_update = True                ' needed for MSU file name
                                            pack.Is_Other_Addition_name = WinMan40
                                            pack.KB = -2819745
                                        End If
                                    End If
                                    pack.filename = "Windows6.1-KB" & -pack.KB & "-" & pack.Platform & ".msu"
                                    pack.StatusOfPack = "BAD"
                                    pack.StatusInfoOfPack = "A Problem has occurred during the installation of this " & pack.ReleaseType & ". You must remove " &
                                        Mid(pack.Name, InStrRev(pack.Name, "_") + 3) & " and then try to add it again!"
                            End Select

                            ' Other names starting with "Package_" are failed installs. The KB is
                            ' read from two characters past the last underscore. Example:
                            ' "Package_for_AB1234567" gives -1234567, and text that is not numeric
                            ' there makes CDbl throw.
                            If Mid(pack.Name, 1, 8) = "Package_" Then
                                pack.StatusOfPack = "BAD"
                                If Is_Embed_pack = True Then
                                    ' For _BF names the underscore search starts three characters
                                    ' before the end, skipping the "_BF" suffix. Example:
                                    ' "Package_for_AB1234567_BF" gives Val("1234567_BF") =
                                    ' 1234567, stored as -1234567.
                                    pack.KB = -Val(Mid(pack.Name, InStrRev(pack.Name, "_", pack.Name.Length - 3) + 3))
                                Else
                                    pack.KB = -CDbl(Mid(pack.Name, InStrRev(pack.Name, "_") + 3))
                                End If
                                pack.StatusInfoOfPack = "A Problem has occurred during the installation of this " & pack.ReleaseType & ". You must remove " &
                                       Mid(pack.Name, InStrRev(pack.Name, "_") + 3) & " and then try to add it again!"
                            ElseIf Mid(pack.Name, 1, SBS2011) = "WinEmb-INF" And pack.ReleaseType = "Feature Pack" Then
                                pack.Is_Embedded_update = True
                                pack.Is_Driver_update = True

                                w$ = Mid(pack.Name, WHS2011)
                                Dim inf_index As Integer = Array.IndexOf(Embedded_Inf_packs, w)
                                If inf_index > 0 Then
                                    pack.KB = 9769320000 + inf_index
                                Else
                                    pack.KB = 976932
                                End If
                            ElseIf Mid(pack.Name, 1, 7) = "WinEmb-" And pack.ReleaseType = "Feature Pack" Then
                                pack.Is_Embedded_update = True
                                pack.KB = Get_Embedded_Feature_pack_index(pack.Name)
                                Select Case pack.Platform
                                    Case "x86"
                                        FoundationType = 7
                                        Foundation_is_Embedded = True
                                    Case "x64"
                                        FoundationType = 6
                                        Foundation_is_Embedded = True
                                End Select
                            ElseIf Math.Abs(pack.KB) = 0 Then
                                pack.KB = -1
                            End If
                    End Select
                Else
                    pack.filename = "Windows6.1-KB" & CStr(Math.Abs(pack.KB))
                    If pack.Version.Build > 1 Then
                        ' For this one KB the version suffix is fixed at "-v6001" whatever Build
                        ' holds.
                        If Math.Abs(pack.KB) = 958488 Then
                            pack.filename = pack.filename & "-v6001"
                        Else
                            pack.filename = pack.filename & "-v" & pack.Version.Build
                        End If
                    End If
                    pack.filename = pack.filename & "-" & pack.Platform
                    If pack.Language <> "" Then
                        pack.filename = pack.filename & "-" & pack.Language & "-.msu"
                    Else
                        pack.filename = pack.filename & ".msu"
                    End If
                    ' The Major/Minor pair marks browser updates. A matching pair gets a prefix on
                    ' both Name and filename, and the non-beta pairs also set the generation flag.
                    ' Major is compared with the module constants SBS2011 and WSS2008, 9 is
                    ' compared directly, and a minor below the release value gives the BETA
                    ' prefix.
                    If pack.Version.Major = SBS2011 And pack.Version.Minor = 2 Then
                        pack.Name = "IE10-" & pack.Name
                        pack.filename = "IE10-" & pack.filename
                        pack.Is_IE10_update = True
                    End If
                    If pack.Version.Major = SBS2011 And pack.Version.Minor < 2 Then
                        pack.Name = "IE10BETA-" & pack.Name
                        pack.filename = "IE10BETA-" & pack.filename
                    End If
                    If pack.Version.Major = WSS2008 And pack.Version.Minor = 2 Then
                        pack.Name = "IE11-" & pack.Name
                        pack.filename = "IE11-" & pack.filename
                        pack.Is_IE11_update = True
                    End If
                    If pack.Version.Major = 9 And pack.Version.Minor = 4 Then
                        pack.Name = "IE9-" & pack.Name
                        pack.filename = "IE9-" & pack.filename
                        pack.Is_IE9_update = True
                    End If
                    If pack.Version.Major = 9 And pack.Version.Minor < 4 Then
                        pack.Name = "IE9BETA-" & pack.Name
                        pack.filename = "IE9BETA-" & pack.filename
                    End If
                End If

                ' Lookup in the 1-based update tables by absolute KB. The first hit sets the
                ' generation flag and jumps to found_in_IE, skipping the other tables. The table
                ' for each generation is searched only when the version fits it.
                If pack.Version.Major = SBS2011 And pack.Version.Minor = 2 Then
                    For x = 1 To NumberOfIE10_updates
                        If Math.Abs(pack.KB) = IE10_Updates(x) Then
                            pack.Is_IE10_update = True
                            GoTo found_in_IE
                        End If
                    Next
                End If

                ' The newer table is also searched for KB 2990999 and for any KB at or above
                ' 4537767, whatever the version says.
                If (pack.Version.Major = WSS2008 And pack.Version.Minor = 2) Or Math.Abs(pack.KB) = 2990999 Or Math.Abs(pack.KB) >= 4537767 Then
                    For x = 1 To NumberOfIE11_updates
                        If Math.Abs(pack.KB) = IE11_Updates(x) Then
                            pack.Is_IE11_update = True
                            GoTo found_in_IE
                        End If
                    Next
                End If

                If pack.Version.Major = 9 And pack.Version.Minor = 4 Then
                    For x = 1 To NumberOfIE9_updates
                        If Math.Abs(pack.KB) = IE9_Updates(x) Then
                            pack.Is_IE9_update = True
                            GoTo found_in_IE
                        End If
                    Next
                End If

                ' The oldest table is searched for version major 6 or 8. A hit sets the row flag
                ' and, for user listings, IE8_is_installed, except for KB 4018271, which leaves
                ' before that flag is set. This table ends with Exit For, not a jump, and reaches
                ' found_in_IE by falling through.
                If (pack.Version.Major = 6 Or pack.Version.Major = 8) Then
                    For x = 1 To NumberOfIE8_updates
                        If Math.Abs(pack.KB) = IE8_Updates(x) Then
                            pack.Is_IE8_update = True
                            If pack.KB = 4018271 Then Exit For
                            If FileType <> "ReferenceFile " Then IE8_is_installed = True
                            Exit For
                        End If
                    Next
                End If
found_in_IE:
                ' Every row, whether it matched a browser table or not, is checked against the
                ' add-on table by absolute KB. The first entry found names the add-on. Only the
                ' entries listed below set module flags, and only for user listings.
                For x = 1 To NumberOfOther_Addition_updates
                    If Math.Abs(pack.KB) = Other_Addition_Updates(x).kb Then
                        pack.Is_Other_Addition_update = True
                        pack.Is_Other_Addition_name = Other_Addition_Updates(x).name
                        If FileType <> "ReferenceFile " Then
                            Select Case Other_Addition_Updates(x).name
                                Case BrowserChoice
                                    BrowserChoice_is_installed = True
                                    If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                        Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                    End If
                                    Other_Addition_is_installed = True
                                Case DisableCoreParking
                                    DisableCoreParking_is_installed = True
                                    If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                        Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                    End If
                                    Other_Addition_is_installed = True
                                Case SystemReadiness
                                    SystemReadiness_is_installed = True
                                    If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                        Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                    End If
                                    Other_Addition_is_installed = True
                                Case PlatformUpdate
                                    If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                        Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                    End If
                                    Other_Addition_is_installed = True
                                Case GetWindowsX
                                    ' This entry and the end-of-support entry check the signed KB,
                                    ' so a failed install with a negative KB gets the row flags
                                    ' but does not mark the add-on as installed.
                                    If pack.KB = 3035583 Then
                                        GetWindowsX_is_installed = True
                                        If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                            Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                        End If
                                        Other_Addition_is_installed = True
                                    End If
                                Case end_of_support_Notify
                                    If pack.KB = 4493132 Or pack.KB = 4524752 Then
                                        end_of_support_Notify_is_installed = True
                                        If Other_Addition_Txt.Contains(pack.Is_Other_Addition_name & vbCrLf) = False Then
                                            Other_Addition_Txt = Other_Addition_Txt & pack.Is_Other_Addition_name & vbCrLf        ' & and &= needed for Msgbox
                                        End If
                                        Other_Addition_is_installed = True
                                    End If
                            End Select
                        End If
                        ' Only the first matching table entry is applied.
                        Exit For
                    End If
                Next
                ' DataLines is incremented before the store, so rows occupy PackInput(1) to
                ' PackInput(DataLines) and index 0 is never written.
                DataLines = DataLines + 1
                z = z + 1
                PackInput(DataLines) = pack

                ' Re-evaluated after each row. The loop normally ends on an empty line; this test
                ' covers input that has no trailing blank line.
                end_loop = i > ainput.Length
            End While
            ' Reached only when the header and every row were parsed without an early exit, so an
            ' empty ErrorText is the success signal for the caller.
            ErrorText = ""
        Catch ex As Exception
            ' Any exception thrown while parsing replaces the current message with the exception's
            ' own text, so the caller sees failure through ErrorText, not through an exception.
            ErrorText = ex.Message
        Finally
        End Try
    End Sub


End Module
