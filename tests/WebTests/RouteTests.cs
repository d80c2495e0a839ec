/*
 * Renders the app's Routes component under bUnit with a hand-made NavigationManager. A clicked
 * link to an address with no page must show the not-found content inside the layout without a full
 * page load. A later link to a real page must leave that content. A page's own forced load must
 * only be recorded.
 */
using Bunit;
using HomePage.Components;
using Microsoft.AspNetCore.Components;
using Microsoft.Extensions.DependencyInjection;
using MudBlazor.Services;

/// <summary>The router's answer for an address that no page has.</summary>
public class RouteTests : IAsyncLifetime
{
    private readonly BunitContext page = new();

    public Task InitializeAsync() => Task.CompletedTask;

    public Task DisposeAsync() => page.DisposeAsync().AsTask();

    /// <summary>Stands for the browser: a forced load is only recorded.</summary>
    private sealed class Browser : NavigationManager
    {
        public readonly List<string> ForcedLoads = [];

        public Browser() => Initialize("http://localhost/", "http://localhost/");

        public async Task Go(string uri, bool intercepted, bool forceLoad = false)
        {
            // NotifyLocationChangingAsync returns false when a location-changing handler cancels,
            // and then nothing happens; a forced load is only recorded and leaves Uri unchanged.
            if (await NotifyLocationChangingAsync(uri, null, intercepted))
            {
                if (forceLoad)
                {
                    ForcedLoads.Add(uri);
                    return;
                }
                Uri = ToAbsoluteUri(uri).ToString();
                NotifyLocationChanged(intercepted);
            }
        }

        /// <summary>
        /// Calls made through NavigateTo count as not intercepted and run without being awaited, so
        /// the test waits for their effect instead.
        /// </summary>
        protected override void NavigateToCore(string uri, NavigationOptions options) => _ = Go(uri, intercepted: false, options.ForceLoad);

        protected override void SetNavigationLockState(bool value)
        {
        }
    }

    [Fact]
    public async Task AClickedLinkToAnUnknownAddressEndsOnNotFoundInTheLayout()
    {
        page.JSInterop.Mode = JSRuntimeMode.Loose;
        page.Services.AddMudServices();
        var browser = new Browser();
        // Added after bUnit's own services, so this Browser is the NavigationManager the router
        // resolves.
        page.Services.AddSingleton<NavigationManager>(browser);
        var site = page.Render<Routes>();

        await site.InvokeAsync(() => browser.Go("http://localhost/faq/#faq", intercepted: true));
        site.WaitForAssertion(() => Assert.Contains("Page not found", site.Markup));
        Assert.Contains("/aboutus/#aboutus", site.Markup);
        Assert.Empty(browser.ForcedLoads);

        await site.InvokeAsync(() => browser.Go("http://localhost/aboutus/#aboutus", intercepted: true));
        site.WaitForAssertion(() => Assert.DoesNotContain("Page not found", site.Markup));
        Assert.Equal("http://localhost/aboutus/#aboutus", browser.Uri);

        // A page's own forced load home, as the blog create page makes, goes on untouched.
        await site.InvokeAsync(() => browser.NavigateTo("/", forceLoad: true));
        site.WaitForAssertion(() => Assert.Equal(["/"], browser.ForcedLoads));
    }
}
