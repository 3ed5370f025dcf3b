Namespace My.Resources

    ''' <summary>
    ''' Strings kept in the same resource file as the images of ImageResources.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        ''' <summary>Status text while a search filter is on; {0} is the number of rows shown.</summary>
        Friend ReadOnly Property ShowingXItemsMsg() As String
            Get
                Return Global.BriteRen.ImageResources.GetResourceManager().GetString("ShowingXItemsMsg", Global.BriteRen.ImageResources.GetResourceCulture())
            End Get
        End Property
    End Module
End Namespace
