' Stand-in for Telerik.Web.UI: the combo box is a <select> that posts its value back and calls the page's client handlers.
Namespace Telerik.Web.UI

    Public Class RadComboBoxItem
        Inherits Control
        Implements IAttributeAccessor

        Private ReadOnly attributes As New Dictionary(Of String, String)

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ToolTip As String
        Public Property CssClass As String
        Public Property IsSeparator As Boolean
        Public Property Enabled As Boolean = True
        Public Property Selected As Boolean

        Public Function GetAttribute(key As String) As String Implements IAttributeAccessor.GetAttribute
            Return If(attributes.ContainsKey(key), attributes(key), Nothing)
        End Function

        Public Sub SetAttribute(key As String, value As String) Implements IAttributeAccessor.SetAttribute
            attributes(key) = value
        End Sub
    End Class

    Public Class RadComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadComboBoxItem)
    End Class

    Public Class RadComboBox
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Private Const Script As String =
            "function RadComboBox_change(s,changing,changed){var old=s.getAttribute('data-value'),cancel=false;" &
            "var sender={get_id:function(){return s.id},get_value:function(){return old}};" &
            "var args={get_item:function(){return {get_value:function(){return s.value},get_text:function(){return s.options[s.selectedIndex].text}}},set_cancel:function(c){cancel=c},get_cancel:function(){return cancel}};" &
            "if(changing&&window[changing]){window[changing](sender,args);if(cancel){s.value=old;return}}" &
            "s.setAttribute('data-value',s.value);sender.get_value=function(){return s.value};if(changed&&window[changed])window[changed](sender,args)}"

        Public Property MaxHeight As Unit
        Public Property CausesValidation As Boolean
        Public Property OnClientSelectedIndexChanging As String
        Public Property OnClientSelectedIndexChanged As String
        Public ReadOnly Property Items As New RadComboBoxItemCollection

        Public Property SelectedValue As String
            Get
                If ViewState("SelectedValue") IsNot Nothing Then Return CStr(ViewState("SelectedValue"))
                For Each item As RadComboBoxItem In Items
                    If item.Selected Then Return item.Value
                Next
                Return If(Items.Count > 0, Items(0).Value, "")
            End Get
            Set(value As String)
                ViewState("SelectedValue") = value
            End Set
        End Property

        ''' <summary>
        ''' This stub renders a native select element, whereas Telerik's RadComboBox renders its own
        ''' input and drop-down markup.
        ''' </summary>
        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Select
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.RegisterClientScriptBlock(GetType(RadComboBox), "change", Script, True)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute("data-value", SelectedValue)
            writer.AddAttribute("onchange", String.Format("RadComboBox_change(this,'{0}','{1}')", OnClientSelectedIndexChanging, OnClientSelectedIndexChanged))
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim selected As String = SelectedValue
            For Each item As RadComboBoxItem In Items
                writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
                If Not String.IsNullOrEmpty(item.ToolTip) Then writer.AddAttribute(HtmlTextWriterAttribute.Title, item.ToolTip)
                If Not String.IsNullOrEmpty(item.CssClass) Then writer.AddAttribute(HtmlTextWriterAttribute.Class, item.CssClass)
                If item.GetAttribute("style") IsNot Nothing Then writer.AddAttribute(HtmlTextWriterAttribute.Style, item.GetAttribute("style"))
                If item.IsSeparator OrElse Not item.Enabled Then writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
                If Not item.IsSeparator AndAlso item.Value = selected Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(item.Text)
                writer.RenderEndTag()
            Next
        End Sub

        ''' <summary>
        ''' Always returns False, and RaisePostDataChangedEvent is empty, so no server-side change
        ''' event is raised. Telerik's RadComboBox raises SelectedIndexChanged instead.
        ''' </summary>
        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            If postCollection(postDataKey) IsNot Nothing Then SelectedValue = postCollection(postDataKey)
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

End Namespace
