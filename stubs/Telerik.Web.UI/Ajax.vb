' Stand-in for Telerik.Web.UI (Telerik UI for ASP.NET AJAX), which no package registry here serves.
' The script manager and the Ajax controls: plain containers. There is no Ajax here: the Ajax settings are kept,
' and every postback is a whole-page postback.
Namespace Telerik.Web.UI

    Public Class RadScriptManager
        Inherits Control

        Public Property AsyncPostBackTimeout As Integer
    End Class

    Public Class RadAjaxManager
        Inherits WebControl

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection()

        ' No tag of its own: only its children render.
        Protected Overrides Sub Render(writer As HtmlTextWriter)
            RenderContents(writer)
        End Sub
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection()
    End Class

    Public Class AjaxSettingsCollection
        Inherits Collection(Of AjaxSetting)
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits Collection(Of AjaxUpdatedControl)
    End Class

    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Class RadCodeBlock
        Inherits Control
    End Class

End Namespace
