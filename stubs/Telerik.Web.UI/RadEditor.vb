' Stand-in for Telerik.Web.UI: the editor is a <textarea> that posts its content back.
Namespace Telerik.Web.UI

    Public Enum EditModes
        Design = 1
    End Enum

    Public Enum EditorFilters
        None = 0
    End Enum

    Public Enum EditorNewLineModes
        P
    End Enum

    Public Enum EditorStripFormattingOptions
        None = 0
    End Enum

    Public Enum EditorToolbarMode
        [Default] = 0
    End Enum

    Public Class EditorCssFile
        Public Property Value As String
    End Class

    Public Class EditorCssFileCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorCssFile)
    End Class

    Public Class RadEditor
        Inherits RadWebControl
        Implements IPostBackDataHandler

        ''' <summary>
        ''' The stub only stores these settings and always renders a plain textarea, whereas
        ''' Telerik's RadEditor uses them to build its toolbar, to resize the editor and to filter
        ''' pasted content.
        ''' </summary>
        Public Property AutoResizeHeight As Boolean
        Public Property NewLineMode As EditorNewLineModes
        Public Property ToolsFile As String
        Public Property ToolbarMode As EditorToolbarMode
        Public Property EnableResize As Boolean
        Public Property StripFormattingOnPaste As EditorStripFormattingOptions
        Public Property EditModes As EditModes
        Public Property ContentFilters As EditorFilters
        Public ReadOnly Property CssFiles As New EditorCssFileCollection

        Public Property Content As String
            Get
                Return If(CStr(ViewState("Content")), "")
            End Get
            Set(value As String)
                ViewState("Content") = value
            End Set
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Textarea
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.WriteEncodedText(Content)
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Content = postCollection(postDataKey)
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

End Namespace
