' Opens the running site (run.sh) in Debian's headless Chromium through its chromedriver.
Module Browser
    Public Const SiteUrl As String = "http://127.0.0.1:8080/"

    Public Function OpenSite() As ChromeDriver
        Dim options As New ChromeOptions With {.BinaryLocation = "/usr/bin/chromium"}
        ' Headless with a fixed 1200 by 900 window, so the popup centring checks always see one
        ' viewport size.
        options.AddArguments("--headless", "--no-sandbox", "--disable-gpu", "--disable-background-networking",
                             "--disable-component-update", "--disable-sync", "--no-first-run", "--window-size=1200,900")
        ' Runs the chromedriver kept beside the browser binary.
        Dim driver As New ChromeDriver(ChromeDriverService.CreateDefaultService("/usr/bin", "chromedriver"), options)
        driver.Navigate().GoToUrl(SiteUrl)
        Return driver
    End Function
End Module
