/// <summary>
/// Runs checks against one running copy of the web program, which the Site fixture shares across
/// every test in the class. The home page must carry its hero, its features section and each
/// vertical heading, and must load exactly the expected library files, each of which must be
/// served. Each routed page must show its heading in an h1 to h4.
/// </summary>
public class PageTests(Site site) : IClassFixture<Site>
{
    [Fact]
    public async Task HomeRendersItsSectionsWithTheFeaturesTarget()
    {
        var html = await site.Http.GetStringAsync("/");
        Assert.Contains("id=\"hero\"", html);
        Assert.Contains("<section id=\"features\"", html);
        foreach (var vertical in new[] { "Symphony", "Synergy", "Fusion", "Quantum", "Why Choose Us", "About Northwind Suite" })
        {
            Assert.Contains(vertical, html);
        }
    }

    [Fact]
    public async Task HomeLoadsBootstrapItsIconsAndTailwind()
    {
        var html = await site.Http.GetStringAsync("/");
        var files = System.Text.RegularExpressions.Regex.Matches(html, "(?:href|src)=\"(lib/[^\"]+)\"").Select(match => match.Groups[1].Value).ToList();
        // Assert.Equal on the list checks both count and order, so an added, missing or reordered
        // library reference fails.
        Assert.Equal(["lib/bootstrap/bootstrap.min.css", "lib/bootstrap-icons/bootstrap-icons.min.css", "lib/tailwindcss/tailwind.min.css", "lib/bootstrap/bootstrap.bundle.min.js"], files);
        foreach (var file in files.Append("lib/bootstrap-icons/fonts/bootstrap-icons.woff2"))
        {
            (await site.Http.GetAsync(file)).EnsureSuccessStatusCode();
        }
    }

    [Theory]
    [InlineData("/aboutus", "About Us")]
    [InlineData("/symphony", "Symphony")]
    [InlineData("/synergy", "Synergy")]
    [InlineData("/why-choose-us", "Why Choose Us")]
    [InlineData("/privacy", "Privacy Policy for Northwind Suite")]
    [InlineData("/cookies", "Cookie Policy")]
    [InlineData("/credits", "Credits")]
    [InlineData("/sitemap", "Sitemap")]
    [InlineData("/blogcreate", "Create Blog Post")]
    [InlineData("/createblog", "Blog Create")]
    public async Task EachRoutedPageRendersItsHeading(string route, string heading)
    {
        var html = await site.Http.GetStringAsync(route);
        // The heading must follow an h1 to h4 opening tag directly, so the same words in body text
        // do not pass.
        Assert.Matches("<h[1-4][^>]*>" + heading, html);
        Assert.Contains("Northwind Suite", html);
    }
}
