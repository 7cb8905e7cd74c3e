Imports System.Deployment.Application
Imports System.Runtime.InteropServices
Imports Microsoft.SqlServer.Server

Partial Module MainProgram


    'Returns index of first found match
    'This requires that the array is sorted
    ''' <summary>
    ''' This function searches a sorted package array for a given package. Array must be sorted first.
    ''' </summary>
    ''' <param name="KBsearch">KB number.</param>
    ''' <param name="NameSearch">Package Name. Can be set to &quot;nocheck&quot; for no checking.</param>
    ''' <param name="VersionSearch">Version. Can be set to &quot;nocheck&quot; for no checking.</param>
    ''' <param name="ReleaseTypeSearch">Release Type. Can be set to &quot;nocheck&quot; for no checking.</param>
    ''' <param name="Pack">Array of packages, MUST BE SORTED prior to use!</param>
    ''' <param name="StartIndex">Index to start searching at. This is typically 0. Can be used to limit searching to specific sections.</param>
    ''' <param name="EndIndex">Last index to search. This is typically the index of the last occupied position in the array. Can be used to limit searching to specific sections.</param>
    ''' <param name="LastFound">Returns the last found match.</param>
    ''' <param name="NumFound">Returns the total number of matches.</param>
    ''' <returns>Index of First Found Item, or 0 if not found.</returns>
    Public Function FindFirst(ByVal KBsearch As Long, ByVal NameSearch As String, ByVal VersionSearch As String, ByVal ReleaseTypeSearch As String, ByRef Pack() As Package, ByVal StartIndex As Long, ByVal EndIndex As Long, ByRef LastFound As Long, ByRef NumFound As Long) As Long
        ' Zero doubles as "not found", so real entries are expected from index 1 up, as SortPack
        ' keeps them.
        Dim retVal As Long = 0
        Dim i As Long
        LastFound = 0
        NumFound = 0

        For i = StartIndex To EndIndex
            ' For this one KB number only, once any scanned entry's release type contains the
            ' requested text, release-type matching is off for the rest of this call.
            ' ReleaseTypeSearch is ByVal, so the caller's value is unchanged.
            If KBsearch = 3177467 Then
                If Pack(i).ReleaseType.Contains(ReleaseTypeSearch) Then
                    ReleaseTypeSearch = "nocheck"
                End If
            End If

            ' A negative KB matches the search by its absolute value, or by its own value.
            If (Math.Abs(Pack(i).KB) = KBsearch Or Pack(i).KB = KBsearch) And (Pack(i).ReleaseType = ReleaseTypeSearch Or ReleaseTypeSearch = "nocheck") And (Pack(i).VersionText = VersionSearch Or VersionSearch = "nocheck") Then

                If NameSearch = "nocheck" Then
                    If retVal = 0 Then
                        retVal = i
                    End If
                    LastFound = i
                    NumFound += 1


                Else
                    If Pack(i).Name = NameSearch Then
                        If retVal = 0 Then
                            retVal = i
                        End If
                        LastFound = i
                        NumFound += 1
                    End If
                End If

            End If

            ' Stops as soon as the KB passes the search value, since the array is sorted ascending
            ' by KB.
            If Pack(i).KB > KBsearch Then
                Exit For
            End If
        Next

        Return retVal
    End Function

    Public Sub SortPack(ByRef datalines As Long, ByRef Pack() As Package, Optional ByVal SortByFilename As Boolean = False)
        ' Pack is 1-based, so these are 0-based copies. For example, datalines = 3 puts Pack(1..3)
        ' into slots 0..2.
        Dim SortedKB(datalines - 1) As Long
        Dim SortedKBPos(datalines - 1) As Long
        Dim retval As Long
        Dim i, j, k, itemfound, numfound As Long
        ' Slot 0 is never part of the result and serves as the swap buffer in the passes below.
        Dim temppack(datalines) As Package


        For i = 0 To datalines - 1
            SortedKB(i) = Pack(i + 1).KB
            SortedKBPos(i) = i + 1
        Next

        ' Sorting the keys also reorders the original positions to match.
        Array.Sort(SortedKB, SortedKBPos)

        For i = 1 To datalines
            temppack(i) = Pack(SortedKBPos(i - 1))
        Next

        For i = 1 To datalines
            Pack(i) = temppack(i)
        Next

        For i = 1 To datalines - 1
            ' After the KB sort, entries sharing a KB are contiguous, so retval..itemfound is the
            ' whole group.
            retval = FindFirst(Pack(i).KB, "nocheck", "nocheck", "nocheck", Pack, i, datalines, itemfound, numfound)
            If numfound > 1 Then
                For j = retval To itemfound - 1
                    For k = j + 1 To itemfound
                        If SortByFilename Then
                            Select Case Pack(k).filename
                                Case Is < Pack(j).filename
                                    temppack(0) = Pack(k)
                                    Pack(k) = Pack(j)
                                    Pack(j) = temppack(0)
                                ' Equal file names fall back to ordering by name.
                                Case Pack(j).filename
                                    Select Case Pack(k).Name
                                        Case Is < Pack(j).Name
                                            temppack(0) = Pack(k)
                                            Pack(k) = Pack(j)
                                            Pack(j) = temppack(0)
                                    End Select
                            End Select
                        Else
                        Select Case Pack(k).Name
                            Case Is < Pack(j).Name
                                temppack(0) = Pack(k)
                                Pack(k) = Pack(j)
                                Pack(j) = temppack(0)
                        End Select
                        End If
                    Next
                Next
                ' Skips to the group's last entry, so the Next moves past the group.
                i = itemfound
            End If
        Next

        ' Ordering by file name skips the version pass, so entries stay ordered by file name then
        ' name.
        If SortByFilename Then
            Exit Sub
        End If

        'Finally, sort my version information
        For i = 1 To datalines - 1
            ' Groups by KB and name, which the name pass made contiguous.
            retval = FindFirst(Pack(i).KB, Pack(i).Name, "nocheck", "nocheck", Pack, i, datalines, itemfound, numfound)

            If numfound > 1 Then
                'Default option -- revert even stays first, otherwise sort by version
                'Why? Allows reverting to a release version of a product rather than the latest, which halts updating

                For j = retval To itemfound - 1
                    For k = j + 1 To itemfound
                        ' A result of 1 moves k ahead of j. On 0, the greater release type string
                        ' goes first.
                        Select Case CompVersion(Pack(k).Version, Pack(j).Version)
                            Case 1
                                temppack(0) = Pack(k)
                                Pack(k) = Pack(j)
                                Pack(j) = temppack(0)
                            Case 0
                                If Pack(k).ReleaseType > Pack(j).ReleaseType Then
                                    temppack(0) = Pack(k)
                                    Pack(k) = Pack(j)
                                    Pack(j) = temppack(0)
                                End If
                        End Select
                    Next
                Next
                i = itemfound
            End If
        Next
    End Sub

End Module
