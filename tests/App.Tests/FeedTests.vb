''' <summary>
''' Deserializes one sample explore reply with Newtonsoft.Json and checks that each nested level
''' fills the ExploreData classes by matching JSON keys to member names, including __typename and
''' the sidecar children. It also checks what a member holds when its key is absent.
''' </summary>
Public Class FeedTests
    ''' <summary>
    ''' One post whose sidecar has one video child; the child has no owner key and a caption object
    ''' without edges, so both absent cases can be checked.
    ''' </summary>
    Private Const Reply As String = "{""explore"": {""edge_topical_explore"": {
        ""page_info"": {""has_next_page"": true, ""end_cursor"": ""QVFD""},
        ""edges"": [{""node"": {""type"": ""post"", ""media"": {
            ""__typename"": ""GraphSidecar"", ""id"": ""17"", ""dimensions"": {""height"": 1080, ""width"": 1350},
            ""owner"": {""id"": ""42""}, ""edge_liked_by"": {""count"": 12}, ""edge_media_preview_like"": {""count"": 9},
            ""edge_media_to_comment"": {""count"": 3}, ""edge_media_to_caption"": {""edges"": [{""node"": {""text"": ""Sunset""}}]},
            ""thumbnail_resources"": [{""src"": ""t150.jpg"", ""config_width"": 150, ""config_height"": 150}],
            ""edge_sidecar_to_children"": {""edges"": [{""node"": {""media"": {""__typename"": ""GraphVideo"", ""id"": ""18"", ""is_video"": true, ""edge_media_to_caption"": {}}}}]}
        }}}]}}}"

    <Fact>
    Public Sub ReplyFillsEveryLevelByName()
        Dim data As ExploreData = Newtonsoft.Json.JsonConvert.DeserializeObject(Of ExploreData)(Reply)
        Dim feed As EdgeTopicalExplore = data.explore.edge_topical_explore
        Assert.Equal("QVFD", feed.page_info.end_cursor)
        Assert.True(feed.page_info.has_next_page)

        Dim media As ExploreMedia = feed.edges(0).node.media
        Assert.Equal("GraphSidecar", media.__typename)
        ' The reply lists height before width; key order in the JSON does not affect which member
        ' gets which value.
        Assert.Equal(1350, media.dimensions.width)
        Assert.Equal(1080, media.dimensions.height)
        Assert.Equal("42", media.owner.id)
        Assert.Equal(12, media.edge_liked_by.count)
        Assert.Equal(9, media.edge_media_preview_like.count)
        Assert.Equal(3, media.edge_media_to_comment.count)
        Assert.Equal("Sunset", media.edge_media_to_caption.edges(0).node.text)
        Assert.Equal("t150.jpg", media.thumbnail_resources(0).src)
        Assert.Equal(150, media.thumbnail_resources(0).config_width)

        Dim child As ExploreMedia = media.edge_sidecar_to_children.edges(0).node.media
        Assert.Equal("GraphVideo", child.__typename)
        Assert.True(child.is_video)
        ' The caption object exists in the child but has no edges key, so the object is filled
        ' while its list stays Nothing.
        Assert.Null(child.edge_media_to_caption.edges)
        ' No owner key in the child, so owner stays Nothing rather than becoming an empty object.
        Assert.Null(child.owner)
        ' The parent has no is_video key, so it keeps the Boolean default False.
        Assert.False(media.is_video)
    End Sub
End Class
