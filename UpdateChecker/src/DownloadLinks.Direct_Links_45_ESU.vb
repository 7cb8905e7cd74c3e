Partial Module DownloadLinks

    ''' <summary>
    ''' The direct links of the 45 ESU range. The update list holds no entries for it, so it adds
    ''' none.
    ''' </summary>
    Public Sub Get_Direct_Links_45_ESU()
    End Sub

End Module
