' Plain data classes form a nested object graph for an explore feed, running from the root
' ExploreData down to individual media items, with no logic of their own. A value is reached by
' walking the graph: ExploreData.explore, then edge_topical_explore, then one of its edges, then
' node.media for the item, and optionally edge_sidecar_to_children for the item's children. The
' same attribute on every class excludes all of its members from renaming, so the lowercase,
' underscored property names stay exactly as written for anything that matches them by name.
' Properties that are never set keep their defaults: Nothing for objects, arrays and strings,
' False for Boolean and 0 for Integer.
Imports System.Reflection

Namespace DrasaTra
    ''' <summary>
    ''' Paging state for the feed: has_next_page tells whether more results follow, and end_cursor
    ''' holds the string that goes with it.
    ''' </summary>
    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class ExplorePageInfo
        Public Property has_next_page() As Boolean
        Public Property end_cursor() As String
    End Class

    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class ExploreDimensions
        Public Property height() As Integer
        Public Property width() As Integer
    End Class

    ''' <summary>
    ''' Holds only a count, and ExploreMedia uses it for both edge_liked_by and
    ''' edge_media_preview_like, so the two counts share one shape.
    ''' </summary>
    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class ExploreEdgeLikedBy
        Public Property count() As Integer
    End Class

    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class ExploreCaptionNode
        Public Property text() As String
    End Class

    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class ExploreCaptionEdge
        Public Property node() As ExploreCaptionNode
    End Class

    ''' <summary>
    ''' Caption text sits three levels down, in edges, then node, then text; a Nothing or empty
    ''' edges array leaves no caption text to read.
    ''' </summary>
    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class ExploreEdgeMediaToCaption
        Public Property edges() As ExploreCaptionEdge()
    End Class

    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class ExploreEdgeMediaToComment
        Public Property count() As Integer
    End Class

    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class ExploreOwner
        Public Property id() As String
    End Class

    ''' <summary>
    ''' The node here is an ExploreNode, the same type used for top-level feed items, so each child
    ''' carries a full ExploreMedia and can itself have sidecar children.
    ''' </summary>
    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class SidecarEdge
        Public Property node() As ExploreNode
    End Class


    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class EdgeSidecarToChildren
        Public Property edges() As SidecarEdge()
    End Class

    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class ThumbnailResource
        Public Property src() As String
        Public Property config_width() As Integer
        Public Property config_height() As Integer
    End Class

    ''' <summary>
    ''' The per-item record that both top-level nodes and sidecar children point to.
    ''' </summary>
    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class ExploreMedia
        Public Property __typename() As String
        Public Property id() As String
        Public Property comments_disabled() As Boolean
        Public Property dimensions() As ExploreDimensions
        Public Property display_url() As String
        Public Property edge_liked_by() As ExploreEdgeLikedBy
        Public Property edge_media_preview_like() As ExploreEdgeLikedBy
        Public Property edge_media_to_caption() As ExploreEdgeMediaToCaption
        Public Property edge_media_to_comment() As ExploreEdgeMediaToComment
        Public Property is_video() As Boolean
        Public Property owner() As ExploreOwner
        Public Property shortcode() As String
        Public Property taken_at_timestamp() As Integer
        Public Property thumbnail_src() As String
        Public Property thumbnail_resources() As ThumbnailResource()
        ''' <summary>
        ''' Nothing when the item has no children, so code must check it before reading edges.
        ''' </summary>
        Public Property edge_sidecar_to_children() As EdgeSidecarToChildren
    End Class


    ''' <summary>
    ''' Pairs a type string with the media it describes.
    ''' </summary>
    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class ExploreNode
        Public Property type() As String
        Public Property media() As ExploreMedia
    End Class

    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class ExploreEdge
        Public Property node() As ExploreNode
    End Class

    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class EdgeTopicalExplore
        Public Property page_info() As ExplorePageInfo
        Public Property edges() As ExploreEdge()
    End Class

    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class Explore
        Public Property edge_topical_explore() As EdgeTopicalExplore
    End Class

    ''' <summary>
    ''' Root of the graph, and the type the whole feed is read into.
    ''' </summary>
    <Reflection.Obfuscation(ApplyToMembers:=True, Exclude:=True, Feature:="renaming", StripAfterObfuscation:=False)> Public Class ExploreData
        Public Property explore() As Explore
    End Class
End Namespace
