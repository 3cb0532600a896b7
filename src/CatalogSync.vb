''' <summary>
''' Looks up the shop's catalog through a connection of its own.
''' </summary>
Class CatalogSync

    Private magento As MagentoConnInterface = MagentoConnFactory.CreateConn

    ''' <summary>
    ''' The category with that id in the shop's category tree, Nothing when there is none.
    ''' </summary>
    Public Function FindMagentoCatById(ByVal id As Integer) As MagentoSyncService.catalogCategoryEntity
        magento.OpenConn()
        Dim tree = magento.catalogCategoryTree(My.Settings.Root_Category_Id, Nothing)
        If tree.category_id = id Then
            Return New MagentoSyncService.catalogCategoryEntity With {.category_id = tree.category_id, .name = tree.name, .parent_id = tree.parent_id, .children = tree.children}
        End If
        Return FindIn(tree.children, id)
    End Function

    Private Function FindIn(ByVal categories As MagentoSyncService.catalogCategoryEntity(), ByVal id As Integer) As MagentoSyncService.catalogCategoryEntity
        If categories Is Nothing Then Return Nothing
        For Each category In categories
            If category.category_id = id Then Return category
            Dim found = FindIn(category.children, id)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

End Class
