''' <summary>
''' Checks, in one browser session, that the home page shows its three header image buttons, its
''' three content columns with the expected headings, label counts and visible link counts, and its
''' footer text. It then checks that every image on the page loads. The image check is an
''' asynchronous script that loads each source again, so a broken image shows up as a width of zero
''' rather than as a missing element.
''' </summary>
Public Class HomePageTests
    ' Loads every image and image button of the page again and answers their natural widths (0 where one fails).
    Private Const ImageWidths As String =
        "var done = arguments[arguments.length - 1];
         Promise.all(Array.from(document.querySelectorAll('img, input[type=image]'), e => {
             var image = new Image(); image.src = e.src;
             return image.decode().then(() => image.naturalWidth, () => 0);
         })).then(done);"

    <Fact>
    Public Sub HomePageShowsHeaderColumnsFooterAndLoadsEveryImage()
        Using driver = OpenSite()
            For Each caption In {"Om oss", "Kontakta", "Support"}
                Assert.True(driver.FindElement(By.CssSelector($"#top_gradient input[type=image][alt='{caption}']")).Displayed)
            Next
            ' Each tuple holds the panel ID, the expected h2 text, the span count and the count of
            ' 'Läs mer' links; Kompetens expects two spans but only one link.
            For Each column In {("left_content", "Kompetens", 2, 1), ("middle_content", "Tjänster", 4, 4), ("right_content", "Hosting", 3, 3)}
                Dim panel = driver.FindElement(By.Id(column.Item1))
                Assert.Equal(column.Item2, panel.FindElement(By.TagName("h2")).Text)
                Dim labels = panel.FindElements(By.TagName("span"))
                Assert.Equal(column.Item3, labels.Count)
                Assert.All(labels, Sub(label) Assert.NotEmpty(label.Text))
                Dim links = panel.FindElements(By.LinkText("Läs mer"))
                Assert.Equal(column.Item4, links.Count)
                Assert.All(links, Sub(link) Assert.True(link.Displayed))
            Next
            Assert.True(driver.FindElement(By.CssSelector("#bottom_gradient #footer_text")).Displayed)
            Dim widths = CType(driver.ExecuteAsyncScript(ImageWidths), IReadOnlyCollection(Of Object))
            Assert.Equal(17, widths.Count)
            Assert.All(widths, Sub(width) Assert.True(CLng(width) > 0))
        End Using
    End Sub
End Class
