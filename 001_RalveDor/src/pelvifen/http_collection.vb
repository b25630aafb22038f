#Region " Module / Class Information "

'' ****************************************************************** ''
''
'' Description:
''
''      Collections for HTTP downloader
''
'' ****************************************************************** ''

#End Region

Namespace pelvifen

Public Class http_collection
    Inherits CollectionBase

    ' =============================================================================
    '   Name        : Add
    '   Parameters  : Download item
    '   Returns     : Returns the index of the item added
    '   Notes       :
    ' =============================================================================

    Public Function Add(ByVal Item As http_downloaderItem) As Integer
        Return List.Add(Item)
    End Function

    ' =============================================================================
    '   Name        : Add
    '   Parameters  : Download URL
    '   Returns     : Returns the index of the item added
    '   Notes       :
    ' =============================================================================
    Public Function Add(ByVal DownloadURL As String) As Integer
        Dim Item As New http_downloaderItem
        Item.DownloadURL = DownloadURL
        Return List.Add(Item)
    End Function

    ' =============================================================================
    '   Name        : Remove
    '   Parameters  : Item
    '   Returns     : 
    '   Notes       :
    ' =============================================================================
    Public Sub Remove(ByVal Item As http_downloaderItem)
        List.Remove(Item)
    End Sub

    ' =============================================================================
    '   Name        : IndexOf
    '   Parameters  : 
    '   Returns     : 
    '   Notes       :
    ' =============================================================================
    Public Function IndexOf(ByVal Item As http_downloaderItem) As Integer
        Return List.IndexOf(Item)
    End Function

    ' =============================================================================
    '   Name        : Items Indexer
    '   Parameters  : 
    '   Returns     : 
    '   Notes       :
    ' =============================================================================
    Default Public Property Items(ByVal Index As Integer) As http_downloaderItem
        Get
            Return CType(List.Item(Index), http_downloaderItem)
        End Get
        Set(ByVal Value As http_downloaderItem)
            List.Item(Index) = Value
        End Set
    End Property

End Class

End Namespace
