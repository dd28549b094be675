' Stand-in for CKEditor.NET.CKEditorControl, the rich-text editor control of CKEditor for ASP.NET,
' which no package registry serves here. It is a plain multi-line text box: the browser shows a
' text area, and its posted text is Text. BasePath and ExtraPlugins set up the real editor's
' scripts and are only kept here.
Namespace CKEditor.NET
    Public Class CKEditorControl
        Inherits System.Web.UI.WebControls.TextBox

        Public Sub New()
            TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        End Sub

        ' Mono's TextBox indents the text after the text area's opening tag, which would add a tab
        ' to the posted text at each save: the text is written here without it.
        Protected Overrides Sub Render(ByVal writer As System.Web.UI.HtmlTextWriter)
            RenderBeginTag(writer)
            writer.Write(vbCrLf)
            System.Web.HttpUtility.HtmlEncode(Text, writer)
            RenderEndTag(writer)
        End Sub

        Public Property BasePath As String

        Public Property ExtraPlugins As String
    End Class
End Namespace
