' Stand-in for Telerik.Web.UI (Telerik UI for ASP.NET AJAX), which no package registry here serves.
' RadEditor: a text area instead of a rich text editor, whose HTML content posts back. The dropdowns of its
' ToolsFile render above it; a choice calls the OnClientCommandExecuting function with an editor object whose
' pasteHtml inserts at the text area's cursor. Toolbar, filter and style settings are kept and not acted on.
Namespace Telerik.Web.UI

    <Flags>
    Public Enum EditModes
        Design = 1
        Preview = 4
    End Enum

    Public Enum EditorToolbarMode
        [Default] = 1
    End Enum

    Public Enum EditorNewLineModes
        Br = 1
    End Enum

    Public Enum EditorStripFormattingOptions
        None = 0
    End Enum

    <Flags>
    Public Enum EditorFilters
        None = 0
    End Enum

    Public Class EditorCssFile
        Public Property Value As String
    End Class

    Public Class EditorCssFileCollection
        Inherits Collection(Of EditorCssFile)
    End Class

    Public Class RadEditor
        Inherits ScriptedWebControl
        Implements IPostBackDataHandler

        ' Nothing runs after the handler by default, so set_cancel has nothing to cancel.
        Private Const CommandScript As String = "
function RadEditor_command(tool, handler) {
    var area = tool.parentNode.getElementsByTagName('textarea')[0], value = tool.value;
    tool.selectedIndex = 0;
    if (!value || !window[handler]) return;
    window[handler]({
        pasteHtml: function (html) {
            var start = area.selectionStart;
            area.value = area.value.substring(0, start) + html + area.value.substring(area.selectionEnd);
            area.selectionStart = area.selectionEnd = start + html.length;
            area.focus();
        }
    }, {
        get_name: function () { return tool.title; },
        get_value: function () { return value; },
        set_cancel: function () { }
    });
}"

        Public Property Content As String = ""
        Public Property Skin As String
        Public Property ToolbarMode As EditorToolbarMode
        Public Property NewLineMode As EditorNewLineModes
        Public Property ToolsFile As String
        Public Property OnClientCommandExecuting As String
        Public Property StripFormattingOptions As EditorStripFormattingOptions
        Public Property EditModes As EditModes
        Public Property ContentFilters As EditorFilters
        Public ReadOnly Property CssFiles As New EditorCssFileCollection()

        Public Sub New()
            MyBase.New(CommandScript)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim tools As New XmlDocument()
            tools.Load(MapPathSecure(ToolsFile))
            For Each tool As XmlElement In tools.SelectNodes("//tool[@type='dropdown']")
                writer.AddAttribute(HtmlTextWriterAttribute.Title, tool.GetAttribute("name"))
                writer.AddAttribute(HtmlTextWriterAttribute.Onchange, $"RadEditor_command(this, '{OnClientCommandExecuting}')")
                writer.RenderBeginTag(HtmlTextWriterTag.Select)
                writer.AddAttribute(HtmlTextWriterAttribute.Value, "")
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(tool.GetAttribute("name"))
                writer.RenderEndTag()
                For Each item As XmlElement In tool.SelectNodes("item")
                    writer.AddAttribute(HtmlTextWriterAttribute.Value, item.GetAttribute("value"))
                    writer.RenderBeginTag(HtmlTextWriterTag.Option)
                    writer.WriteEncodedText(item.GetAttribute("name"))
                    writer.RenderEndTag()
                Next
                writer.RenderEndTag()
            Next
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Height, "90%")
            writer.RenderBeginTag(HtmlTextWriterTag.Textarea)
            writer.Write(vbLf) ' a browser drops the text area's first line break; WriteLine would indent the content
            writer.WriteEncodedText(Content)
            writer.RenderEndTag()
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Content = postCollection(postDataKey)
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

End Namespace
