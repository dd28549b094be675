' Stand-in for CKEditor.NET.CKEditorControl, the rich-text editor control of CKEditor for ASP.NET,
' which no package registry serves here. It is a plain multi-line text box: the browser shows a
' text area, and Text is its text. Its text is HTML, and the page refuses a request that posts
' markup, so the text area posts nothing: a hidden field posts its text URL-encoded, kept in step
' as it is typed. BasePath and ExtraPlugins set up the real editor's scripts and are only kept here.
Namespace CKEditor.NET
    Public Class CKEditorControl
        Inherits System.Web.UI.WebControls.TextBox

        Public Sub New()
            TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        End Sub

        ' The hidden field, then the text area with no name. The text follows the text area's
        ' opening tag without the indent that Mono's TextBox puts there, which would add a tab to
        ' the text at each save.
        Protected Overrides Sub Render(ByVal writer As System.Web.UI.HtmlTextWriter)
            Dim _field As String = ClientID & "_Posted"
            writer.AddAttribute(System.Web.UI.HtmlTextWriterAttribute.Type, "hidden")
            writer.AddAttribute(System.Web.UI.HtmlTextWriterAttribute.Id, _field)
            writer.AddAttribute(System.Web.UI.HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(System.Web.UI.HtmlTextWriterAttribute.Value, Uri.EscapeDataString(Text))
            writer.RenderBeginTag(System.Web.UI.HtmlTextWriterTag.Input)
            writer.RenderEndTag()
            writer.AddAttribute(System.Web.UI.HtmlTextWriterAttribute.Id, ClientID)
            writer.AddAttribute(System.Web.UI.HtmlTextWriterAttribute.Tabindex, TabIndex.ToString())
            writer.AddAttribute("oninput", "document.getElementById('" & _field & "').value = encodeURIComponent(this.value);")
            ControlStyle.AddAttributesToRender(writer, Me)
            writer.RenderBeginTag(System.Web.UI.HtmlTextWriterTag.Textarea)
            writer.Write(vbCrLf)
            System.Web.HttpUtility.HtmlEncode(Text, writer)
            writer.RenderEndTag()
        End Sub

        Protected Overrides Function LoadPostData(ByVal postDataKey As String, ByVal postCollection As System.Collections.Specialized.NameValueCollection) As Boolean
            Dim _posted As New System.Collections.Specialized.NameValueCollection(postCollection)
            _posted(postDataKey) = Uri.UnescapeDataString(postCollection(postDataKey))
            Return MyBase.LoadPostData(postDataKey, _posted)
        End Function

        Public Property BasePath As String

        Public Property ExtraPlugins As String
    End Class
End Namespace
