Partial Module DownloadLinks

    ''' <summary>
    ''' The direct links of the 24 range. The update list holds no entries for it, so it adds none.
    ''' </summary>
    Public Sub Get_Direct_Links_24()
    End Sub

End Module
