' Stand-in for the CodeKicker.BBCode library, which no registry serves. The news window only builds
' a parser from its tags, so these classes hold what they are built with and nothing more.

Namespace CodeKicker.BBCode

    ''' <summary>
    ''' Holds its tags and parses nothing, unlike the library's parser, which turns BBCode text into
    ''' HTML through ToHtml.
    ''' </summary>
    Public Class BBCodeParser
        Private ReadOnly tags As BBTag()

        Public Sub New(tags As BBTag())
            Me.tags = tags
        End Sub
    End Class

    Public Class BBTag
        Private ReadOnly name As String
        Private ReadOnly openTagTemplate As String
        Private ReadOnly closeTagTemplate As String
        Private ReadOnly autoRenderContent As Boolean = True
        Private ReadOnly requireClosingTag As Boolean = True
        Private ReadOnly attributes As BBAttribute()

        Public Sub New(name As String, openTagTemplate As String, closeTagTemplate As String)
            Me.name = name
            Me.openTagTemplate = openTagTemplate
            Me.closeTagTemplate = closeTagTemplate
        End Sub

        Public Sub New(name As String, openTagTemplate As String, closeTagTemplate As String, autoRenderContent As Boolean, requireClosingTag As Boolean)
            Me.New(name, openTagTemplate, closeTagTemplate)
            Me.autoRenderContent = autoRenderContent
            Me.requireClosingTag = requireClosingTag
        End Sub

        Public Sub New(name As String, openTagTemplate As String, closeTagTemplate As String, attributes As BBAttribute())
            Me.New(name, openTagTemplate, closeTagTemplate)
            Me.attributes = attributes
        End Sub
    End Class

    Public Class BBAttribute
        Private ReadOnly id As String
        Private ReadOnly name As String

        Public Sub New(id As String, name As String)
            Me.id = id
            Me.name = name
        End Sub
    End Class

End Namespace
