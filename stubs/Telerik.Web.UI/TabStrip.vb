' Stand-in for Telerik.Web.UI (Telerik UI for ASP.NET AJAX), which no package registry here serves.
' RadTabStrip and RadMultiPage: every page view renders and posts back with the form, only the selected one is
' shown; a click on a tab shows its view in the browser, and the selected index posts back in a hidden field.
Namespace Telerik.Web.UI

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Class RadTab
        Inherits Control

        ''' <summary>
        ''' Only Text is kept, and tabs match page views by position alone, where Telerik's tabs can
        ''' name their view through PageViewID.
        ''' </summary>
        Public Property Text As String
    End Class

    Public Class RadTabCollection
        Inherits Collection(Of RadTab)
    End Class

    Public Class RadTabStrip
        Inherits ScriptedWebControl
        Implements IPostBackDataHandler

        Private Const SelectScript As String = "
function RadTabStrip_select(link, index, multiPageID) {
    var strip = link.parentNode, links = strip.getElementsByTagName('a'), views = document.getElementById(multiPageID).children;
    strip.getElementsByTagName('input')[0].value = index;
    for (var i = 0; i < links.length; i++) {
        links[i].className = i == index ? 'rtsSelected' : '';
        views[i].style.display = i == index ? '' : 'none';
    }
    return false;
}"

        Public Sub New()
            MyBase.New(SelectScript)
            CssClass = "RadTabStrip"
        End Sub

        Public ReadOnly Property Tabs As New RadTabCollection()
        Public Property Orientation As TabStripOrientation
        Public Property SelectedIndex As Integer
        Public Property MultiPageID As String
        Public Property Skin As String
        Public Property CausesValidation As Boolean

        Private ReadOnly Property MultiPage As RadMultiPage
            Get
                Return CType(NamingContainer.FindControl(MultiPageID), RadMultiPage)
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            MultiPage.SelectedIndex = SelectedIndex
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, SelectedIndex.ToString())
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
            For index As Integer = 0 To Tabs.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Href, "#")
                If index = SelectedIndex Then writer.AddAttribute(HtmlTextWriterAttribute.Class, "rtsSelected")
                writer.AddAttribute(HtmlTextWriterAttribute.Onclick, $"return RadTabStrip_select(this, {index}, '{MultiPage.ClientID}')")
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Tabs(index).Text)
                writer.RenderEndTag()
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            SelectedIndex = Integer.Parse(postCollection(postDataKey))
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    Public Class RadMultiPage
        Inherits Panel

        Public Property SelectedIndex As Integer

        ' Hidden at render time, after the view state is saved, so that the next request starts from scratch.
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim index As Integer = 0
            For Each view As RadPageView In Controls.OfType(Of RadPageView)()
                If index <> SelectedIndex Then view.Style(HtmlTextWriterStyle.Display) = "none"
                index += 1
            Next
            MyBase.RenderContents(writer)
        End Sub
    End Class

    Public Class RadPageView
        Inherits Panel
    End Class

End Namespace
