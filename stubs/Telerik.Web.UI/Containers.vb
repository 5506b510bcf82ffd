' Stand-in for Telerik.Web.UI: plain HTML containers (page views, tab strip, multipage, ajax panel, code block).
Namespace Telerik.Web.UI

    Public Class RadWebControl
        Inherits WebControl

        Public Property Skin As String
    End Class

    ' A page view is a <div>; the multipage hides all but the selected one.
    Public Class RadPageView
        Inherits RadWebControl

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property
    End Class

    ' Holds the page views; every view is rendered, so the values of hidden views post back too.
    Public Class RadMultiPage
        Inherits RadPageView

        Public Property SelectedIndex As Integer

        Protected Overrides Sub RenderChildren(writer As HtmlTextWriter)
            Dim index As Integer = 0
            For Each child As Control In Controls
                If TypeOf child Is RadPageView Then
                    If index <> SelectedIndex Then CType(child, RadPageView).Style("display") = "none"
                    index += 1
                End If
            Next
            MyBase.RenderChildren(writer)
        End Sub
    End Class

    Public Class RadTab
        Public Property Text As String
    End Class

    ' Links that show the multipage's page view of the same position and hide the others.
    Public Class RadTabStrip
        Inherits RadPageView

        Public Property MultiPageID As String
        Public ReadOnly Property Tabs As New List(Of RadTab)

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim pages As String = NamingContainer.FindControl(MultiPageID).ClientID
            For i As Integer = 0 To Tabs.Count - 1
                writer.Write(String.Format("<a href=""#"" class=""tab"" onclick=""var v=document.getElementById('{0}').children;for(var k=0;k<v.length;k++)v[k].style.display=k=={1}?'':'none';return false;"">{2}</a> ", pages, i, System.Web.HttpUtility.HtmlEncode(Tabs(i).Text)))
            Next
        End Sub
    End Class

    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    ' Renders through the delegate that the page sets with SetRenderMethodDelegate.
    Public Class RadCodeBlock
        Inherits Control
    End Class

End Namespace
