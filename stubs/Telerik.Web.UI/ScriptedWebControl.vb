' Stand-in for Telerik.Web.UI (Telerik UI for ASP.NET AJAX), which no package registry here serves.
' The base of the stand-in's controls that bring a script: a div, whose script is written once a page.
Namespace Telerik.Web.UI

    Public MustInherit Class ScriptedWebControl
        Inherits WebControl

        Private ReadOnly Script As String

        Protected Sub New(script As String)
            MyBase.New(HtmlTextWriterTag.Div)
            Me.Script = script
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.RegisterClientScriptBlock(Me.GetType(), "script", Script, True)
        End Sub
    End Class

End Namespace
