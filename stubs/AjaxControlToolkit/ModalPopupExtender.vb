' Stand-in for AjaxControlToolkit's ModalPopupExtender: only the members the page sets.
Namespace AjaxControlToolkit
    Public Class ModalPopupExtender
        Inherits System.Web.UI.Control

        Public Property TargetControlID As String
        Public Property PopupControlID As String
        Public Property CancelControlID As String
        Public Property BackgroundCssClass As String
    End Class
End Namespace
