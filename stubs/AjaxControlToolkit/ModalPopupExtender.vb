' Stand-in for AjaxControlToolkit's ModalPopupExtender: only the members the page sets. It finds its three
' controls by ID in its naming container and emits a small script that hides the popup at load, shows it
' centred over a background of BackgroundCssClass when the target is clicked and hides both again when the
' cancel control is clicked; neither click posts back.
Namespace AjaxControlToolkit
    Public Class ModalPopupExtender
        Inherits System.Web.UI.Control

        ' {0}, {1}, {2}: client IDs of target, popup and cancel control; {3}: the background's CSS class.
        Private Const Script As String = "(function () {{
    var target = document.getElementById('{0}'), popup = document.getElementById('{1}'), cancel = document.getElementById('{2}');
    var background = document.createElement('div');
    background.className = '{3}';
    background.style.cssText = 'display: none; position: fixed; left: 0; top: 0; width: 100%; height: 100%; z-index: 10000';
    popup.parentNode.appendChild(background);
    popup.style.cssText += '; display: none; position: fixed; left: 50%; top: 50%; transform: translate(-50%, -50%); z-index: 10001';
    target.onclick = function () {{ background.style.display = 'block'; popup.style.display = 'block'; return false; }};
    cancel.onclick = function () {{ background.style.display = 'none'; popup.style.display = 'none'; return false; }};
}})();"

        Public Property TargetControlID As String
        Public Property PopupControlID As String
        Public Property CancelControlID As String
        Public Property BackgroundCssClass As String

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.RegisterStartupScript(GetType(ModalPopupExtender), ClientID, String.Format(Script,
                ClientIdOf(TargetControlID), ClientIdOf(PopupControlID), ClientIdOf(CancelControlID), BackgroundCssClass), True)
        End Sub

        Private Function ClientIdOf(id As String) As String
            Return NamingContainer.FindControl(id).ClientID
        End Function
    End Class
End Namespace
