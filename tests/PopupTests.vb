''' <summary>
''' Drives the modal popups end to end for eleven button, panel and close button triples, in one
''' session and in order. Each panel must start hidden, show when its button is clicked and hide
''' again when its close button is clicked. While a panel is open, PopupState must report one
''' visible background, a centred panel, the panel on top at the viewport centre and the background
''' covering the corner.
''' </summary>
Public Class PopupTests
    ' Answers how many modal backgrounds show, whether the popup is centred, whether it lies on top at its centre
    ' and whether the one background covers the page's top left corner.
    Private Const PopupState As String =
        "var popup = arguments[0], box = popup.getBoundingClientRect();
         var width = document.documentElement.clientWidth, height = document.documentElement.clientHeight;
         var shown = Array.from(document.getElementsByClassName('modal_background')).filter(b => getComputedStyle(b).display != 'none');
         return [shown.length,
                 Math.abs(box.left + box.width / 2 - width / 2) <= 1 && Math.abs(box.top + box.height / 2 - height / 2) <= 1,
                 popup.contains(document.elementFromPoint(width / 2, height / 2)),
                 shown.length == 1 && document.elementFromPoint(1, 1) == shown[0]].join(' ');"

    <Fact>
    Public Sub EachButtonOpensItsPanelOverTheBackgroundAndItsCloseButtonHidesIt()
        Dim pairs = {("Kompetens_Button", "Info_Kompetens", "Close1"), ("Support_Button", "Info_Support", "Close2"),
                     ("Overvakning_Button", "Info_Overvakning", "Close3"), ("Tomte_Button", "Info_Tomte", "Close4"),
                     ("Web_Button", "Info_Web", "Close5"), ("Mail_Button", "Info_Mail", "Close6"),
                     ("Citrix_Button", "Info_Citrix", "Close7"), ("Konsulting_Button", "Info_Konsulting", "Close8"),
                     ("Support1_Button", "Info_Support1", "Close9"), ("Kontakta_Button", "Info_Kontakta", "Close10"),
                     ("Omoss_Button", "Info_Omoss", "Close11")}
        Using driver = OpenSite()
            ' A page load would discard this window property, so it still being set at the end
            ' shows that no click reloaded the page.
            driver.ExecuteScript("window.notReloaded = true")
            For Each pair In pairs
                Dim panel = driver.FindElement(By.Id(pair.Item2))
                Assert.False(panel.Displayed, pair.Item2)
                driver.FindElement(By.Id(pair.Item1)).Click()
                Assert.True(panel.Displayed, pair.Item2)
                ' The four answers are joined by spaces, so an open popup must produce exactly
                ' this string.
                Assert.Equal("1 true true true", CStr(driver.ExecuteScript(PopupState, panel)))
                driver.FindElement(By.Id(pair.Item3)).Click()
                Assert.False(panel.Displayed, pair.Item2)
                ' Once the panel is closed, only the count of visible backgrounds is checked,
                ' since the other answers describe a hidden box.
                Assert.StartsWith("0 ", CStr(driver.ExecuteScript(PopupState, panel)))
            Next
            Assert.True(CBool(driver.ExecuteScript("return window.notReloaded === true")))
        End Using
    End Sub
End Class
