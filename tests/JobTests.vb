Imports Microsoft.Web.WebView2.WinForms
Imports SelnoLor.My

''' <summary>
''' One test a job of the program, each through its real forms as the program opens them.
''' </summary>
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a new, randomly named temporary directory, so files such as the products and
    ''' price-change CSVs never carry over between tests.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    Public Sub New()
        ' Relative paths used by the program and the tests resolve into this folder, because xUnit
        ' builds a new instance for every test.
        Environment.CurrentDirectory = folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Copies OpenForms into a list first, since disposing a form removes it from the live
        ' collection being enumerated.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        ' The recursive delete removes every file the test or its forms wrote.
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Logs in through the login window, as the program's start leaves it, and returns the menu.</summary>
    Private Shared Function LogIn(name As String) As SelnoLor.MainMenu
        ' MyProject.Forms returns each form's default instance, the same object the program
        ' reaches as LoginForm or MainMenu, so the menu returned below is the one the click
        ' showed.
        Dim window = MyProject.Forms.LoginForm
        ' Button.PerformClick does nothing unless the button can be selected, which needs its form
        ' shown.
        window.Show()
        window.TxtUser.Text = name
        window.BtnLogIn.PerformClick()
        Return MyProject.Forms.MainMenu
    End Function

    ''' <summary>Counts the navigations of a view while act runs and the message loop settles.</summary>
    Private Shared Function Navigations(view As WebView2, act As Action) As Integer
        Dim count = 0
        ' Drains messages already queued, such as a NavigationCompleted posted by an earlier
        ' navigation, before the handler is attached so they are not counted.
        Application.DoEvents()
        AddHandler view.NavigationCompleted, Sub() count += 1
        act()
        ' The stub posts NavigationCompleted to the synchronization context, so it only fires once
        ' this pumps the queue; one refresh of one view gives a count of 1.
        Application.DoEvents()
        Return count
    End Function

    <Fact>
    Sub StartShowsSplashWithVersionAndCopyrightThenLogin()
        Dim app As New MyApplication()
        ' Calls the protected startup hooks by reflection, so SplashScreen and MainForm are set
        ' without running the application's message loop.
        For Each name In {"OnCreateSplashScreen", "OnCreateMainForm"}
            GetType(MyApplication).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Next
        Dim splash = DirectCast(app.SplashScreen, SelnoLor.SplashScreen)
        splash.Show()
        Assert.Equal("1.0.0", splash.Version.Text)
        Assert.Equal(GetType(SelnoLor.MainMenu).Assembly.GetCustomAttribute(Of AssemblyCopyrightAttribute)().Copyright, splash.Copyright.Text)
        ' MainForm is protected, hence reflection; the startup form must be the login window, not
        ' the menu.
        Assert.IsType(Of SelnoLor.LoginForm)(GetType(MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app))
    End Sub

    <Fact>
    Sub LogInKeepsNameAndShowsMenu()
        ' Captured before LogIn so the check below sees the instance that was closed, because
        ' MyProject.Forms would hand out a fresh one once it is disposed.
        Dim window = MyProject.Forms.LoginForm
        Dim menu = LogIn("alice")
        Assert.Equal("alice", MySettings.Default.LoggedUser)
        Assert.True(menu.Visible)
        ' The menu label shows the name that LoginForm stored in the settings before showing the
        ' menu.
        Assert.Equal("alice", menu.LblUser.Text)
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Sub LogOutFromButtonAndMenuShowsLogin()
        ' Both logout routes are tried, each after its own login, and each must dispose the menu
        ' and show the login window again.
        Dim logOuts As Action(Of SelnoLor.MainMenu)() = {Sub(menu) menu.BtnLogOut.PerformClick(), Sub(menu) menu.LogoutToolStripMenuItem.PerformClick()}
        For Each logOut In logOuts
            Dim menu = LogIn("bob")
            logOut(menu)
            Assert.True(menu.IsDisposed)
            Assert.True(MyProject.Forms.LoginForm.Visible)
        Next
        ' A third login after two logouts checks that the cycle repeats with fresh default
        ' instances.
        Assert.True(LogIn("bob").Visible)
    End Sub

    <Fact>
    Sub ExitClosesEveryWindow()
        Dim menu = LogIn("carol")
        ' Opens the finances window too, so Exit must close more than the menu.
        menu.BtnFinances.PerformClick()
        menu.ExitToolStripMenuItem.PerformClick()
        Assert.Empty(Application.OpenForms)
        ' Takes the quit message that Exit leaves, which would end the next test's modal loop.
        Application.DoEvents()
    End Sub

    <Fact>
    Sub VelteVioOpensBothViewsAndRefreshesEach()
        Dim menu = LogIn("dave")
        Dim admin = 0, website = 0
        ' The window opens modally and blocks here, so its checks run inside Modal.Answer's timer
        ' callback, and the counts leave through the captured locals.
        Modal.Answer(Sub() menu.BtnVelteVio.PerformClick(),
                     Sub(form)
                         Dim veltevio = DirectCast(form, SelnoLor.veltevio)
                         Assert.Equal("https://shop-portal.example/admin", veltevio.WebView_Admin.Source.ToString())
                         Assert.Equal("https://shop-portal.example/", veltevio.WebView_Website.Source.ToString())
                         admin = Navigations(veltevio.WebView_Admin, Sub() veltevio.BtnRefresh.PerformClick())
                         ' Selecting the tab makes its controls visible, since PerformClick
                         ' ignores a button that cannot be selected.
                         veltevio.TabControl1.SelectedTab = veltevio.TabPage2
                         website = Navigations(veltevio.WebView_Website, Sub() veltevio.Button1.PerformClick())
                     End Sub)
        ' Each refresh button must re-navigate only its own view, once: {1, 1}.
        Assert.Equal({1, 1}, {admin, website})
        ' These clicks run outside Modal.Answer, so they must not block, and the form ends up as
        ' the visible default instance.
        menu.VelteVioToolStripMenuItem.PerformClick()
        menu.BtnVelteVio.PerformClick()
        Assert.True(MyProject.Forms.veltevio.Visible)
    End Sub

    <Fact>
    Sub ZaldeVelOpensAndRefreshesAdmin()
        ' This window opens without a modal loop, so it is read straight from MyProject.Forms
        ' after the click.
        LogIn("erin").BtnZaldeVel.PerformClick()
        Dim zaldevel = MyProject.Forms.zaldevel
        Assert.Equal("https://games-portal.example/wp-admin", zaldevel.WebView_Admin.Source.ToString())
        Assert.Equal("https://games-portal.example/", zaldevel.WebView_Website.Source.ToString())
        Assert.Equal(1, Navigations(zaldevel.WebView_Admin, Sub() zaldevel.BtnRefresh.PerformClick()))
    End Sub

    <Fact>
    Sub OutdoorsOpensFourTabsAndRefreshesStorePagesOnly()
        Dim menu = LogIn("frank")
        Dim counts As Integer() = Nothing
        Modal.Answer(Sub() menu.BtnOutdoors.PerformClick(),
                     Sub(form)
                         Dim outdoors = DirectCast(form, SelnoLor.outdoors)
                         Dim views = {outdoors.WebView_Admin, outdoors.WebView_Website, outdoors.WebView_Tasks, outdoors.WebView_Stock}
                         Assert.Equal({"https://shop.example/wp-admin", "https://shop.example/"}, views.Take(2).Select(Function(view) view.Source.ToString()))
                         Assert.All(views.Skip(2), Sub(view) Assert.StartsWith("https://docs.google.com/spreadsheets/", view.Source.ToString()))
                         ' Every view is counted over its own refresh click; {1, 1, 0, 0} means
                         ' the button re-navigates the two store pages and neither spreadsheet
                         ' view.
                         counts = views.Select(Function(view) Navigations(view, Sub() outdoors.BtnRefresh.PerformClick())).ToArray()
                     End Sub)
        Assert.Equal({1, 1, 0, 0}, counts)
        menu.OutdoorsmansOutletToolStripMenuItem.PerformClick()
        menu.BtnOutdoors.PerformClick()
        Assert.True(MyProject.Forms.outdoors.Visible)
    End Sub

    <Fact>
    Sub MeshFillsTheFormOnceAndReportsFailure()
        Dim menu = LogIn("grace")
        Dim output As New StringWriter()
        Dim standard = Console.Out
        ' The stub writes every navigated address and executed script to the console, so output is
        ' captured, and Finally restores it even when a step throws.
        Console.SetOut(output)
        Try
            menu.MeshToolStripMenuItem.PerformClick()
            Application.DoEvents()
            ' A second load of the same view, so the check below proves the submit script ran only
            ' once across both loads.
            MyProject.Forms.mesh.WebView_Mesh.Reload()
            Application.DoEvents()
        Finally
            Console.SetOut(standard)
        End Try
        Dim mesh = MyProject.Forms.mesh
        Assert.Equal("https://mesh.example/", mesh.WebView_Mesh.Source.ToString())
        ' Splitting on the script and skipping the first piece leaves one piece per occurrence,
        ' for example one submit gives two pieces and so one after Skip(1).
        Assert.Single(output.ToString().Split({"document.querySelector('form').submit();"}, StringSplitOptions.None).Skip(1))
        Dim failed As New Microsoft.Web.WebView2.Core.CoreWebView2NavigationCompletedEventArgs With {.IsSuccess = False}
        ' The stub always reports success, so the failure branch is reached by invoking the
        ' private handler with IsSuccess False, and Modal.Answer returns the box text.
        Dim handler = GetType(SelnoLor.mesh).GetMethod("WebView_Mesh_NavigationCompleted", BindingFlags.NonPublic Or BindingFlags.Instance)
        Assert.Equal("Page failed to load.", Modal.Answer(Sub() handler.Invoke(mesh, {mesh.WebView_Mesh, failed})))
    End Sub

    <Fact>
    Sub FMailReportsWhyItCannotStartFromButtonAndMenu()
        Dim menu = LogIn("heidi")
        ' Each route must show an error box starting with the expected prefix and leave the menu
        ' visible.
        For Each item As Action In {Sub() menu.BtnFMail.PerformClick(), Sub() menu.FMailToolStripMenuItem.PerformClick()}
            Assert.StartsWith("Error launching FMail: ", Modal.Answer(item))
            Assert.True(menu.Visible)
        Next
    End Sub

    <Fact>
    Sub PriceCheckerLogsChangedPriceAndRewritesProducts()
        ' The header row is skipped; the first row's extra third column must survive the rewrite,
        ' and the second row stays two columns.
        File.WriteAllLines("products.csv", {"link,price", "https://shop.example/tent,120,Tent", "https://shop.example/axe,35"})
        Dim menu = LogIn("ivan")
        menu.BtnPriceChecker.PerformClick()
        Dim checker = MyProject.Forms.OOPriceChecker
        Assert.Equal("https://shop.example/tent", checker.WebView21.Source.ToString())
        ' The link box shows the first row's link, and both price boxes start at its price, 120.
        Assert.Equal({"https://shop.example/tent", "120", "120"}, {checker.TxtLink.Text, checker.TextBoxCurrentPrice.Text, checker.TextBoxNewPrice.Text})
        checker.TextBoxNewPrice.Text = "99"
        ' Changing 120 to 99 and pressing Next appends link, old and new price to the change log
        ' and rewrites that row in the products file.
        checker.ButtonNext.PerformClick()
        Assert.Equal({"https://shop.example/axe", "35"}, {checker.TxtLink.Text, checker.TextBoxCurrentPrice.Text})
        Assert.Equal({"https://shop.example/tent,120,99"}, File.ReadAllLines("pricechanged.csv"))
        Assert.Equal({"link,price", "https://shop.example/tent,99,Tent", "https://shop.example/axe,35"}, File.ReadAllLines("products.csv"))
        ' The second row's price is left unchanged, so this Next logs nothing and reports the end
        ' of the list instead of moving on.
        Assert.Equal("End of list reached.", Modal.Answer(Sub() checker.ButtonNext.PerformClick()))
        Assert.Single(File.ReadAllLines("pricechanged.csv"))
    End Sub

    <Theory>
    <InlineData(Nothing, "Error loading products: ")>
    <InlineData("link,price", "No valid products found in the CSV file.")>
    <InlineData("not a link, 10 ", "Error loading URL: Invalid URL format: not a link")>
    Sub PriceCheckerSaysWhatIsWrongWithProductsAndNextChangesNothing(products As String, message As String)
        ' With no products file the load fails, a header alone gives no products, and a row whose
        ' link is not a URL fails when its page is loaded.
        If products IsNot Nothing Then File.WriteAllText("products.csv", products)
        Dim menu = LogIn("judy")
        Assert.StartsWith(message, Modal.Answer(Sub() menu.BtnPriceChecker.PerformClick()))
        ' Next goes through Modal.Answer in case it shows a box, and with no loaded products it
        ' must not write a change log.
        Modal.Answer(Sub() MyProject.Forms.OOPriceChecker.ButtonNext.PerformClick())
        Assert.False(File.Exists("pricechanged.csv"))
    End Sub

    <Fact>
    Sub FinancesOpens()
        ' The button opens finances without a modal loop, so its default instance can be checked
        ' straight away.
        LogIn("kim").BtnFinances.PerformClick()
        Assert.True(MyProject.Forms.finances.Visible)
        Assert.Equal("Finances", MyProject.Forms.finances.Text)
    End Sub
End Class
