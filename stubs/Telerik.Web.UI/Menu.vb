' Stand-in for Telerik.Web.UI (Telerik UI for ASP.NET AJAX), which no package registry here serves.
' RadMenu: nested lists. An item with items of its own opens and closes them on a click; a click on any other
' item calls the OnClientItemClicking function with small sender and eventArgs objects and, unless that cancels
' it, posts back and raises ItemClick with the item. Looks (skin, images on hover, offsets, animations) are kept
' and not acted on.
Namespace Telerik.Web.UI

    Public Delegate Sub RadMenuEventHandler(sender As Object, e As RadMenuEventArgs)

    Public Class RadMenuEventArgs
        Inherits EventArgs

        Public Sub New(item As RadMenuItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As RadMenuItem
    End Class

    Public Class RadMenu
        Inherits ScriptedWebControl
        Implements IPostBackEventHandler

        ''' <summary>
        ''' The client objects are much smaller than Telerik's. The sender has only findItemByValue,
        ''' whose item has only close. The event arguments have only get_item, giving an item with
        ''' get_text alone, and set_cancel.
        ''' </summary>
        Private Const ClickScript As String = "
function RadMenu_toggle(link) {
    var group = link.parentNode.getElementsByTagName('ul')[0];
    group.style.display = group.style.display == 'none' ? '' : 'none';
    return false;
}
function RadMenu_click(link, handler, postBack) {
    var menu = link.closest('div'), cancelled = false;
    var sender = {
        findItemByValue: function (value) {
            var item = menu.querySelector('li[data-value=""' + value + '""]');
            return { close: function () { item.getElementsByTagName('ul')[0].style.display = 'none'; } };
        }
    };
    var eventArgs = {
        get_item: function () { return { get_text: function () { return link.textContent; } }; },
        set_cancel: function (cancel) { cancelled = cancel; }
    };
    if (window[handler]) window[handler](sender, eventArgs);
    if (!cancelled) postBack();
    return false;
}"

        Public Sub New()
            MyBase.New(ClickScript)
            CssClass = "RadMenu"
        End Sub

        Public Event ItemClick As RadMenuEventHandler

        Public ReadOnly Property Items As New RadMenuItemCollection()
        Public Property OnClientItemClicking As String
        ''' <summary>
        ''' Never read. The postback options below leave PerformValidation off, so validators never
        ''' run before ItemClick, unlike Telerik's menu when this is set.
        ''' </summary>
        Public Property CausesValidation As Boolean
        ''' <summary>
        ''' Never read. Submenus open on a click whatever its value, where Telerik's menu opens them
        ''' on hover while it is false.
        ''' </summary>
        Public Property ClickToOpen As Boolean
        Public Property Skin As String
        Public ReadOnly Property ExpandAnimation As New AnimationSettings()
        Public ReadOnly Property CollapseAnimation As New AnimationSettings()

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            RenderItems(writer, Items, "")
        End Sub

        ' An item's event argument is its index path from the root, such as "0:0".
        Private Sub RenderItems(writer As HtmlTextWriter, group As RadMenuItemCollection, path As String)
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For index As Integer = 0 To group.Count - 1
                Dim item As RadMenuItem = group(index)
                Dim itemPath As String = path & index
                writer.AddAttribute("data-value", item.Value)
                writer.RenderBeginTag(HtmlTextWriterTag.Li)
                item.Attributes.AddAttributes(writer)
                writer.AddAttribute(HtmlTextWriterAttribute.Href, "#")
                If item.Items.Count > 0 Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Onclick, "return RadMenu_toggle(this)")
                Else
                    Dim postBack As String = If(item.PostBack, Page.ClientScript.GetPostBackEventReference(New PostBackOptions(Me, itemPath), True), "")
                    writer.AddAttribute(HtmlTextWriterAttribute.Onclick, $"return RadMenu_click(this, '{OnClientItemClicking}', function () {{ {postBack} }})")
                End If
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                If item.ImageUrl <> "" Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Src, ResolveClientUrl(item.ImageUrl))
                    writer.AddAttribute(HtmlTextWriterAttribute.Alt, "")
                    writer.RenderBeginTag(HtmlTextWriterTag.Img)
                    writer.RenderEndTag()
                End If
                writer.WriteEncodedText(item.Text)
                writer.RenderEndTag()
                If item.Items.Count > 0 Then
                    writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
                    RenderItems(writer, item.Items, itemPath & ":")
                End If
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Page.ClientScript.ValidateEvent(UniqueID, eventArgument)
            Dim item As RadMenuItem = Nothing
            Dim group As RadMenuItemCollection = Items
            For Each index As String In eventArgument.Split(":"c)
                item = group(Integer.Parse(index))
                group = item.Items
            Next
            RaiseEvent ItemClick(Me, New RadMenuEventArgs(item))
        End Sub
    End Class

    ' A web control for its attributes, which render on the item's link.
    Public Class RadMenuItem
        Inherits WebControl

        Public Property Text As String = ""
        Public Property Value As String
        Public Property ImageUrl As String = ""
        Public Property HoveredImageUrl As String
        Public Property ExpandedImageUrl As String
        Public Property FocusedCssClass As String
        Public Property PostBack As Boolean = True
        Public ReadOnly Property GroupSettings As New MenuItemGroupSettings()
        Public ReadOnly Property Items As New RadMenuItemCollection()
    End Class

    Public Class RadMenuItemCollection
        Inherits Collection(Of RadMenuItem)
    End Class

    Public Class MenuItemGroupSettings
        Public Property OffsetX As Integer
        Public Property OffsetY As Integer
    End Class

    Public Enum AnimationType
        OutQuint
    End Enum

    Public Class AnimationSettings
        Public Property Type As AnimationType
        Public Property Duration As Integer
    End Class

End Namespace
