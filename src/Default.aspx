<%@ Page Language="vb" CodeBehind="Default.aspx.vb" Inherits="_Default" %>
<%@ Register Assembly="AjaxControlToolkit" Namespace="AjaxControlToolkit" TagPrefix="cc1" %>
<!DOCTYPE html>
<html>
<head>
    <meta charset="utf-8" />
    <title>IT-tjänster</title>
    <link rel="stylesheet" href="Site.css" />
</head>
<body>
    <form id="main_form" runat="server">
        <cc1:ToolkitScriptManager ID="ToolkitScriptManager1" runat="server" />
        <asp:Panel ID="main_panel" runat="server" />
        <asp:Panel ID="top_gradient" runat="server">
            <asp:Image ID="logga" runat="server" ImageUrl="~/logga.png" AlternateText="Logga" />
            <asp:ImageButton ID="Omoss_Button" runat="server" ImageUrl="~/omoss.png" AlternateText="Om oss" />
            <asp:ImageButton ID="Kontakta_Button" runat="server" ImageUrl="~/kontakta.png" AlternateText="Kontakta" />
            <asp:ImageButton ID="Support1_Button" runat="server" ImageUrl="~/support.png" AlternateText="Support" />
        </asp:Panel>
        <asp:Panel ID="banner" runat="server" />
        <div class="columns">
            <asp:Panel ID="left_content" runat="server">
                <h2>Kompetens</h2>
                <asp:Label ID="kompetens_text1" runat="server" Text="Vi har bred kompetens inom drift och förvaltning av IT-miljöer." />
                <asp:Label ID="kompetens_text2" runat="server" Text="Vi arbetar med nätverk, servrar, säkerhet och program." />
                <asp:LinkButton ID="Kompetens_Button" runat="server" Text="Läs mer" />
            </asp:Panel>
            <asp:Panel ID="middle_content" runat="server">
                <h2>Tjänster</h2>
                <asp:Label ID="tjanster_support" runat="server" Text="Support: hjälp när något krånglar." />
                <asp:LinkButton ID="Support_Button" runat="server" Text="Läs mer" />
                <asp:Label ID="tjanster_overvakning" runat="server" Text="Övervakning: vi håller koll på era system." />
                <asp:LinkButton ID="Overvakning_Button" runat="server" Text="Läs mer" />
                <asp:Label ID="tjanster_tomte" runat="server" Text="Tomte: en tekniker som besöker er på plats." />
                <asp:LinkButton ID="Tomte_Button" runat="server" Text="Läs mer" />
                <asp:Label ID="tjanster_konsulting" runat="server" Text="Konsulting: råd och projekt inom IT." />
                <asp:LinkButton ID="Konsulting_Button" runat="server" Text="Läs mer" />
            </asp:Panel>
            <asp:Panel ID="right_content" runat="server">
                <h2>Hosting</h2>
                <asp:Label ID="hosting_web" runat="server" Text="Webb: drift av era webbplatser." />
                <asp:LinkButton ID="Web_Button" runat="server" Text="Läs mer" />
                <asp:Label ID="hosting_mail" runat="server" Text="Mail: er e-post i vår driftmiljö." />
                <asp:LinkButton ID="Mail_Button" runat="server" Text="Läs mer" />
                <asp:Label ID="hosting_citrix" runat="server" Text="Citrix: era program var ni än är." />
                <asp:LinkButton ID="Citrix_Button" runat="server" Text="Läs mer" />
            </asp:Panel>
        </div>
        <asp:Panel ID="bottom_gradient" runat="server">
            <asp:Image ID="footer_text" runat="server" ImageUrl="~/footer_text.png" AlternateText="Sidfot" />
        </asp:Panel>

        <asp:Panel ID="Info_Kompetens" runat="server" CssClass="info">
            <asp:ImageButton ID="Close1" runat="server" ImageUrl="~/close.png" AlternateText="Stäng" CssClass="close" />
            <h2>Kompetens</h2>
            <p>Vi arbetar med drift, support och utveckling av IT-miljöer för företag.</p>
        </asp:Panel>
        <cc1:ModalPopupExtender ID="Kompetens_ModalPopupExtender" runat="server" TargetControlID="Kompetens_Button" PopupControlID="Info_Kompetens" CancelControlID="Close1" BackgroundCssClass="modal_background" />
        <asp:Panel ID="Info_Support" runat="server" CssClass="info">
            <asp:ImageButton ID="Close2" runat="server" ImageUrl="~/close.png" AlternateText="Stäng" CssClass="close" />
            <h2>Support</h2>
            <p>Vår support hjälper er med frågor och problem kring datorer, nätverk och program, på distans eller på plats.</p>
        </asp:Panel>
        <cc1:ModalPopupExtender ID="Support_ModalPopupExtender" runat="server" TargetControlID="Support_Button" PopupControlID="Info_Support" CancelControlID="Close2" BackgroundCssClass="modal_background" />
        <asp:Panel ID="Info_Overvakning" runat="server" CssClass="info">
            <asp:ImageButton ID="Close3" runat="server" ImageUrl="~/close.png" AlternateText="Stäng" CssClass="close" />
            <h2>Övervakning</h2>
            <p>Vi övervakar era servrar och tjänster och agerar innan ett fel hinner påverka er verksamhet.</p>
        </asp:Panel>
        <cc1:ModalPopupExtender ID="Overvakning_ModalPopupExtender" runat="server" TargetControlID="Overvakning_Button" PopupControlID="Info_Overvakning" CancelControlID="Close3" BackgroundCssClass="modal_background" />
        <asp:Panel ID="Info_Tomte" runat="server" CssClass="info">
            <asp:ImageButton ID="Close4" runat="server" ImageUrl="~/close.png" AlternateText="Stäng" CssClass="close" />
            <h2>Tomte</h2>
            <p>Med tomten får ni en tekniker som regelbundet besöker er och tar hand om det som behöver göras.</p>
        </asp:Panel>
        <cc1:ModalPopupExtender ID="Tomte_ModalPopupExtender" runat="server" TargetControlID="Tomte_Button" PopupControlID="Info_Tomte" CancelControlID="Close4" BackgroundCssClass="modal_background" />
        <asp:Panel ID="Info_Konsulting" runat="server" CssClass="info">
            <asp:ImageButton ID="Close8" runat="server" ImageUrl="~/close.png" AlternateText="Stäng" CssClass="close" />
            <h2>Konsulting</h2>
            <p>Vi hjälper er att planera och genomföra IT-projekt.</p>
        </asp:Panel>
        <cc1:ModalPopupExtender ID="Konsulting_ModalPopupExtender" runat="server" TargetControlID="Konsulting_Button" PopupControlID="Info_Konsulting" CancelControlID="Close8" BackgroundCssClass="modal_background" />
        <asp:Panel ID="Info_Web" runat="server" CssClass="info">
            <asp:ImageButton ID="Close5" runat="server" ImageUrl="~/close.png" AlternateText="Stäng" CssClass="close" />
            <h2>Webbhosting</h2>
            <p>Vi driftar era webbplatser på våra servrar, med säkerhetskopiering och övervakning.</p>
        </asp:Panel>
        <cc1:ModalPopupExtender ID="Web_ModalPopupExtender" runat="server" TargetControlID="Web_Button" PopupControlID="Info_Web" CancelControlID="Close5" BackgroundCssClass="modal_background" />
        <asp:Panel ID="Info_Mail" runat="server" CssClass="info">
            <asp:ImageButton ID="Close6" runat="server" ImageUrl="~/close.png" AlternateText="Stäng" CssClass="close" />
            <h2>Mailhosting</h2>
            <p>Vi tar hand om er e-post, med skydd mot skräppost och virus.</p>
        </asp:Panel>
        <cc1:ModalPopupExtender ID="Mail_ModalPopupExtender" runat="server" TargetControlID="Mail_Button" PopupControlID="Info_Mail" CancelControlID="Close6" BackgroundCssClass="modal_background" />
        <asp:Panel ID="Info_Citrix" runat="server" CssClass="info">
            <asp:ImageButton ID="Close7" runat="server" ImageUrl="~/close.png" AlternateText="Stäng" CssClass="close" />
            <h2>Citrix</h2>
            <p>Med Citrix når ni era program och filer från vilken dator som helst.</p>
        </asp:Panel>
        <cc1:ModalPopupExtender ID="Citrix_ModalPopupExtender" runat="server" TargetControlID="Citrix_Button" PopupControlID="Info_Citrix" CancelControlID="Close7" BackgroundCssClass="modal_background" />
        <asp:Panel ID="Info_Support1" runat="server" CssClass="info">
            <asp:Image ID="rsupport" runat="server" ImageUrl="~/rsupport.png" AlternateText="Fjärrsupport" />
            <asp:ImageButton ID="Close9" runat="server" ImageUrl="~/close.png" AlternateText="Stäng" CssClass="close" />
            <h2>Support</h2>
            <p>Med fjärrsupport kan vår tekniker ansluta till er dator och hjälpa er direkt.</p>
        </asp:Panel>
        <cc1:ModalPopupExtender ID="Support1_ModalPopupExtender" runat="server" TargetControlID="Support1_Button" PopupControlID="Info_Support1" CancelControlID="Close9" BackgroundCssClass="modal_background" />
        <asp:Panel ID="Info_Kontakta" runat="server" CssClass="info">
            <asp:ImageButton ID="Close10" runat="server" ImageUrl="~/close.png" AlternateText="Stäng" CssClass="close" />
            <h2>Kontakta oss</h2>
            <p>Hör av er med frågor om våra tjänster, så återkommer vi så snart vi kan.</p>
        </asp:Panel>
        <cc1:ModalPopupExtender ID="Kontakta_ModalPopupExtender" runat="server" TargetControlID="Kontakta_Button" PopupControlID="Info_Kontakta" CancelControlID="Close10" BackgroundCssClass="modal_background" />
        <asp:Panel ID="Info_Omoss" runat="server" CssClass="info">
            <asp:ImageButton ID="Close11" runat="server" ImageUrl="~/close.png" AlternateText="Stäng" CssClass="close" />
            <h2>Om oss</h2>
            <p>Vi är ett IT-företag som hjälper företag med support, övervakning, konsulting och hosting.</p>
        </asp:Panel>
        <cc1:ModalPopupExtender ID="ModalPopupExtender1" runat="server" TargetControlID="Omoss_Button" PopupControlID="Info_Omoss" CancelControlID="Close11" BackgroundCssClass="modal_background" />
    </form>
</body>
</html>
